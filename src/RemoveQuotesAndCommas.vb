''' <summary>
''' ParseThisLine removes double quotes from a line and turns every comma inside a quoted stretch
''' into a space, while leaving commas outside quotes alone. The NewLine property only reads and
''' writes the public LineToParse field, and ParseThisLine uses neither. For example, a,"b,c",d
''' becomes a,b c,d.
''' </summary>
Public Class RemoveQuotesAndCommas
    Public LineToParse As String
    Public Property NewLine() As String
        Get
            Return LineToParse
        End Get
        Set(ByVal Value As String)
            LineToParse = Value
        End Set
    End Property

    Public Function ParseThisLine(ByVal myLineToParse As String) As String
        Dim BeginningOfStringFound As Integer
        Dim EndOfStringFound As Integer
        Dim Front As String
        Dim Back As String
        Dim MidPart As String


        Dim strReturned As String

        ' InStr is 1-based and returns 0 when no quote is found, so a line without quotes is
        ' returned unchanged.
        BeginningOfStringFound = InStr(myLineToParse, ControlChars.Quote)
        If BeginningOfStringFound > 0 Then
            Front = Mid(myLineToParse, BeginningOfStringFound + 1)
            MidPart = Left(myLineToParse, BeginningOfStringFound - 1)
            EndOfStringFound = InStr(Front, ControlChars.Quote)
            ' An unmatched opening quote is treated as running to the end of the line, so every
            ' comma after it becomes a space.
            If EndOfStringFound = 0 Then EndOfStringFound = Len(Front) + 1
            ' The text after the closing quote is handled recursively, one quoted stretch per
            ' call; this stops once no quote remains or the rest is empty.
            Back = ParseThisLine(Mid(Front, EndOfStringFound + 1))
            Front = Left(Front, EndOfStringFound - 1)
            Front = Replace(Front, ",", " ")
            strReturned = MidPart & Front & Back

        Else
            strReturned = myLineToParse
        End If

        Return strReturned

    End Function


End Class
