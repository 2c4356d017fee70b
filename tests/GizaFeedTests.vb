Imports System.IO
Imports System.Windows.Forms
Imports DorreRia.com.netsuite.webservices
Imports Xunit

<Collection("DorreRia")>
Public Class GizaFeedTests

    ''' <summary>
    ''' Two purchase orders: GZ-5001 with DESK-3060 (quantity 2 at 450.00, with one option) and
    ''' PANEL-48 (quantity 4 at 120.50), then GZ-5002 with PANEL-48 alone (quantity 1), so the
    ''' second order needs an item the first one also needs.
    ''' </summary>
    Private Const TwoOrders As String = "<?xml version=""1.0""?>" & vbCrLf &
        "<ofda:PurchaseOrderFeed xmlns:ofda=""urn:ofda"">" & vbCrLf &
        " <ofda:PurchaseOrder><ofda:Header><ofda:PONumber>GZ-5001</ofda:PONumber><ofda:CreatedDate>2026-12-01</ofda:CreatedDate></ofda:Header>" & vbCrLf &
        "  <ofda:OrderLineItem><ofda:SpecItem><ofda:Number>DESK-3060</ofda:Number><ofda:Description>Desk 30x60</ofda:Description>" &
        "<ofda:Option><ofda:Code>WAL</ofda:Code><ofda:Description>Walnut finish</ofda:Description></ofda:Option></ofda:SpecItem>" &
        "<ofda:Quantity>2</ofda:Quantity><ofda:Price><ofda:EndCustomerPrice>450.00</ofda:EndCustomerPrice></ofda:Price></ofda:OrderLineItem>" & vbCrLf &
        "  <ofda:OrderLineItem><ofda:SpecItem><ofda:Number>PANEL-48</ofda:Number><ofda:Description>Panel 48in</ofda:Description></ofda:SpecItem>" &
        "<ofda:Quantity>4</ofda:Quantity><ofda:Price><ofda:EndCustomerPrice>120.50</ofda:EndCustomerPrice></ofda:Price></ofda:OrderLineItem>" & vbCrLf &
        " </ofda:PurchaseOrder>" & vbCrLf &
        " <ofda:PurchaseOrder><ofda:Header><ofda:PONumber>GZ-5002</ofda:PONumber><ofda:CreatedDate>2026-12-02</ofda:CreatedDate></ofda:Header>" & vbCrLf &
        "  <ofda:OrderLineItem><ofda:SpecItem><ofda:Number>PANEL-48</ofda:Number><ofda:Description>Panel 48in</ofda:Description></ofda:SpecItem>" &
        "<ofda:Quantity>1</ofda:Quantity><ofda:Price><ofda:EndCustomerPrice>120.50</ofda:EndCustomerPrice></ofda:Price></ofda:OrderLineItem>" & vbCrLf &
        " </ofda:PurchaseOrder>" & vbCrLf &
        "</ofda:PurchaseOrderFeed>"

    Private Shared Function OpenFeed(form As DorreRia.SalesOrderCreate, feed As String) As DialogAnswers
        ' A fresh GUID file name keeps each feed from overwriting one written earlier; the path is
        ' handed to DialogAnswers before btnGizaOpenFeed is clicked.
        Dim answers As New DialogAnswers(StandIns.NewFile(Guid.NewGuid().ToString("N") & ".xml", feed))
        form.btnGizaOpenFeed.PerformClick()
        ' The caller owns the returned DialogAnswers and must dispose of it; every test here does
        ' so right after opening the feed.
        Return answers
    End Function

    Friend Shared Function FindByPO(poNumber As String) As DorreRia.com.netsuite.webservices.Record()
        ' operatorSpecified must be True because XmlSerializer writes a value-type member that has
        ' a matching Specified flag only when that flag is True; without it the "is" operator
        ' would not be sent.
        Dim search As New TransactionSearch With {.basic = New TransactionSearchBasic With {
            .poAsText = New SearchStringField With {.searchValue = poNumber, .[operator] = SearchStringFieldOperator.[is], .operatorSpecified = True}}}
        ' The tests pass this array straight to Assert.Empty or Assert.Single, so they expect an
        ' empty array rather than Nothing when no transaction has the number.
        Return n_Service.search(search).recordList
    End Function

    <Fact>
    Public Sub OpeningAFeedListsOneTagALine()
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()

        OpenFeed(form, TwoOrders).Dispose()

        Dim lines As String() = form.ListBox1.Items.Cast(Of String)().ToArray()
        ' Index trace: 0 is the XML declaration, 1 the feed root, 2 PurchaseOrder, 3 Header, 4
        ' PONumber, 5 CreatedDate, 6 the closing Header, 7 OrderLineItem, 8 SpecItem and 9 Number,
        ' so each start or end tag takes its own line while an element holding only text stays
        ' whole on one line.
        Assert.Equal("<ofda:PurchaseOrderFeed xmlns:ofda=""urn:ofda"">", lines(1))
        Assert.Equal("<ofda:PONumber>GZ-5001</ofda:PONumber>", lines(4))
        Assert.Equal("<ofda:Number>DESK-3060</ofda:Number>", lines(9))
        Assert.Equal("</ofda:PurchaseOrderFeed>", lines.Last())
        form.Close()
    End Sub

    <Fact>
    Public Sub ProcessingAFeedCreatesOneQuoteAPurchaseOrderAndTheMissingItem()
        Dim form As DorreRia.SalesOrderCreate = StandIns.LoggedInMainForm()
        OpenFeed(form, TwoOrders).Dispose()

        form.btnGizaProcessFeed.PerformClick()

        Dim first As Estimate = Assert.IsType(Of Estimate)(Assert.Single(FindByPO("GZ-5001")))
        ' The estimate must carry these fixed internal IDs for its custom form, sales rep and
        ' department.
        Assert.Equal(New String() {"105", "7", "3"}, {first.customForm.internalId, first.salesRep.internalId, first.department.internalId})
        Assert.Equal(New Date(2026, 12, 1), first.tranDate.Date)
        Dim desk As EstimateItem = first.itemList.item(0)
        ' The rate must keep the feed's text 450.00 exactly as written, alongside price level 1
        ' and tax code 9.
        Assert.Equal(New String() {"501", "450.00", "1", "9"}, {desk.item.internalId, desk.rate, desk.price.internalId, desk.taxCode.internalId})
        Assert.Equal(2.0, desk.quantity)
        ' The description is the item description, a line feed, then the option as its code, a
        ' spaced hyphen and its description.
        Assert.Equal("Desk 30x60" & vbLf & "WAL - Walnut finish", desk.description)
        Dim panelId As String = first.itemList.item(1).item.internalId
        Assert.Equal(4.0, first.itemList.item(1).quantity)

        Dim second As Estimate = Assert.IsType(Of Estimate)(Assert.Single(FindByPO("GZ-5002")))
        ' The second quote must point at the same item as the first quote's PANEL-48 line, so the
        ' item made for the first order is reused and not made again.
        Assert.Equal(panelId, Assert.Single(second.itemList.item).item.internalId)

        Dim itemSearch As New ItemSearch With {.basic = New ItemSearchBasic With {
            .itemId = New SearchStringField With {.searchValue = "PANEL-48", .[operator] = SearchStringFieldOperator.[is], .operatorSpecified = True}}}
        ' Exactly one inventory item with itemId PANEL-48 may exist after both orders are
        ' processed.
        Dim panel As InventoryItem = Assert.IsType(Of InventoryItem)(Assert.Single(n_Service.search(itemSearch).recordList))
        Assert.Equal(panelId, panel.internalId)
        Assert.Equal(New String() {"4", "120", "510", "410", "3", "9"}, {panel.class.internalId, panel.assetAccount.internalId, panel.cogsAccount.internalId,
                     panel.incomeAccount.internalId, panel.department.internalId, panel.salesTaxCode.internalId})
        form.Close()
    End Sub

    <Fact>
    Public Sub AnItemThatCannotBeCreatedGivesNoQuoteAndTheMessage()
        Dim form As DorreRia.SalesOrderCreate = StandIns.LoggedInMainForm()
        ' Replace changes every occurrence, so both orders lose their PANEL-48 number and each is
        ' left with one line that has no item number; the first order is renamed GZ-5101 so that
        ' its absence below cannot be confused with a quote made by another test.
        OpenFeed(form, TwoOrders.Replace("GZ-5001", "GZ-5101").Replace("<ofda:Number>PANEL-48</ofda:Number>", "")).Dispose()

        Using answers As New DialogAnswers()
            form.btnGizaProcessFeed.PerformClick()

            ' The message must appear twice, once for each order in the feed.
            Assert.Equal(New String() {"Could not match all items on feed to items in NetSuite.", "Could not match all items on feed to items in NetSuite."}, answers.Messages)
        End Using
        Assert.Empty(FindByPO("GZ-5101"))
        ' The log file is named with today's date as yyyyMMdd and is joined to StandIns.ExeFolder
        ' with no separator added, so that folder path must already end with one.
        Dim log As String = File.ReadAllText(StandIns.ExeFolder & "Giza_StatusLog_" & Now.ToString("yyyyMMdd") & ".txt")
        Assert.Contains("Cannot create item : Please enter value(s) for: Item Name/Number", log)
        form.Close()
    End Sub
End Class
