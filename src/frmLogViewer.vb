''' <summary>
''' Displays one of several exception log text files from the application's base directory in
''' TextBox1. Loading the form and changing ComboBox1's selection both call GetLogFile, which maps
''' the selected caption to a file name and reads that file line by line into the text box.
''' CheckBox1 turns word wrap on and off.
''' </summary>
Public Class frmLogViewer
    ''' <summary>
    ''' File names are appended to this path directly, with no separator added.
    ''' </summary>
    Dim myPath As String = System.AppDomain.CurrentDomain.BaseDirectory
    Private Sub frmLogViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetLogFile()
    End Sub

    Sub GetLogFile()
        Dim LogFileName As String
        Dim FN As Integer = FreeFile()
        Dim DataRow As String
        Dim Selection As String
        Try
            ' When nothing is selected, SelectedItem is Nothing and ToString throws, so the Catch
            ' falls back to the sales order log.
            Selection = ComboBox1.SelectedItem.ToString

        Catch
            Selection = "Sales Order Exceptions"
        End Try
        If Selection = "" Then Selection = "Customer Exceptions"
        Select Case Selection
            Case "Customer Exceptions"
                LogFileName = "CustomerExceptions.txt"
            Case "Customer Detail Exceptions"
                LogFileName = "Customer_exceptions_Detail.txt"
            Case "Sales Order Exceptions"
                LogFileName = "exeptions.txt"
            Case "Sales Order Detail Exceptions"
                LogFileName = "exeption_Detail.txt"
            Case Else
                LogFileName = "exeptions.txt"
        End Select

        TextBox1.Text = ""

        ' Dir returns an empty string for a missing file, so only an existing file is opened.
        If Dir(myPath & LogFileName) > "" Then
            FileOpen(FN, myPath & LogFileName, OpenMode.Input)
            ' The first line is read before the loop so the text does not begin with a blank line; an
            ' empty file has none.
            DataRow = If(EOF(FN), "", LineInput(FN))
            TextBox1.Text = DataRow
            Do While Not EOF(FN)
                DataRow = LineInput(FN)
                ' Each later line is joined with a newline in front, so the text has no trailing
                ' newline.
                TextBox1.Text = TextBox1.Text + vbNewLine + DataRow
            Loop
            FileClose(FN)
        Else
            TextBox1.Text = "No Data for " + Selection
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        GetLogFile()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            TextBox1.WordWrap = True
        Else
            TextBox1.WordWrap = False
        End If
    End Sub


End Class
