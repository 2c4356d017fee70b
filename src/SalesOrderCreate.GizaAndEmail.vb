' Turns a purchase-order feed file into quotes in NetSuite, and sends status mail from a panel on
' the form. Opening a feed cleans its text and puts one tag per line into ListBox1. Processing
' first loads the properties file into the Giza fields, then walks those lines, filling
' eSalesOrder and eItemList. At each closing PurchaseOrder tag it finds or creates the items and
' adds a quote, then clears that state for the next order. A feed must be opened before it is
' processed, because processing reads only ListBox1.
Imports System.IO
Imports System.Text
Imports System.Data   'for data type definitions
Imports System.Data.OleDb   'for OLE DB calls
Imports System.Net.Mail

Partial Public Class SalesOrderCreate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Internal ids read from the properties file by btnGizaProcessFeed_Click, then used as
    ''' RecordRef ids by FindCreateGizaItems and CreateGizaEstimate. A key missing from the file
    ''' leaves its field Nothing.
    ''' </summary>
    Private sGizaSalesRepInternal As String
    Private sGizaCustomFormInternal As String
    Private sGizaPriceLevelInternal As String
    Private sGizaItemClassInternal As String
    Private sGizaInvGLInternal As String
    Private sGizaCOSGLInternal As String
    Private sGizaRevGLInternal As String
    Private sGizaDeptInternal As String
    Private sGizaTaxCodeInternal As String

    ''' <summary>
    ''' Tries the id against item record types in a fixed order and returns the first successful
    ''' response, or the failed lotNumbered response. For example, a kit item fails as inventoryItem
    ''' and nonInventorySaleItem, succeeds as kitItem, and the later types are never tried. Each
    ''' failed try costs one web service round trip.
    ''' </summary>
    Private Function MultiTypeItemCheck(sInternalID As String)
        Dim myRecordRef1 As New com.netsuite.webservices.RecordRef
        Dim res As Object

        ' One RecordRef is reused, and only its type changes between tries.
        myRecordRef1.internalId = sInternalID
        myRecordRef1.type = com.netsuite.webservices.RecordType.inventoryItem
        myRecordRef1.typeSpecified = True

        res = n_Service.get(myRecordRef1)
        If res.status.issuccess = False Then
            myRecordRef1.type = com.netsuite.webservices.RecordType.nonInventorySaleItem
            res = n_Service.get(myRecordRef1)
            If res.status.issuccess = False Then
                myRecordRef1.type = com.netsuite.webservices.RecordType.kitItem
                res = n_Service.get(myRecordRef1)

                If res.status.issuccess = False Then
                    myRecordRef1.type = com.netsuite.webservices.RecordType.assemblyItem
                    res = n_Service.get(myRecordRef1)
                    If res.status.issuccess = False Then
                        myRecordRef1.type = com.netsuite.webservices.RecordType.serializedInventoryItem
                        res = n_Service.get(myRecordRef1)
                        If res.status.issuccess = False Then
                            myRecordRef1.type = com.netsuite.webservices.RecordType.serviceSaleItem
                            res = n_Service.get(myRecordRef1)
                            If res.status.issuccess = False Then
                                myRecordRef1.type = com.netsuite.webservices.RecordType.lotNumberedInventoryItem
                                res = n_Service.get(myRecordRef1)
                            End If
                        End If

                    End If
                End If
            End If
        End If

        MultiTypeItemCheck = res

    End Function

    ''' <summary>
    ''' Hides the mail panel without sending.
    ''' </summary>
    Private Sub btnX2_Click(sender As Object, e As EventArgs) Handles btnX2.Click
        grpEmail.Visible = False

    End Sub

    ''' <summary>
    ''' An empty message does nothing. Otherwise the text goes into the panel with the current time
    ''' appended, and the send handler is called directly with Nothing arguments.
    ''' </summary>
    Public Sub email_me(myMessageToSend As String)
        If myMessageToSend <> "" Then
            grpEmail.Visible = True
            System.Windows.Forms.Application.DoEvents()
            txtMessage.Text = myMessageToSend & " Time: " & Now
            ' If validation shows a box, no mail goes out and the panel is still hidden. An
            ' exception from Send leaves this sub before the panel is hidden.
            btnSend_Click(Nothing, Nothing)
            grpEmail.Visible = False
            System.Windows.Forms.Application.DoEvents()
            myMessageToSend = ""
        End If
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Multiselect is left at its default, so FileNames holds at most one path. A cancelled
        ' dialog gives an empty array, UBound is -1 and the loop adds nothing.
        Dim cDialog As New OpenFileDialog
        Dim i As Integer

        With cDialog
            .CheckFileExists = True
            .Title = "Select file(s) to attach"
        End With

        cDialog.ShowDialog()

        For i = 0 To UBound(cDialog.FileNames)
            lstAttachment.Items.Add(cDialog.FileNames(i))
        Next

    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        If lstAttachment.SelectedIndex > -1 Then
            lstAttachment.Items.RemoveAt(lstAttachment.SelectedIndex)
        End If

    End Sub

    ''' <summary>
    ''' Checks the server, From, To and Subject boxes in that order, and stops at the first empty
    ''' one with a message box.
    ''' </summary>
    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click

        If txtSMTPServer.Text = "" Then
            MsgBox("Enter the SMTP server info ...!!!", MsgBoxStyle.Information, "Send Email")
            Exit Sub
        End If

        If txtFrom.Text = "" Then
            MsgBox("Enter the From email address ...!!!", MsgBoxStyle.Information, "Send Email")
            Exit Sub
        End If

        If txtTo.Text = "" Then
            MsgBox("Enter the Recipient email address ...!!!", MsgBoxStyle.Information, "Send Email")
            Exit Sub
        End If

        If txtSubject.Text = "" Then
            MsgBox("Enter the Email subject ...!!!", MsgBoxStyle.Information, "Send Email")
            Exit Sub
        End If

        ' The typed server and From values only need to be non-empty, because fixed values replace
        ' them here before sending.
        txtSMTPServer.Text = "smtp.office365.com"
        txtFrom.Text = "support@orderdesk.example"

        Dim intLoop As Integer
        Dim objSmtpClient As New SmtpClient()

        ' Sends over SSL on port 587 with a fixed account.
        objSmtpClient.EnableSsl = True
        objSmtpClient.Credentials = New Net.NetworkCredential("support@orderdesk.example", "YOUR_SMTP_PASSWORD")
        objSmtpClient.Port = 587

        objSmtpClient.Host = txtSMTPServer.Text ' Host name
        objSmtpClient.DeliveryFormat = SmtpDeliveryFormat.SevenBit
        objSmtpClient.DeliveryMethod = SmtpDeliveryMethod.Network

        Dim MailToSend As New MailMessage()
        ' To.Add accepts a comma-separated list of addresses, and a malformed address throws
        ' before anything is sent.
        MailToSend.To.Add(txtTo.Text)
        MailToSend.From = New MailAddress(txtFrom.Text)
        ' chkFormat decides whether the body is sent as HTML.
        MailToSend.IsBodyHtml = chkFormat.Checked
        'Prepare Other MailMessage Properties
        MailToSend.Subject = txtSubject.Text
        MailToSend.Body = txtMessage.Text
        ' if the user added attachments, to the attachment listbox.  Attach them.
        For intLoop = 0 To lstAttachment.Items.Count - 1
            ' Each list entry is read as a file path. The list is not cleared after sending, so
            ' the same files go with the next mail too.
            MailToSend.Attachments.Add(New System.Net.Mail.Attachment(lstAttachment.Items(intLoop)))
        Next

        ' There is no Catch, so a send failure still disposes both objects and then propagates.
        ' The message text and panel are then left as they were.
        Try
            objSmtpClient.Send(MailToSend)
        Finally
            MailToSend.Dispose()
            objSmtpClient.Dispose()
        End Try
        ' Reached only after a successful send.
        txtMessage.Text = ""
        grpEmail.Visible = False

    End Sub

    ''' <summary>
    ''' 7200000 ms is a two-hour timeout. A fresh cookie container drops any earlier session cookies
    ''' on each call.
    ''' </summary>
    Public Sub LoginToNetSuite()
        n_Service.Timeout = 7200000
        n_Service.CookieContainer = New System.Net.CookieContainer()
        Dim n_Preferences As New com.netsuite.webservices.Preferences
        Dim n_SearchPreferences As New com.netsuite.webservices.SearchPreferences

        n_Service.searchPreferences = n_SearchPreferences
        ' warningAsError False stops warnings from failing requests. ignoreReadOnlyFields lets
        ' records carry read-only fields without being rejected.
        n_Preferences.warningAsErrorSpecified = True
        n_Preferences.warningAsError = False
        n_Preferences.ignoreReadOnlyFields = True
        n_Preferences.ignoreReadOnlyFieldsSpecified = True
        With n_SearchPreferences
            ' Search results come back in pages of up to 1000 records.
            .pageSize = 1000
            .pageSizeSpecified = True
            .bodyFieldsOnly = False
        End With
        n_Service.preferences = n_Preferences
        ' Runs last, after the preferences are attached to n_Service.
        Call PrepareServiceForTBA()

    End Sub

    ''' <summary>
    ''' Pads to at least two decimals without rounding: "12" gives "12.00", "12.5" gives "12.50",
    ''' "12." gives "12.00", and "12.345" is returned unchanged.
    ''' </summary>
    Private Function MakeTwoDecimals(sStr As String) As String
        Dim i As Integer
        i = InStr(sStr, ".")
        If i = 0 Then
            MakeTwoDecimals = sStr & ".00"
        Else
            ' i is the dot's position, counted from 1. The loop adds zeros until two characters
            ' follow it.
            Do While i > sStr.Length - 2
                sStr = sStr & "0"
            Loop
            MakeTwoDecimals = sStr
        End If

    End Function

    Private Sub LogMessage(sMessage As String)
        ' Writes one file per day, named by yyyyMMdd, with one line per call: the date-time, a
        ' tab, then the message. myPath is joined directly, so it must end with a separator.
        ' AppendAllText creates the file if it does not exist.
        File.AppendAllText(myPath & "Giza_StatusLog_" & Now.ToString("yyyyMMdd") & ".txt", Now & vbTab & sMessage & vbNewLine)
    End Sub

    Private Sub btnGizaOpenFeed_Click(sender As Object, e As EventArgs) Handles btnGizaOpenFeed.Click

        Dim sLine() As String
        Dim sText As String
        Dim dFileDialog As New OpenFileDialog()
        dFileDialog.Multiselect = False

        If dFileDialog.ShowDialog() = DialogResult.OK And dFileDialog.FileName <> "" Then
            LogMessage("Opening Giza Feed: " & dFileDialog.FileName)

            ListBox1.Items.Clear()
            sText = System.IO.File.ReadAllText(dFileDialog.FileName)
            sText = Replace(sText, vbNullChar, "")
            ' Drops a two-character prefix when the text starts with it. Mid counts from 1, so
            ' position 3 is the first character kept.
            If sText.StartsWith(Chr(127) & "~") Then
                sText = Mid(sText, 3)
            End If
            ' Curly double quotes become straight ones before non-ASCII characters are stripped
            ' below, so quoted values keep their quotes.
            sText = System.Text.RegularExpressions.Regex.Replace(sText, "[\u201C]", """") 'open double quote 
            sText = System.Text.RegularExpressions.Regex.Replace(sText, "[\u201D]", """") 'close double quote
            sText = System.Text.RegularExpressions.Regex.Replace(sText, "[\u7E7F]", "")
            ' Removes every run of non-ASCII characters.
            sText = System.Text.RegularExpressions.Regex.Replace(sText, "[^\u0000-\u007F]+", "")
            sText = System.Text.RegularExpressions.Regex.Replace(sText, "[^\x00-\x7F]+", "")
            sText = Replace(sText, Chr(28), """") 'Replace <28> with Double Quote
            sText = Replace(sText, "<""", """") 'Replace <" with Double Quote
            sText = Replace(sText, ">""", """") 'Replace >" with Double Quote
            sText = Replace(sText, Chr(29), "")

            ' Every line break becomes a space so a tag split across lines is rejoined. CrLf is
            ' replaced first so each pair becomes one space, not two.
            sText = Replace(sText, vbCrLf, " ") 'Replace vbcrlf with a white space
            sText = Replace(sText, vbCr, " ") 'Replace vbcr with a white space
            sText = Replace(sText, vbLf, " ") 'Replace vblf with a white space

            ' Replace handles each "> " only once per pass, so ">   <" needs three passes. The
            ' loops also trim spaces at the start and end of tag text.
            Do While sText.Contains("> ")
                sText = Replace(sText, "> ", ">")
            Loop
            Do While sText.Contains(" <")
                sText = Replace(sText, " <", "<")
            Loop

            ' Breaks the text between adjacent tags, so
            ' "<ofda:Quantity>2</ofda:Quantity><ofda:Code>" becomes two lines, each starting with
            ' its own tag.
            sText = Replace(sText, "><", ">" & vbCrLf & "<")

            sLine = Split(sText, vbCrLf)
            ListBox1.Items.AddRange(sLine)

            LogMessage("Giza Feed opened: " & dFileDialog.FileName)

        End If

    End Sub

    Private Sub btnGizaProcessFeed_Click(sender As Object, e As EventArgs) Handles btnGizaProcessFeed.Click
        Dim iSO As Integer
        Dim bCleanDescriptionOption As Boolean
        Dim aLines() As String
        Dim i As Integer
        Dim sProp() As String

        '***** LOAD PROPERTIES FILE
        Try
            LogMessage("Loading properties from: " & myPath & "CreateEstimate.properties")
            ' Each line is split on "=". The key is the text before the first "=", and the value
            ' is the text up to any second "=". Unknown keys and comment lines are ignored. A
            ' known key with no "=" throws and is handled by the Catch.
            aLines = File.ReadAllLines(myPath & "CreateEstimate.properties")
            For i = 0 To UBound(aLines)
                sProp = Split(aLines(i), "=")
                Select Case sProp(0)
                    Case "netsuite.salesRep"
                        sGizaSalesRepInternal = sProp(1)
                    Case "netsuite.form"
                        sGizaCustomFormInternal = sProp(1)
                    Case "netsuite.priceLevel"
                        sGizaPriceLevelInternal = sProp(1)
                    Case "netsuite.item.class"
                        sGizaItemClassInternal = sProp(1)
                    Case "netsuite.account.inventoryGL"
                        sGizaInvGLInternal = sProp(1)
                    Case "netsuite.account.COSGL"
                        sGizaCOSGLInternal = sProp(1)
                    Case "netsuite.account.revenueGL"
                        sGizaRevGLInternal = sProp(1)
                    Case "netsuite.department"
                        sGizaDeptInternal = sProp(1)
                    Case "netsuite.taxCode"
                        sGizaTaxCodeInternal = sProp(1)
                End Select
            Next
            LogMessage("Properties loaded")
        Catch ex As Exception
            LogMessage("Cannot Load Properties: " & ex.Message)
            ' Nothing from the feed is processed when the properties cannot be loaded.
            MsgBox("Cannot Load Properties: " & ex.Message)
            Exit Sub
        End Try
        ' iSO is the index of the current line item, and -1 means none yet. eItemList is cleared
        ' so the NetSuite calls stop at the first Nothing slot.
        eSalesOrder = New ezSalesOrder
        iSO = -1
        For i = 0 To UBound(eItemList)
            eItemList(i) = Nothing
        Next

        bCleanDescriptionOption = False
        '***** READ INFO FILE
        LogMessage("Processing Giza Feed")
        For i = 0 To ListBox1.Items.Count - 1
            ' Selecting each line moves the list box along as it runs.
            ListBox1.SelectedIndex = i
            ' Takes the text between the first "<" and the next ">" as the tag, with any
            ' attributes, and the text after it as the value. "<ofda:Quantity>2</ofda:Quantity>"
            ' gives "ofda:Quantity" and "2", and a lone "<ofda:OrderLineItem>" gives an empty
            ' value. Each line must contain a "<".
            Dim sFeedLine() As String = Split(Split(ListBox1.SelectedItem, "<")(1), ">")
            If sFeedLine(0).StartsWith("ofda:VendorRef EnterpriseRef=") Then
                ' Stored uppercased on the current item, so an OrderLineItem must come first.
                eItemList(iSO).Option1 = UCase(sFeedLine(1))
            Else
                ' Any tag starting with "ofda:option", in any case, switches on option mode. The
                ' closing "/ofda:option" does not match here, so it reaches the Select below and
                ' switches the mode off.
                If LCase(sFeedLine(0)).StartsWith("ofda:option") Then
                    bCleanDescriptionOption = True
                Else

                    Select Case sFeedLine(0)
                        Case "ofda:PONumber"
                            eSalesOrder.Other2 = sFeedLine(1)
                        Case "ofda:CreatedDate"
                            eSalesOrder.TransDate = sFeedLine(1)
                        Case "ofda:OrderLineItem"
                            ' Each OrderLineItem opens the next slot, and eItemList must have room
                            ' for every item in one order.
                            iSO = iSO + 1
                            eItemList(iSO) = New ezItem
                        Case "ofda:Number"
                            ' Number is kept only when the line before it is exactly
                            ' "<ofda:SpecItem>". Any other Number is ignored.
                            If ListBox1.Items(i - 1).ToString = "<ofda:SpecItem>" Then
                                eItemList(iSO).OrderItemId = sFeedLine(1)
                            End If
                        Case "ofda:Quantity"
                            ' Quantity and rate stay as strings until the quote is built.
                            eItemList(iSO).Quantity = sFeedLine(1)
                        Case "ofda:EndCustomerPrice"
                            eItemList(iSO).Rate = sFeedLine(1)
                        Case "ofda:Description"
                            If bCleanDescriptionOption = False Then
                                ' A description seen before any line item is dropped.
                                If iSO > -1 Then
                                    eItemList(iSO).Description = Replace(sFeedLine(1), "&amp;", "&")
                                End If
                            Else
                                If bCleanDescriptionOption = True Then
                                    ' In option mode, Code and Description join into Option6
                                    ' lines. Code "A1" then Description "Red" gives "A1 - Red"
                                    ' plus a line break, and a second option adds "B2 - Large" on
                                    ' the next line.
                                    eItemList(iSO).Option6 = eItemList(iSO).Option6 & " - " & sFeedLine(1) & vbCrLf
                                End If
                            End If
                        Case "ofda:Code"
                            If bCleanDescriptionOption = True Then
                                eItemList(iSO).Option6 = eItemList(iSO).Option6 & sFeedLine(1)
                            End If

                        Case "/ofda:Option"
                            bCleanDescriptionOption = False
                        Case "ofda:OrderDealerPrice"
                            ' Dealer and published prices are kept in Option2 to Option5, but they
                            ' are not sent by CreateGizaEstimate.
                            eItemList(iSO).Option2 = sFeedLine(1)
                        Case "ofda:OrderDealerPriceExt"
                            eItemList(iSO).Option5 = sFeedLine(1)
                        Case "ofda:PublishedPrice"
                            eItemList(iSO).Option3 = sFeedLine(1)
                        Case "ofda:PublishedPriceExt"
                            eItemList(iSO).Option4 = sFeedLine(1)
                        ' A feed can hold several orders, and each one is handled when its closing
                        ' tag is reached. A failed match does not stop later orders.
                        Case "/ofda:PurchaseOrder"
                            LogMessage("Matching Items from feed to NetSuite")
                            If FindCreateGizaItems() = True Then
                                LogMessage("Importing new Quote")
                                CreateGizaEstimate()
                            Else
                                LogMessage("Could not match all items on feed to items in NetSuite.")
                                MsgBox("Could not match all items on feed to items in NetSuite.")
                            End If
                            ' Resets the order and the items so the next order in the feed starts
                            ' clean.
                            eSalesOrder = New ezSalesOrder
                            iSO = -1
                            For xSO As Integer = 0 To UBound(eItemList)
                                eItemList(xSO) = Nothing
                            Next
                    End Select
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Finds each item of the purchase order in NetSuite by its item number, and creates the ones
    ''' not found with the properties file's class, GL accounts, department and tax code. The
    ''' internal id is kept in the item's ItemId. False, with the reason logged, when an item can
    ''' be neither found nor created.
    ''' </summary>
    Private Function FindCreateGizaItems() As Boolean
        Dim mySearch As com.netsuite.webservices.ItemSearch
        Dim myResponse As Object
        Dim newItem As com.netsuite.webservices.InventoryItem
        Dim i As Integer

        ' Resets the session and preferences before each order's lookups.
        LoginToNetSuite()

        For i = 0 To UBound(eItemList)
            ' Items fill eItemList from index 0 in a row, so the first empty slot ends the list.
            If eItemList(i) Is Nothing Then Exit For

            mySearch = New com.netsuite.webservices.ItemSearch
            mySearch.basic = New com.netsuite.webservices.ItemSearchBasic
            mySearch.basic.itemId = New com.netsuite.webservices.SearchStringField
            ' Looks for an exact match of the item name against the number from the SpecItem line.
            mySearch.basic.itemId.searchValue = eItemList(i).OrderItemId
            mySearch.basic.itemId.[operator] = com.netsuite.webservices.SearchStringFieldOperator.[is]
            mySearch.basic.itemId.operatorSpecified = True

            myResponse = n_Service.search(mySearch)
            ' The first failure stops the loop. Items already matched keep their ItemId, and no
            ' quote is created.
            If myResponse.status.isSuccess = False Then
                LogMessage("Item search failed for " & eItemList(i).OrderItemId & ": " & myResponse.status.statusDetail(0).message)
                Return False
            End If

            If myResponse.totalRecords > 0 Then
                ' When several records match, the first is used.
                eItemList(i).ItemId = myResponse.recordList(0).internalId
                LogMessage("Found item " & eItemList(i).OrderItemId & ": internal id " & eItemList(i).ItemId)
            Else
                ' The new item carries only its name and the configured class, accounts,
                ' department and tax code. It has no price or description.
                newItem = New com.netsuite.webservices.InventoryItem
                newItem.itemId = eItemList(i).OrderItemId
                newItem.class = New com.netsuite.webservices.RecordRef With {.internalId = sGizaItemClassInternal}
                newItem.assetAccount = New com.netsuite.webservices.RecordRef With {.internalId = sGizaInvGLInternal}
                newItem.cogsAccount = New com.netsuite.webservices.RecordRef With {.internalId = sGizaCOSGLInternal}
                newItem.incomeAccount = New com.netsuite.webservices.RecordRef With {.internalId = sGizaRevGLInternal}
                newItem.department = New com.netsuite.webservices.RecordRef With {.internalId = sGizaDeptInternal}
                newItem.salesTaxCode = New com.netsuite.webservices.RecordRef With {.internalId = sGizaTaxCodeInternal}

                myResponse = n_Service.add(newItem)
                If myResponse.status.isSuccess = False Then
                    LogMessage("Cannot create item " & eItemList(i).OrderItemId & ": " & myResponse.status.statusDetail(0).message)
                    Return False
                End If
                ' The internal id of the new record comes from baseRef.
                eItemList(i).ItemId = myResponse.baseRef.internalId
                LogMessage("Created item " & eItemList(i).OrderItemId & ": internal id " & eItemList(i).ItemId)
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Adds one quote for the purchase order: the properties file's form, sales rep and department,
    ''' the PO number and date, and one line per item with its option text under the description.
    ''' </summary>
    Private Sub CreateGizaEstimate()
        Dim myEstimate As New com.netsuite.webservices.Estimate
        Dim myLines As New List(Of com.netsuite.webservices.EstimateItem)
        Dim myLine As com.netsuite.webservices.EstimateItem
        Dim myResponse As Object
        Dim i As Integer

        myEstimate.customForm = New com.netsuite.webservices.RecordRef With {.internalId = sGizaCustomFormInternal}
        myEstimate.salesRep = New com.netsuite.webservices.RecordRef With {.internalId = sGizaSalesRepInternal}
        myEstimate.department = New com.netsuite.webservices.RecordRef With {.internalId = sGizaDeptInternal}
        myEstimate.otherRefNum = eSalesOrder.Other2
        ' The date is set only when IsDate can parse the feed text under the current culture.
        ' Otherwise tranDate stays unspecified.
        If IsDate(eSalesOrder.TransDate) Then
            myEstimate.tranDate = CDate(eSalesOrder.TransDate)
            myEstimate.tranDateSpecified = True
        End If

        For i = 0 To UBound(eItemList)
            If eItemList(i) Is Nothing Then Exit For
            myLine = New com.netsuite.webservices.EstimateItem
            myLine.item = New com.netsuite.webservices.RecordRef With {.internalId = eItemList(i).ItemId}
            ' Val reads the leading number, so "3" gives 3, "2.5" gives 2.5 and text with no
            ' number gives 0.
            myLine.quantity = Val(eItemList(i).Quantity)
            myLine.quantitySpecified = True
            myLine.rate = eItemList(i).Rate
            myLine.description = eItemList(i).Description
            ' "Desk" with Option6 "A1 - Red" plus a line break gives "Desk", a line break, then
            ' "A1 - Red". TrimEnd drops the final line break.
            If eItemList(i).Option6 <> "" Then myLine.description = myLine.description & vbCrLf & eItemList(i).Option6.TrimEnd()
            ' Every line gets the same price level and tax code from the properties file.
            myLine.price = New com.netsuite.webservices.RecordRef With {.internalId = sGizaPriceLevelInternal}
            myLine.taxCode = New com.netsuite.webservices.RecordRef With {.internalId = sGizaTaxCodeInternal}
            myLines.Add(myLine)
        Next
        myEstimate.itemList = New com.netsuite.webservices.EstimateItemList With {.item = myLines.ToArray()}

        myResponse = n_Service.add(myEstimate)
        ' The result is only logged: no message box is shown and the caller carries on either way.
        If myResponse.status.isSuccess Then
            LogMessage("Quote created for PO " & eSalesOrder.Other2 & ": internal id " & myResponse.baseRef.internalId)
        Else
            LogMessage("Quote not created for PO " & eSalesOrder.Other2 & ": " & myResponse.status.statusDetail(0).message)
        End If

    End Sub

End Class
