Imports Xunit

<Collection("DorreRia")>
Public Class RemoveQuotesAndCommasTests

    <Fact>
    Public Sub EveryQuotedFieldLosesItsQuotesAndCommas()
        Dim parser As New DorreRia.RemoveQuotesAndCommas

        Assert.Equal("PO-1001,Dealer A,3", parser.ParseThisLine("PO-1001,Dealer A,3"))
        Assert.Equal("PO-1001,Desk 60,Chair arm,3", parser.ParseThisLine("PO-1001,""Desk,60"",""Chair,arm"",3"))
        ' A quote that is never closed runs to the end of the line.
        Assert.Equal("PO-1001,Desk 60", parser.ParseThisLine("PO-1001,""Desk,60"))
    End Sub
End Class
