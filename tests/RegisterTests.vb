Imports System.IO
Imports System.Windows.Forms
Imports Xunit

<Collection("DorreRia")>
Public Class RegisterTests

    ''' <summary>
    ''' Shows the main form and picks the register menu item, then returns the single registration
    ''' form that opens. The main form is left open.
    ''' </summary>
    Private Shared Function OpenRegistration() As DorreRia.frmRegister
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()
        form.TestRegisterToolStripMenuItem.PerformClick()
        Return Application.OpenForms.OfType(Of DorreRia.frmRegister)().Single()
    End Function

    <Fact>
    Public Sub RegistrationShowsTheLicenceAndThisMachinesIdentifiers()
        Dim register As DorreRia.frmRegister = OpenRegistration()

        Assert.Contains("DorreRia End User License Agreement", register.RichTextBox1.Text)
        ' The disk value is expected to be the first eight characters of /etc/machine-id in upper
        ' case. The CPU value is expected to be exactly sixteen upper-case hex digits.
        Assert.Equal(File.ReadAllText("/etc/machine-id").Substring(0, 8).ToUpperInvariant(), register.txtHDSerial.Text)
        Assert.Matches("^[0-9A-F]{16}$", register.txtCPUSerial.Text)
        register.Close()
    End Sub

    <Fact>
    Public Sub AKeyNotInTheListIsRefusedAndNothingIsWritten()
        Dim register As DorreRia.frmRegister = OpenRegistration()

        Using answers As New DialogAnswers()
            ' No answers are queued, so the error box closes with OK and its text is recorded.
            ' Refusing the key must not create the ezpky file.
            register.Button1.PerformClick()

            Assert.Equal(New String() {"Product Key is invalid - Re enter correct product key."}, answers.Messages)
        End Using
        Assert.False(File.Exists(StandIns.ExeFolder & "ezpky"))
        register.Close()
    End Sub
End Class
