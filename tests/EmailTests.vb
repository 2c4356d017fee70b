Imports System.IO
Imports Xunit

<Collection("DorreRia")>
Public Class EmailTests

    ''' <summary>
    ''' Every .eml file in the mail folder under StandIns.Folder; the send tests compare the count
    ''' of these files before and after a click.
    ''' </summary>
    Private Shared Function MailFiles() As String()
        Return Directory.GetFiles(Path.Combine(StandIns.Folder, "mail"), "*.eml")
    End Function

    Private Shared Function OpenPanel() As DorreRia.SalesOrderCreate
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()
        ' grpEmail is shown first because the send test later expects it to be hidden again.
        form.grpEmail.Visible = True
        form.txtSMTPServer.Text = "smtp.office365.com"
        form.txtFrom.Text = "support@orderdesk.example"
        form.txtTo.Text = "dealer@customer.example"
        form.txtSubject.Text = "Quote GZ-5001"
        form.txtMessage.Text = "Your quote is attached."
        Return form
    End Function

    <Fact>
    Public Sub SendDeliversTheMessageWithBothAttachments()
        Dim form As DorreRia.SalesOrderCreate = OpenPanel()
        Dim quote As String = StandIns.NewFile("quote-GZ-5001.txt", "DESK-3060 x2")
        Dim terms As String = StandIns.NewFile("terms.txt", "Net 30")
        ' Both paths are given before the two btnAdd clicks, and the asserts below expect both
        ' file names in the message, one file for each click.
        Using New DialogAnswers(quote, terms)
            form.btnAdd.PerformClick()
            form.btnAdd.PerformClick()
        End Using
        Dim before As Integer = MailFiles().Length

        form.btnSend.PerformClick()

        ' Reads the .eml whose full path sorts last by the default string order.
        Dim mail As String = File.ReadAllText(MailFiles().OrderBy(Function(f) f).Last())
        Assert.Equal(before + 1, MailFiles().Length)
        Assert.Contains("To: dealer@customer.example", mail)
        Assert.Contains("Subject: Quote GZ-5001", mail)
        Assert.Contains("Your quote is attached.", mail)
        Assert.Contains("quote-GZ-5001.txt", mail)
        Assert.Contains("terms.txt", mail)
        ' A successful send must leave grpEmail hidden.
        Assert.False(form.grpEmail.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub AnEmptyRecipientIsAskedForAndNothingIsSent()
        Dim form As DorreRia.SalesOrderCreate = OpenPanel()
        form.txtTo.Text = ""
        Dim before As Integer = MailFiles().Length

        Using answers As New DialogAnswers()
            form.btnSend.PerformClick()

            ' An empty recipient must give exactly this one message.
            Assert.Equal(New String() {"Enter the Recipient email address ...!!!"}, answers.Messages)
        End Using
        ' The count must not change: no .eml file may be written while the recipient is empty.
        Assert.Equal(before, MailFiles().Length)
        form.Close()
    End Sub
End Class
