Imports Xunit
Imports System.Windows.Forms

''' <summary>
''' Every test class marked with the DorreRia collection joins one xUnit collection, and xUnit runs
''' the tests of one collection one at a time, never in parallel with each other.
''' </summary>
<Collection("DorreRia")>
Public Class DeleteOrderTests

    <Fact>
    Public Sub ListedPurchaseOrdersAreDeleted()
        Dim form As DorreRia.SalesOrderCreate = StandIns.LoggedInMainForm()
        ' Each entry carries a tab and a dealer name after its number, yet the searches below look
        ' up only the bare numbers, so the test requires the part before the tab to pick out the
        ' order.
        form.ListBox1.Items.AddRange({"PO-1001" & vbTab & "Dealer A", "PO-1002" & vbTab & "Dealer B"})

        Using answers As New DialogAnswers(DialogResult.OK)
            form.Button9.PerformClick()

            ' The messages must be exactly the confirmation prompt and then the completion notice,
            ' in that order, with nothing else between or after.
            Assert.Equal(New String() {"Delete These Orders?", "Done Deleting Sales Orders"}, answers.Messages)
        End Using
        Assert.Empty(GizaFeedTests.FindByPO("PO-1001"))
        Assert.Empty(GizaFeedTests.FindByPO("PO-1002"))
        ' PO-1003 is not in the list, so it must still have exactly one record afterwards.
        Assert.Single(GizaFeedTests.FindByPO("PO-1003"))
        form.Close()
    End Sub

    <Fact>
    Public Sub APurchaseOrderWithNoOrderSetsTheReasonAndDeletesNothing()
        Dim form As DorreRia.SalesOrderCreate = StandIns.LoggedInMainForm()
        form.ListBox1.Items.Add("PO-9999")

        Using answers As New DialogAnswers(DialogResult.OK)
            form.Button9.PerformClick()
        End Using

        ' reasonFailed is a non-public instance field, so the test reads it through reflection
        ' with the NonPublic and Instance flags.
        Assert.Equal("Duplicate or No Customer Information", GetType(DorreRia.SalesOrderCreate).GetField("reasonFailed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form))
        ' PO-1004 must keep its single record, which shows that an entry with no matching order
        ' removes nothing else.
        Assert.Single(GizaFeedTests.FindByPO("PO-1004"))
        form.Close()
    End Sub
End Class
