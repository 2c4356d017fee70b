Imports System.IO
Imports System.Windows.Forms
Imports Xunit

<Collection("DorreRia")>
Public Class MainFormTests

    ''' <summary>
    ''' A GUID name keeps each test's file apart from files that earlier runs left behind.
    ''' StandIns.NewFile puts it in the small folder the file dialog can list.
    ''' </summary>
    Private Shared Function TempFile(extension As String, text As String) As String
        Return StandIns.NewFile(Guid.NewGuid().ToString("N") & extension, text)
    End Function

    <Fact>
    Public Sub OpeningAnEdiFileListsItsSegments()
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()

        ' The file lies in a folder whose name has a dot; the extension is the file name's own.
        Using New DialogAnswers(StandIns.NewFile(Path.Combine("dealer.feeds", Guid.NewGuid().ToString("N") & ".x12"), "ISA*00*PO~GS*PO*DEALER~ST*850*0001~~"))
            ' DialogAnswers types the path into the open dialog and presses Open. The text is
            ' expected to be split on "~" with empty segments dropped, so the trailing "~~" adds
            ' no fourth item.
            form.OpenToolStripMenuItem.PerformClick()
        End Using

        Assert.Equal(New Object() {"ISA*00*PO", "GS*PO*DEALER", "ST*850*0001"}, form.ListBox1.Items.Cast(Of Object)().ToArray())
        ' After loading, the first segment is expected to be selected.
        Assert.Equal(0, form.ListBox1.SelectedIndex)
        form.Close()
    End Sub

    <Fact>
    Public Sub OpenTakesCsvWithoutListingAndRefusesOtherFilesAndCancel()
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()
        form.ListBox1.Items.Add("kept")
        ' Cancel must leave the list as it was, so an item is added first and checked afterwards.
        Using New DialogAnswers(DialogResult.Cancel)
            form.OpenToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal(New Object() {"kept"}, form.ListBox1.Items.Cast(Of Object)().ToArray())

        ' Two paths are queued for two clicks. The .csv is taken without listing, so the list is
        ' emptied and no message is shown. The .doc then gets the single refusal message.
        Using answers As New DialogAnswers(TempFile(".csv", "PO-1,Dealer"), TempFile(".doc", "letter"))
            form.OpenToolStripMenuItem.PerformClick()
            Assert.Empty(form.ListBox1.Items)
            Assert.Empty(answers.Messages)

            form.OpenToolStripMenuItem.PerformClick()
            Assert.Equal(New String() {"This file is not recognized"}, answers.Messages)
        End Using
        form.Close()
    End Sub

    <Fact>
    Public Sub SaveWritesTheListToTheChosenFile()
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()
        ' Each item holds tab-separated columns. Save is expected to write one line per item, each
        ' ending in vbCrLf, the last one included.
        form.ListBox1.Items.AddRange({"PO-1001" & vbTab & "Dealer A", "PO-1002" & vbTab & "Dealer B"})
        ' Passing Nothing only creates the folder, so the file the save dialog names does not
        ' exist before the save.
        Dim target As String = TempFile(".txt", Nothing)

        Using New DialogAnswers(target)
            form.SaveToolStripMenuItem.PerformClick()
        End Using

        Assert.Equal("PO-1001" & vbTab & "Dealer A" & vbCrLf & "PO-1002" & vbTab & "Dealer B" & vbCrLf, File.ReadAllText(target))
        form.Close()
    End Sub

    <Fact>
    Public Sub DoubleClickCopiesTheColumnTheTrackBarChose()
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()
        form.ListBox1.Items.Add("PO-1001" & vbTab & "Dealer A" & vbTab & "SO901")
        form.ListBox1.SelectedIndex = 0
        ' Setting TrackBar.Value does not raise Scroll, and ListBox has no PerformClick. The
        ' protected OnScroll and OnDoubleClick methods are invoked by reflection to run the
        ' handlers.
        Dim scroll As Reflection.MethodInfo = GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim doubleClick As Reflection.MethodInfo = GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Value 2 picks the third tab-separated column, counting from zero. For "PO-1001", "Dealer
        ' A", "SO901" that is SO901, which goes to TextBox1 and to the clipboard.
        form.TrackBar1.Value = 2
        scroll.Invoke(form.TrackBar1, {EventArgs.Empty})

        doubleClick.Invoke(form.ListBox1, {EventArgs.Empty})

        Assert.Equal("SO901", form.TextBox1.Text)
        Assert.Equal("SO901", Clipboard.GetText())

        ' A column past the line's last copies its first column.
        form.TrackBar1.Value = 5
        scroll.Invoke(form.TrackBar1, {EventArgs.Empty})
        doubleClick.Invoke(form.ListBox1, {EventArgs.Empty})
        Assert.Equal("PO-1001", Clipboard.GetText())
        form.Close()
    End Sub

    <Fact>
    Public Sub LogViewerShowsTheChosenLogAndWrapsOnRequest()
        ' The viewer opens on this log first. WriteAllLines ends the file with a newline, yet the
        ' expected text joins the lines with vbNewLine and has no trailing newline.
        File.WriteAllLines(StandIns.ExeFolder & "exeptions.txt", {"PO-1001 not created", "PO-1002 not created"})
        File.WriteAllLines(StandIns.ExeFolder & "CustomerExceptions.txt", {"C-100 not created"})
        ' With the detail log absent, choosing it shows the no-data message rather than old
        ' contents.
        File.Delete(StandIns.ExeFolder & "Customer_exceptions_Detail.txt")
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()

        form.ViewExceptionsFilesToolStripMenuItem.PerformClick()

        ' The menu handler does not return the viewer, so it is found through
        ' Application.OpenForms. Single also fails if more than one viewer is open.
        Dim viewer As DorreRia.frmLogViewer = Application.OpenForms.OfType(Of DorreRia.frmLogViewer)().Single()
        Assert.Equal("PO-1001 not created" & vbNewLine & "PO-1002 not created", viewer.TextBox1.Text)
        viewer.ComboBox1.SelectedItem = "Customer Exceptions"
        Assert.Equal("C-100 not created", viewer.TextBox1.Text)
        viewer.ComboBox1.SelectedItem = "Customer Detail Exceptions"
        Assert.Equal("No Data for Customer Detail Exceptions", viewer.TextBox1.Text)
        ' CheckBox1 switches word wrap on and off again.
        viewer.CheckBox1.Checked = True
        Assert.True(viewer.TextBox1.WordWrap)
        viewer.CheckBox1.Checked = False
        Assert.False(viewer.TextBox1.WordWrap)
        viewer.Close()
        form.Close()
    End Sub

    <Fact>
    Public Sub DeleteExceptionsFilesRemovesTheFourLogsAfterOK()
        ' Each of the four logs is written first, so the final assert proves that the command
        ' deleted files that existed.
        Dim logs As String() = {"exeption_Detail.txt", "exeptions.txt", "CustomerExceptions.txt", "Customer_exceptions_Detail.txt"}
        For Each log As String In logs
            File.WriteAllText(StandIns.ExeFolder & log, "failed")
        Next
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()

        ' The OK answer accepts the confirmation box that the delete command shows.
        Using New DialogAnswers(DialogResult.OK)
            form.DeleteExceptionsFilesToolStripMenuItem.PerformClick()
        End Using

        Assert.DoesNotContain(logs, Function(log) File.Exists(StandIns.ExeFolder & log))
        form.Close()
    End Sub

    <Fact>
    Public Sub DeveloperLoginAndStepThruMenus()
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()

        ' LGDevToolStripMenuItem enables txtAccount and fills the three login fields.
        ' StepThruToolStripMenuItem is a checked toggle that each click flips.
        form.LGDevToolStripMenuItem.PerformClick()
        form.StepThruToolStripMenuItem.PerformClick()

        Assert.True(form.txtAccount.Enabled)
        Assert.Equal(New String() {"dev.user@vendor.example", "YOUR_ACCOUNT_ID", "YOUR_PASSWORD"}, {form.txtEmail.Text, form.txtAccount.Text, form.txtPassword.Text})
        Assert.True(form.StepThruToolStripMenuItem.Checked)
        form.StepThruToolStripMenuItem.PerformClick()
        Assert.False(form.StepThruToolStripMenuItem.Checked)
        form.Close()
    End Sub

    <Fact>
    Public Sub DeleteTheseCustomersAsksAndReports()
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()
        form.ListBox1.Items.Add("C-100" & vbTab & "Dealer A")

        Using answers As New DialogAnswers(DialogResult.OK)
            ' Button8 asks before deleting and reports afterwards. The single queued OK answers
            ' the question, and the report box closes with the default OK, giving two messages in
            ' that order.
            form.Button8.PerformClick()

            Assert.Equal(New String() {"Delete These Customers?", "Done Deleting Customers / Leads / Prospects"}, answers.Messages)
        End Using
        form.Close()
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsTitleVersionAndCopyright()
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()

        form.AboutToolStripMenuItem.PerformClick()

        Dim about As DorreRia.AboutBox1 = Application.OpenForms.OfType(Of DorreRia.AboutBox1)().Single()
        Assert.Equal(New String() {"About DorreRia", "DorreRia", "Version 1.0.0.0", "©2008 Northwind Software"},
                     {about.Text, about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCopyright.Text})
        Assert.StartsWith("Links the order desk to NetSuite", about.TextBoxDescription.Text)
        ' OKButton closes the about box, so none is left among the open forms.
        about.OKButton.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of DorreRia.AboutBox1)())
        form.Close()
    End Sub
End Class
