Imports System.IO
Imports System.Web.Services.Protocols
Imports Xunit

''' <summary>
''' Joins the shared collection, so this class never runs alongside the other test classes and
''' starts only after the collection fixture's constructor has run.
''' </summary>
<Collection("DorreRia")>
Public Class LoginTests

    <Fact>
    Public Sub LoginWithTheStandInsTokensUnlocksTheForm()
        ' LoggedInMainForm presses Button4 with the login fields the form starts with. A
        ' successful login hides GroupBox1 and enables the File menu, which the next two asserts
        ' check.
        Dim form As DorreRia.SalesOrderCreate = StandIns.LoggedInMainForm()

        Assert.False(form.GroupBox1.Visible)
        Assert.True(form.FileToolStripMenuItem.Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub WrongTokenSecretIsRefusedAndTheFormStaysLocked()
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()
        form.txtTokenSecret.Text = "not-the-secret"

        ' The refusal reaches the test as a SoapException thrown out of PerformClick. The asserts
        ' then check that the service's message is passed through and that GroupBox1 stays
        ' visible.
        Dim refused As SoapException = Assert.Throws(Of SoapException)(Sub() form.Button4.PerformClick())

        Assert.Equal("Invalid login attempt.", refused.Message)
        Assert.True(form.GroupBox1.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub SavedLoginIsPrefilledOnTheNextStart()
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()
        form.txtEmail.Text = "buyer@orderdesk.example"
        form.txtPassword.Text = "s3cret!"
        form.chkSavePwd.Checked = True
        ' With chkSavePwd checked, the login is expected to be kept in the exe folder, so that a
        ' fresh form's Load fills the fields. The ezpwd and ezlgid files checked below must be
        ' removed by the delete menu item.
        form.Button4.PerformClick()
        form.Close()

        Dim nextStart As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()

        Assert.Equal("buyer@orderdesk.example", nextStart.txtEmail.Text)
        Assert.Equal("s3cret!", nextStart.txtPassword.Text)
        nextStart.DeleteLoginInfoToolStripMenuItem.PerformClick()
        Assert.False(File.Exists(StandIns.ExeFolder & "ezpwd"))
        Assert.False(File.Exists(StandIns.ExeFolder & "ezlgid"))
        nextStart.Close()
    End Sub
End Class
