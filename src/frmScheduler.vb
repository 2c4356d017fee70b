' Keeps six scheduled events in a tab-separated text file beside the application and shows them in
' the form's text boxes. Loading the form reads the file into the boxes. The save button asks
' OK/Cancel and then writes the boxes back out, one line per event in event order. Both sides
' share the path field and use four fields per line: description, frequency, first time and second
' time. Only events 1 and 2 keep a second time; events 3 to 6 write a fixed value there, and
' loading ignores it.
Imports System.IO
Public Class frmScheduler

    Private Sub btnEventsSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEventsSave.Click
        ' Choosing Cancel leaves the file untouched.
        If MsgBox("Save these settings?", vbOKCancel) = MsgBoxResult.Ok Then Me.SaveSettings()
    End Sub
    ''' <summary>
    ''' The file name is appended to this folder directly, with no separator added in between.
    ''' </summary>
    Dim myPath As String = System.AppDomain.CurrentDomain.BaseDirectory
    Public Sub SaveSettings()

        Dim outfile As Integer
        ' FreeFile hands out an unused file number, so this handle cannot clash with another open
        ' one.
        outfile = FreeFile()
        Try
            ' Output mode creates the file or replaces its contents, so every save rewrites all
            ' six lines.
            FileOpen(outfile, myPath & "events.txt", OpenMode.Output)
            Dim lineEntry As String = Me.txtEvent1_Description.Text & vbTab & Me.txtEvent1_Frequency.Text & vbTab & Me.txtEvent1_Time1.Text & vbTab & Me.txtEvent1_Time2.Text & vbNewLine
            Print(outfile, lineEntry)
            lineEntry = Me.txtEvent2_Description.Text & vbTab & Me.txtEvent2_Frequency.Text & vbTab & Me.txtEvent2_Time1.Text & vbTab & Me.txtEvent2_Time2.Text & vbNewLine
            Print(outfile, lineEntry)
            ' Events 3 to 6 have no second-time box, so a fixed "12:00:00 AM" keeps each line at
            ' four fields, which loading needs before it fills an event.
            lineEntry = Me.txtEvent3_Description.Text & vbTab & Me.txtEvent3_Frequency.Text & vbTab & Me.txtEvent3_Time1.Text & vbTab & "12:00:00 AM" & vbNewLine
            Print(outfile, lineEntry)
            lineEntry = Me.txtEvent4_Description.Text & vbTab & Me.txtEvent4_Frequency.Text & vbTab & Me.txtEvent4_Time1.Text & vbTab & "12:00:00 AM" & vbNewLine
            Print(outfile, lineEntry)
            lineEntry = Me.txtEvent5_Description.Text & vbTab & Me.txtEvent5_Frequency.Text & vbTab & Me.txtEvent5_Time1.Text & vbTab & "12:00:00 AM" & vbNewLine
            Print(outfile, lineEntry)
            lineEntry = Me.txtEvent6_Description.Text & vbTab & Me.txtEvent6_Frequency.Text & vbTab & Me.txtEvent6_Time1.Text & vbTab & "12:00:00 AM" & vbNewLine
            Print(outfile, lineEntry)
            FileClose(outfile)
        Catch ex As System.Exception
            ' On failure the message is shown and the file number released; any lines already
            ' printed stay in the file.
            MsgBox(ex.Message)
            FileClose(outfile)
        End Try
    End Sub

    Private Sub frmScheduler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim intCount As Integer
        ' Holds the raw lines by position; only indices 0 to 5 are read below.
        Dim strDataArray(6) As String
        Dim strPairData() As String
        Dim strData As String


        Dim infile As Integer
        infile = FreeFile()
        Dim stngfile As String = myPath & "events.txt"
        Dim count As Integer
        count = 0
        ' Dir returns the file's name when it exists and an empty string when it does not, so this
        ' test checks that the file is present.
        If Dir(stngfile) > "" Then
            FileOpen(infile, stngfile, OpenMode.Input)
            Do While Not EOF(infile)
                strData = LineInput(infile)
                strDataArray(count) = strData
                count = count + 1
            Loop
            FileClose(infile)

            ' Line N fills event N+1, in the order SaveSettings writes them.
            For intCount = 0 To 5

                ' For example, "Backup<Tab>Daily<Tab>9:00 AM<Tab>12:00:00 AM" splits into four
                ' fields with UBound 3, so the line is loaded.
                strPairData = Split(strDataArray(intCount), vbTab)
                ' A missing or short line ends the loading; its event and the later ones keep their values.
                If UBound(strPairData) < 3 Then Exit For

                Select Case intCount
                    Case 0
                        Me.txtEvent1_Description.Text = strPairData(0)
                        Me.txtEvent1_Frequency.Text = strPairData(1)
                        Me.txtEvent1_Time1.Text = strPairData(2)
                        Me.txtEvent1_Time2.Text = strPairData(3)
                    Case 1
                        Me.txtEvent2_Description.Text = strPairData(0)
                        Me.txtEvent2_Frequency.Text = strPairData(1)
                        Me.txtEvent2_Time1.Text = strPairData(2)
                        Me.txtEvent2_Time2.Text = strPairData(3)
                    Case 2
                        Me.txtEvent3_Description.Text = strPairData(0)
                        Me.txtEvent3_Frequency.Text = strPairData(1)
                        ' The fourth field, the fixed value from SaveSettings, is read but not
                        ' shown.
                        Me.txtEvent3_Time1.Text = strPairData(2)

                    Case 3
                        Me.txtEvent4_Description.Text = strPairData(0)
                        Me.txtEvent4_Frequency.Text = strPairData(1)
                        Me.txtEvent4_Time1.Text = strPairData(2)

                    Case 4
                        Me.txtEvent5_Description.Text = strPairData(0)
                        Me.txtEvent5_Frequency.Text = strPairData(1)
                        Me.txtEvent5_Time1.Text = strPairData(2)

                    Case 5
                        Me.txtEvent6_Description.Text = strPairData(0)
                        Me.txtEvent6_Frequency.Text = strPairData(1)
                        Me.txtEvent6_Time1.Text = strPairData(2)

                End Select


            Next

        Else

            MsgBox("No event file found.")
        End If


        ' Focus goes to Cancel once loading ends, whether or not the file was found.
        btnEventsCancel.Focus()

        Me.Refresh()


    End Sub

    Private Sub btnEventsCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEventsCancel.Click
        ' Closing drops unsaved edits without a prompt.
        Me.Close()
    End Sub
End Class
