Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Every test class joins this collection, so the tests run one at a time, after the fixture has
''' pointed the NetSuite proxy's URL setting at the stand-in that tests/run.sh started.
''' </summary>
<CollectionDefinition("DorreRia")>
Public Class DorreRiaCollection
    Implements ICollectionFixture(Of StandIns)
End Class

Public Class StandIns
    ''' <summary>The folder of the stand-ins: mail/ holds the SMTP stand-in's messages, ftp/ the FTP root.</summary>
    Public Shared ReadOnly Folder As String = Environment.GetEnvironmentVariable("STANDIN_DIR")
    ''' <summary>The folder of the exe, where the program reads and writes its files.</summary>
    Public Shared ReadOnly ExeFolder As String = IO.Path.GetDirectoryName(GetType(StandIns).Assembly.Location) & IO.Path.DirectorySeparatorChar

    Public Sub New()
        ' The xUnit runner under Mono gives the base directory without its final separator, unlike a
        ' started exe, and the program joins file names to it directly.
        Dim setup As AppDomainSetup = GetType(AppDomain).GetProperty("SetupInformationNoCopy", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(AppDomain.CurrentDomain)
        setup.ApplicationBase = ExeFolder
        Global.DorreRia.My.MySettings.Default("DorreRia_com_netsuite_webservices_NetSuiteService") = Environment.GetEnvironmentVariable("NETSUITE_URL")
    End Sub

    ''' <summary>
    ''' Writes a file for a dialog to pick (text Nothing writes none) in a small folder of its own:
    ''' Mono's file dialog lists the folder it opens in, and pressing Open before a large one such as
    ''' /tmp is listed hangs the dialog. A name may begin with a subfolder.
    ''' </summary>
    Public Shared Function NewFile(name As String, text As String) As String
        Dim file As String = IO.Path.Combine(Folder, "files", name)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
        If text IsNot Nothing Then IO.File.WriteAllText(file, text)
        Return file
    End Function

    ''' <summary>Creates and shows the main form, which runs its Load.</summary>
    Public Shared Function OpenMainForm() As DorreRia.SalesOrderCreate
        Dim form As New DorreRia.SalesOrderCreate
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Opens the main form and logs in with the stand-in's login, the form's defaults.</summary>
    Public Shared Function LoggedInMainForm() As DorreRia.SalesOrderCreate
        Dim form As DorreRia.SalesOrderCreate = OpenMainForm()
        form.Button4.PerformClick()
        Return form
    End Function
End Class

''' <summary>
''' Answers the modal dialogs that a handler opens, in order. A message box is closed with the next
''' answer when that is a DialogResult, else with OK; its text is kept in Messages. A file dialog
''' gets the next answer, a path, typed in and its Open or Save button pressed; with no path left,
''' or a DialogResult next, it is cancelled.
''' </summary>
Public Class DialogAnswers
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Answers As New Queue(Of Object)
    Private WithEvents Clock As New Timer With {.Interval = 100}

    Public Sub New(ParamArray answers() As Object)
        For Each answer As Object In answers
            Me.Answers.Enqueue(answer)
        Next
        Clock.Start()
    End Sub

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        For Each dialog As Form In Application.OpenForms
            Select Case dialog.GetType().Name
                Case "MessageBoxForm"
                    Messages.Add(CStr(dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)))
                    dialog.DialogResult = If(Answers.Count > 0 AndAlso TypeOf Answers.Peek() Is DialogResult, CType(Answers.Dequeue(), DialogResult), DialogResult.OK)
                    Exit For
                Case "DialogForm"
                    If Answers.Count > 0 AndAlso TypeOf Answers.Peek() Is String Then
                        Dim controls As Control() = dialog.Controls.Cast(Of Control)().ToArray()
                        controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = CStr(Answers.Dequeue())
                        controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                    Else
                        If Answers.Count > 0 Then Answers.Dequeue()
                        dialog.DialogResult = DialogResult.Cancel
                    End If
                    Exit For
            End Select
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
    End Sub
End Class
