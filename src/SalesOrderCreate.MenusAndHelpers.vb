Imports System.Text.RegularExpressions
Imports System.Math
Imports System.IO
Imports DorreRia.com.sollaRix.api
Imports ADODB
Imports System.Management
Imports System.Security.Cryptography
Imports System.Web.Mail
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.Web
Imports System.Xml.XPath

Partial Public Class SalesOrderCreate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the sales-order form's web service client, menu and button handlers, a license and
    ''' registration check, a timer-driven job scheduler and small string-formatting helpers for
    ''' order, file and EDI values. Service calls depend on PrepareServiceForTBA having set the
    ''' shared n_Service's TLS level, cookies, preferences, endpoint and token passport.
    ''' CheckRegistration reads and decodes a key file, compares it with the C: volume serial from
    ''' GetHDSerial, then asks CheckIfValidInstall to match both against a remote register table.
    ''' tmrEvents_Tick sends license expiry mail once a day and otherwise advances a comma-separated
    ''' queue of "time_job" entries that LoadTimerFile loads into txtEvents.
    ''' </summary>
    Private Sub PrepareServiceForTBA()
        '-- Turning on the Transport Layer Security (TLS 1.2) support
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
        ' Timeout is in milliseconds, so 7200000 allows a single call to run for up to two hours.
        n_Service.Timeout = 7200000

        '-- Maintaining the session cookie
        If (n_Service.CookieContainer Is Nothing) Then
            ' The container is created only when absent, so the session cookie it holds carries
            ' over to every later call on n_Service.
            n_Service.CookieContainer = New System.Net.CookieContainer()
        End If

        '-- Setting the preferences
        Dim objPref As com.netsuite.webservices.Preferences = New com.netsuite.webservices.Preferences()
        ' Each value is paired with its Specified flag because the generated proxy only sends a
        ' field whose flag is True. Warnings therefore do not fail a request, and read-only fields
        ' sent in a record are ignored rather than rejected.
        objPref.warningAsErrorSpecified = True
        objPref.warningAsError = False
        objPref.ignoreReadOnlyFields = True
        objPref.ignoreReadOnlyFieldsSpecified = True
        n_Service.preferences = objPref

        '-- Setting the search preference
        Dim searchPreference As com.netsuite.webservices.SearchPreferences = New com.netsuite.webservices.SearchPreferences()
        ' Searches return 40 records per page, and bodyFieldsOnly False makes results include
        ' sublists as well as body fields.
        searchPreference.pageSize = 40
        searchPreference.pageSizeSpecified = True
        searchPreference.bodyFieldsOnly = False
        n_Service.searchPreferences = searchPreference

        '-- Setting up the Application Info - This is needed for bundle identification
        n_Service.applicationInfo = Nothing

        '-- Find the appropriate Datacenter URL, and resetting it to the Webservices

        FindDataCenterURL()

        '-- Passing the token passport object created to the web services.
        n_Service.tokenPassport = BuildTokenPassport(txtAccount.Text.Trim, txtConsumer.Text.Trim, txtConsumerSecret.Text.Trim, _
                                                     txtTokenID.Text.Trim, txtTokenSecret.Text.Trim)

    End Sub

    ''' <summary>
    ''' Each row is split on tabs into the shared myArray before DeleteSalesOrder runs. Selecting
    ''' each index in turn is how the row text is read, so the visible selection moves to the last
    ''' row.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim myIndex As Integer
        If MsgBox("Delete These Orders?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            For myIndex = 0 To ListBox1.Items.Count - 1
                ListBox1.SelectedIndex = myIndex
                myArray = Split(ListBox1.SelectedItem.ToString, vbTab)
                DeleteSalesOrder()
            Next
            MsgBox("Done Deleting Sales Orders")
        End If

    End Sub

    Private Sub ViewExceptionsFilesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewExceptionsFilesToolStripMenuItem.Click
        frmLogViewer.Show()
    End Sub

    Private Sub DeleteExceptionsFilesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteExceptionsFilesToolStripMenuItem.Click
        If MsgBox("Are you sure you wish to delete all exceptions files?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            ' Dir returns an empty string for a missing file, so Kill runs only on files that
            ' exist and does not throw for absent ones.
            If Dir(myPath & "exeption_Detail.txt") > "" Then Kill(myPath & "exeption_Detail.txt")
            If Dir(myPath & "exeptions.txt") > "" Then Kill(myPath & "exeptions.txt")
            If Dir(myPath & "CustomerExceptions.txt") > "" Then Kill(myPath & "CustomerExceptions.txt")
            If Dir(myPath & "Customer_exceptions_Detail.txt") > "" Then
                Kill(myPath & "Customer_exceptions_Detail.txt")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds an upload name from the current time, not from myFile. Spaces, colons and slashes
    ''' become underscores, so a time shown as 1:05:00 PM becomes 1_05_00_PM, and ".zip" is added.
    ''' The same name is stored in TheFileToUploadIs. On an exception the error message is returned
    ''' in place of a name.
    ''' </summary>
    Public Function ZipFile(ByVal myFile As String) As String
        Dim SendFile As String
        SendFile = "FTPUpload" & Replace(Now.ToString, " ", "_")
        Dim ZipThese(0) As String
        Try
            ZipThese(0) = myFile
            SendFile = Replace(SendFile, ":", "_")
            SendFile = Replace(SendFile, "/", "_")
            ZipFile = SendFile & ".zip"
            TheFileToUploadIs = SendFile & ".zip"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ZipFile = ex.Message
        End Try

    End Function

    Private Sub AutomationSchedulerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutomationSchedulerToolStripMenuItem.Click
        grpSetTimes.Visible = True
        LoadTimerFile()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        Dim myIndex As Integer
        If SaveFileDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub
        myFileName = SaveFileDialog1.FileName
        ' Writes every list row to the chosen file on its own line. Any exception during the write
        ' is swallowed, so a failed save shows no message.
        If myFileName <> "SaveFileDialog1" Then
            Try
                Dim fNum As Integer
                fNum = FreeFile() ' Get a usable file number
                FileOpen(fNum, myFileName, OpenMode.Output) ' Open in write mode

                For myIndex = 0 To ListBox1.Items.Count - 1
                    ListBox1.SelectedIndex = myIndex
                    Print(fNum, ListBox1.SelectedItem & vbCrLf)
                Next

                FileClose(fNum) ' close the file
            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub StopTimerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StopTimerToolStripMenuItem.Click
        TextBox1.Text = ">>>NOTICE: TIMER IS OFF!!! <<<<"
        tmrEvents.Enabled = False
    End Sub

    Private Sub StartTimerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartTimerToolStripMenuItem.Click
        TextBox1.Text = "Timer Restart " & Now
        tmrEvents.Enabled = True
    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        txtSalesInternalID.Text = TrackBar1.Value.ToString
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Runs one scheduler tick on demand. The handler never reads its arguments, so passing
        ' Nothing is harmless.
        tmrEvents_Tick(Nothing, Nothing)
    End Sub

    Private Sub DeleteLoginInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteLoginInfoToolStripMenuItem.Click
        DeleteLoginFiles()
    End Sub

    Private Sub TestRegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestRegisterToolStripMenuItem.Click
        frmRegister.Show()
    End Sub

    ''' <summary>
    ''' The key file's first line holds the encoded disk serial and its second the encoded key, and
    ''' both are decoded with unencrypt. A serial that differs from GetHDSerial returns False at
    ''' once. When the file is missing, the register form is shown modally and control jumps back to
    ''' Top, so the check repeats until the file exists.
    ''' </summary>
    Public Function CheckRegistration() As Boolean
        Dim x
        Dim Y
        Dim resultIs As Boolean
Top:
        If Dir(myPath & "ezpky") > "" Then
            '- retrieve code from ezpky file if it exists
            '- next check against existing key and cpu id
            '-- if not match unload form with error that this version is unauthorized
            Dim TempNo As Integer
            TempNo = FreeFile()
            FileOpen(TempNo, myPath & "ezpky", OpenMode.Input)
            Dim str, str1 As String
            str1 = LineInput(TempNo)
            str = LineInput(TempNo)
            x = unencrypt(str)
            Y = unencrypt(str1)
            If Y <> GetHDSerial() Then
                CheckRegistration = False
                MsgBox("Unauthorized Install... Unloading - Call the software vendor for additional licenses to run on multiple machines.")
                Exit Function
            End If
            FileClose(TempNo)
            Try
                ' An exception from the remote check is swallowed and leaves resultIs False, so
                ' the function then returns False.
                resultIs = CheckIfValidInstall(x, Y)
            Catch ex As Exception

            End Try
        Else
            Dim myForm As New frmRegister
            myForm.ShowDialog()
            GoTo Top
        End If


        If resultIs Then
            CheckRegistration = True
        Else
            CheckRegistration = False
        End If
    End Function
    ''' <summary>
    ''' Looks up the register row whose visit_referer equals the key and compares its visit_addr
    ''' with the given serial. No matching row leaves the default True. Any exception, including a
    ''' connection timeout after five seconds, also returns True.
    ''' </summary>
    Public Function CheckIfValidInstall(ByVal myKeyToTestHere As String, ByVal myCPU As String) As Boolean
        Dim myCode As String
        CheckIfValidInstall = True
        myCode = myKeyToTestHere

        Dim mycnn As New ADODB.Connection
        Dim rs As New ADODB.Recordset
        Try
            mycnn.ConnectionTimeout = 5
            mycnn.Open("PROVIDER=MSDASQL;DRIVER={MySQL ODBC 3.51 Driver};Server=203.0.113.10;DATABASE=licensedb;UID=root;PWD=<db-password>;")
            Dim sQuery As String
            sQuery = "Select * From register Where visit_referer = ?"
            Dim cmd As New ADODB.Command
            cmd.ActiveConnection = mycnn
            cmd.CommandText = sQuery
            ' The key is passed as a parameter. The size is at least 1, so an empty key still
            ' gives a valid parameter length.
            cmd.Parameters.Append(cmd.CreateParameter("visit_referer", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(myCode)), myCode))
            rs = cmd.Execute()
            If rs.EOF = False Then
                If rs.Fields("visit_addr").Value = myCPU Then
                    CheckIfValidInstall = True
                Else
                    CheckIfValidInstall = False
                End If
                mycnn.Close()
            End If
        Catch ex As Exception
            CheckIfValidInstall = True
        End Try

    End Function
    ''' <summary>
    ''' Each character's code is lowered by one, so "B2" becomes "A1". The decoded text is also
    ''' written into txtPassword as a side effect.
    ''' </summary>
    Public Function unencrypt(ByVal unparsed As String) As String
        Dim y As Integer
        Dim str2, unencrypted As String

        Dim str1 As String = ""
        For y = 1 To Len(unparsed)
            'Subtract 1 from each ascii value
            str2 = Chr(Asc(Mid(unparsed, y, 1)) - 1)
            'add to unencrypted drings
            str1 = str1 & str2
        Next
        txtPassword.Text = str1
        unencrypted = str1
        unencrypt = unencrypted
    End Function
    Public Function GetHDSerial() As String
        'Get Serial Number of harddrive
        Dim dsk As ManagementObject = _
                 New ManagementObject("Win32_LogicalDisk.DeviceID=""C:""")
        ' Reads the volume serial of logical disk C: through WMI. This is the value that
        ' CheckRegistration compares with the decoded first line of the key file.
        Dim volumeSerial As String = dsk.Properties("VolumeSerialNumber").Value.ToString()
        Return volumeSerial
    End Function


    Private Sub FtpFormToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FtpFormToolStripMenuItem.Click
        frmFTP.Show()
    End Sub


    Private Sub RunAutoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RunAutoToolStripMenuItem.Click

    End Sub

    Public Function GetFileName(ByVal EDI_Type As String, ByVal PO_Num As String, ByVal Time_Seconds As String) As String
        ' Joins the three parts with underscores, so "850", "PO1" and "30" give "850_PO1_30.edi".
        GetFileName = EDI_Type & "_" & PO_Num & "_" & Time_Seconds & ".edi"
    End Function

    Public Function MakeNine(ByVal str As String) As String
        ' Pads to nine characters with leading zeros, so "123" gives "000000123". An empty string,
        ' or one longer than nine, falls to Case Else and yields nine zeros, which drops the
        ' original value.
        Select Case str.Length
            Case 1
                MakeNine = "00000000" & str
            Case 2
                MakeNine = "0000000" & str
            Case 3
                MakeNine = "000000" & str
            Case 4
                MakeNine = "00000" & str
            Case 5
                MakeNine = "0000" & str
            Case 6
                MakeNine = "000" & str
            Case 7
                MakeNine = "00" & str
            Case 8
                MakeNine = "0" & str
            Case 9
                MakeNine = str
            Case Else
                MakeNine = "000000000"
        End Select
    End Function


    Public Function ConvertDate(ByVal strYear As Integer) As String
        ' Values up to 9 get a leading zero, so 7 gives "07". Larger values are returned as their
        ' plain digits.
        Select Case strYear
            Case Is <= 9
                ConvertDate = "0" & strYear
            Case Is >= 10
                ConvertDate = strYear
        End Select
    End Function


    Function RemoveBlankItems(ByVal tList As com.netsuite.webservices.SalesOrderItemList) As com.netsuite.webservices.SalesOrderItemList
        ' aCount ends as the highest index the compacted array needs, so a list of A, Nothing, B
        ' gives 1 and a two-slot array. When it stays -1 no item is present: the failure reason
        ' and NoErrorsOnExit are set and Nothing is returned, so callers must check for Nothing.
        Dim aCount As Integer = -1
        For bCount = 0 To tList.item.Length - 1
            If Not tList.item(bCount) Is Nothing Then
                aCount = aCount + 1
            End If
        Next

        If aCount = -1 Then
            reasonFailed = "All items in the order are inactive."
            NoErrorsOnExit = False
            Return Nothing
        End If

        Dim myVar(aCount) As com.netsuite.webservices.SalesOrderItem
        Dim myCounter1 As Integer = 0
        For bCount = 0 To tList.item.Length - 1
            If Not tList.item(bCount) Is Nothing Then
                myVar(myCounter1) = tList.item(bCount)
                myCounter1 = myCounter1 + 1
            End If
        Next
        ' The passed list is changed in place and also returned.
        tList.item = myVar
        Return tList
    End Function

    Function GetInterchangeControlNumber() As String
        Dim sIntChangeControlNo As String = "0000"
        Dim n As Integer
        Dim S As String
        Try
            n = FreeFile()
            ' The counter is kept as record 1 of a random-access file. Opening in Random mode
            ' creates the file when it is missing. An empty record, or a read that fails, leaves
            ' the counter to start from 0001.
            FileOpen(n, myPath & "IntCtrlNum.txt", OpenMode.Random)
            FileGet(n, S, 1)
            If S Is Nothing Then
                sIntChangeControlNo = ""
            Else
                sIntChangeControlNo = S
            End If
            FileClose(n)
        Catch ex As Exception
        End Try

        Dim asNum As Integer
        Dim formatInterchangeControlNumber As String

        asNum = Val(sIntChangeControlNo) + 1
        ' The next number is padded to four digits and keeps only its last four, so "0041" becomes
        ' "0042" and 9999 wraps to "0000".
        formatInterchangeControlNumber = Strings.Right("0000" & Trim(Str(asNum)), 4)

        Try
            Dim t2 As Integer
            t2 = FreeFile()
            FileOpen(t2, myPath & "IntCtrlNum.txt", OpenMode.Random)
            ' The new value is saved before it is returned, so each call uses up one number even
            ' if the caller never sends it. Write failures are swallowed.
            FilePut(t2, formatInterchangeControlNumber, 1)
            FileClose(t2)
        Catch ex As Exception
        End Try

        Return formatInterchangeControlNumber
    End Function

    Public Function FixDate(ByVal strDate As String) As String
        ' Only a one-character value is padded, so "5" gives "05" and "12" is unchanged.
        If strDate.Length = 1 Then
            FixDate = "0" & strDate
        Else
            FixDate = strDate
        End If
    End Function

    Public Function FixNothing(ByVal obj As String) As String
        ' Nothing becomes "" for text and "0" for numeric text, so later concatenation and Val
        ' calls always get a string.
        If obj Is Nothing Then Return "" Else Return obj
    End Function

    Public Function FixNothingNumeric(ByVal obj As String) As String
        If obj Is Nothing Then Return "0" Else Return obj
    End Function
    Public Function AddLeadingZeros(ByVal i As Integer) As String
        ' Pads by digit count to nine characters, so 42 gives "000000042". A ten-digit value
        ' matches no case, and the function returns Nothing.
        Select Case i.ToString.Length
            Case 1
                AddLeadingZeros = "00000000" & i
            Case 2
                AddLeadingZeros = "0000000" & i
            Case 3
                AddLeadingZeros = "000000" & i
            Case 4
                AddLeadingZeros = "00000" & i
            Case 5
                AddLeadingZeros = "0000" & i
            Case 6
                AddLeadingZeros = "000" & i
            Case 7
                AddLeadingZeros = "00" & i
            Case 8
                AddLeadingZeros = "0" & i
            Case 9
                AddLeadingZeros = i
        End Select
    End Function

    Public Function AddLeadingZeros(ByVal i As String, ByVal nFinalLength As Integer) As String
        AddLeadingZeros = i
        ' Prepends zeros until the length reaches nFinalLength, so ("7", 3) gives "007". A longer
        ' input is returned unchanged.
        While AddLeadingZeros.Length < nFinalLength
            AddLeadingZeros = "0" & AddLeadingZeros
        End While
    End Function

    Private Sub tmrEvents_Tick(sender As Object, e As EventArgs) Handles tmrEvents.Tick
        lblCurrentTime2.Text = Now.ToLongTimeString

        ' The daily license check runs only on a tick whose long-time text equals exactly 12:01:00
        ' AM. dtNow counts days since sExpirationDate: a value of 335 sends the reminder, and any
        ' value over 365 sends the expired notice and then ends the program.
        If lblCurrentTime2.Text = "12:01:00 AM" Then
            Dim dtNow As Integer = DateDiff(DateInterval.Day, CDate(sExpirationDate), Now)
            If dtNow = 335 Then
                lstAttachment.Items.Clear()
                Mailmsg.Attachments.Clear()
                txtSubject.Text = "Client Co - Main Site - Annual License Expiration Soon"
                Dim tmpMsg As String = "This integration's Annual License is close to the expiration date of " & sExpirationDate & ". Please review."
                ' The timer is stopped while mail is sent so no tick runs during the sends. Each
                ' recipient gets at most two attempts, and a second failure is ignored.
                tmrEvents.Enabled = False
                txtTo.Text = "support@vendor.example"
                Try : email_me(tmpMsg) : Catch : Try : email_me(tmpMsg) : Catch : End Try : End Try
                txtTo.Text = "billing@vendor.example"
                Try : email_me(tmpMsg) : Catch : Try : email_me(tmpMsg) : Catch : End Try : End Try
                tmrEvents.Enabled = True

            End If
            If dtNow > 365 Then
                lstAttachment.Items.Clear()
                Mailmsg.Attachments.Clear()
                txtSubject.Text = "Client Co - Main Site - Annual License Expired"
                Dim tmpMsg As String = "This integration's Annual License has expired. Expiration Date: " & sExpirationDate & ". Please review."
                tmrEvents.Enabled = False
                txtTo.Text = "support@vendor.example"
                Try : email_me(tmpMsg) : Catch : Try : email_me(tmpMsg) : Catch : End Try : End Try
                txtTo.Text = "billing@vendor.example"
                Try : email_me(tmpMsg) : Catch : Try : email_me(tmpMsg) : Catch : End Try : End Try
                tmrEvents.Enabled = True
                End
            End If
            FindDataCenterURL()
        Else

            Dim bDontRunAgain As Boolean = False
            Try
                Dim d1 As Date = CDate(txtNextFireTime.Text)
                Dim d2 As Date = CDate(lblCurrentTime2.Text)

                ' Only an exact match of the next fire time records the job as completed. A fire
                ' time already in the past still advances the queue but records nothing.
                If txtNextFireTime.Text = lblCurrentTime2.Text Then
                    bDontRunAgain = False
                Else
                    bDontRunAgain = True
                End If

                If txtNextFireTime.Text = lblCurrentTime2.Text Or d1 < d2 Then
                    If bDontRunAgain = False Then
                        lstCompletedJobs.Items.Add(txtJobToFire.Text)
                        If UserHasLoggedIn = True Then
                            Dim tjob As String = txtJobToFire.Text

                        End If
                    End If
                    Try
                        ' txtEvents holds entries such as "1:00:00 AM_Orders,2:00:00 AM_Invoices".
                        ' The first entry is removed with its trailing comma, and the new first
                        ' entry supplies the next fire time and job, here 2:00:00 AM and Invoices.
                        ' When the queue empties, the missing name throws and the inner Catch
                        ' leaves the fire time unchanged.
                        Dim eventList() As String = Split(txtEvents.Text, ",")
                        Dim eventDateTime() As String = Split(eventList(0), "_")
                        Dim eventName As String = eventDateTime(1)
                        Dim eventTime As String = eventDateTime(0)
                        txtJobToFire.Text = eventName
                        If UBound(eventList) = 0 Then
                            txtEvents.Text = Replace(txtEvents.Text, eventList(0), "")
                        Else
                            txtEvents.Text = Replace(txtEvents.Text, eventList(0) & ",", "")
                        End If

                        eventList = Split(txtEvents.Text, ",")

                        Dim eventDateTime1() As String = Split(eventList(0), "_")
                        eventName = eventDateTime1(1)
                        eventTime = eventDateTime1(0)

                        txtNextFireTime.Text = eventTime
                        txtJobToFire.Text = eventName
                    Catch
                    End Try

                End If
            Catch ex As Exception
                ' A fire time that cannot be read as a time lands here, and the timer is turned
                ' back on.
                tmrEvents.Enabled = True
            End Try

        End If

    End Sub

    Private Sub LoadTimerFile()
        lstCompletedJobs.Items.Clear()
        If Dir(myPath & "TimedEvents.txt") > "" Then
            Dim TempNo As Integer
            TempNo = FreeFile()
            Dim rLine As String = ""
            txtEvents.Text = ""
            ' Lines are joined with no separator, so each line must end with a comma to keep the
            ' entries apart. If the file is missing, the existing txtEvents text is used.
            FileOpen(TempNo, myPath & "TimedEvents.txt", OpenMode.Input)
            While Not EOF(TempNo)
                rLine = LineInput(TempNo)
                txtEvents.Text = txtEvents.Text & rLine
            End While
            FileClose(TempNo)
        End If
        ' The first entry is shown as next but is not removed. It stays at the head of txtEvents
        ' until the scheduler pops it when that time arrives. The UBound test keeps an entry with
        ' no job name from throwing.
        Dim eventList() As String = Split(txtEvents.Text, ",")
        Dim eventDateTime() As String = Split(eventList(0), "_")
        txtNextFireTime.Text = eventDateTime(0)
        If UBound(eventDateTime) > 0 Then txtJobToFire.Text = eventDateTime(1)

    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        grpSetTimes.Visible = False
    End Sub


    Public Sub ClearGlobalVariables()
        eCustomer = Nothing
        eSalesOrder = Nothing
        ' Each element is cleared but the array keeps its size.
        For jj As Integer = 0 To UBound(eItemList)
            eItemList(jj) = Nothing
        Next
    End Sub

    Public Function FixForFilename(ByVal sStr As String)
        ' Replaces each ?, \, space, /, : and # with an underscore, so "PO #12/A" becomes
        ' "PO__12_A".
        sStr = sStr.Replace("?", "_").Replace("\", "_").Replace(" ", "_")
        sStr = sStr.Replace("/", "_").Replace(":", "_").Replace("#", "_")
        Return sStr
    End Function

    '-- helper function used to change decimals to floats and add two 00 when they are
    '-- not decimals.
    Private Function FixMonetaryAmount(ByVal sTotal As String) As String
        ' The point is removed and zeros are added until two decimal places are covered. "12"
        ' gives "1200" and "12.5" gives "1250". Three or more decimals are kept as is, so "12.345"
        ' gives "12345".
        Dim nLenAfterPt As Integer = 0
        Dim ix As Integer = InStr(sTotal, ".")
        If ix > 0 Then nLenAfterPt = sTotal.Length - ix
        sTotal = Replace(sTotal, ".", "")
        If nLenAfterPt = 0 Then
            sTotal = sTotal & "00"
        ElseIf nLenAfterPt = 1 Then
            sTotal = sTotal & "0"
        End If
        Return sTotal
    End Function

End Class
