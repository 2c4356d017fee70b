Imports System.Diagnostics
Imports Xunit

<Collection("DorreRia")>
Public Class ProgramTests

    ''' <summary>
    ''' Runs xdotool with its standard output redirected and returns that output trimmed. Reading
    ''' the output before WaitForExit keeps the tool from blocking on a full pipe.
    ''' </summary>
    Private Shared Function XDoTool(arguments As String) As String
        Using tool As Process = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim output As String = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    Private Shared Function MainWindows() As String()
        ' One window id per output line. An empty result gives an empty array because empty
        ' entries are removed.
        Return XDoTool("search --onlyvisible --name ""Netsuite-eBay Connector""").Split(New Char() {CChar(vbLf)}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub TheProgramOpensItsMainFormAndFileExitEndsIt()
        ' Windows already open are recorded, so only the program's new window is picked.
        Dim before As String() = MainWindows()
        Using program As Process = Process.Start(New ProcessStartInfo("mono", "DorreRia.exe") With {.UseShellExecute = False, .WorkingDirectory = StandIns.ExeFolder})
            Dim window As String = Nothing
            ' Polls up to 100 times, 200 ms apart, which is about 20 seconds, for the window to
            ' appear.
            For wait As Integer = 1 To 100
                window = MainWindows().Except(before).FirstOrDefault()
                If window IsNot Nothing Then Exit For
                Threading.Thread.Sleep(200)
            Next
            Assert.NotNull(window)
            XDoTool("windowfocus --sync " & window)

            ' Alt+F opens the File menu and x picks Exit. The 500 ms delay gives the menu time to
            ' open between keys, and exit code 0 within 20 seconds shows an orderly shutdown.
            XDoTool("key --delay 500 alt+f x")

            Assert.True(program.WaitForExit(20000))
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub
End Class
