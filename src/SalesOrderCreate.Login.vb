' Signs in to NetSuite's SOAP web service with token-based authentication, loads EDI files into
' the list box, and looks up country enum values from a CSV table. On load, the form checks the
' license age, refills saved login fields and enables the login button. Button4_Click runs
' InitNetSuite_TBA, which sets service preferences, points n_Service at the account's data-center
' URL through FindDataCenterURL, attaches a signed token passport and checks it with
' getServerTime. The shared fields myArray, myCountryArray and n_Service carry data between
' handlers. Legacy file numbers 1 and 2 are reused by several methods, so their file reads and
' writes must not overlap.
Imports netsuite = DorreRia.com.netsuite.webservices
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text

Partial Public Class SalesOrderCreate
    Inherits System.Windows.Forms.Form

    ' ========== TOKEN-BASED AUTHENTICATION (TBA) ==========
    ' Builds a SOAP tokenPassport header for all 2025.2 API calls.
    Private Function BuildTokenPassport(account As String, consumerKey As String, consumerSecret As String, tokenId As String, tokenSecret As String) As com.netsuite.webservices.TokenPassport
        ' The nonce and timestamp are fixed once per passport, so every request sent with this
        ' passport carries the same pair.
        Dim nonce As String = GenerateNonce(20)
        Dim timestamp As Long = DateTimeOffset.UtcNow.ToUnixTimeSeconds()

        ' The fields are joined with "&" in exactly this order; the server rebuilds the same
        ' string and compares signatures, so reordering or trimming any part makes authentication
        ' fail.
        Dim baseString As String = account & "&" & consumerKey & "&" & tokenId & "&" & nonce & "&" & timestamp.ToString()
        ' The HMAC key joins both secrets with "&", consumer secret first.
        Dim key As String = consumerSecret & "&" & tokenSecret
        Dim signature As String = ComputeHmacSha256Base64(baseString, key)

        Dim passport As New com.netsuite.webservices.TokenPassport() With {
            .account = account,
            .consumerKey = consumerKey,
            .token = tokenId,
            .nonce = nonce,
            .timestamp = timestamp
        }
        ' The algorithm name must match the HMAC actually computed in ComputeHmacSha256Base64.
        Dim tokenSig As New com.netsuite.webservices.TokenPassportSignature()
        tokenSig.algorithm = "HMAC-SHA256"
        tokenSig.Value = signature
        passport.signature = tokenSig

        Return passport
    End Function

    ''' <summary>
    ''' Both strings are UTF-8 encoded before hashing, and the 32-byte HMAC-SHA256 digest is
    ''' returned as Base64, a 44-character string ending in "=".
    ''' </summary>
    Private Function ComputeHmacSha256Base64(message As String, key As String) As String
        Dim keyBytes As Byte() = Encoding.UTF8.GetBytes(key)
        Dim messageBytes As Byte() = Encoding.UTF8.GetBytes(message)
        Using hmac As New HMACSHA256(keyBytes)
            Return Convert.ToBase64String(hmac.ComputeHash(messageBytes))
        End Using
    End Function

    ''' <summary>
    ''' Each random byte is mapped into the 62-character alphabet by Mod, for example byte 200 gives
    ''' 200 Mod 62 = 14, which is "o"; a length of 0 gives an empty string.
    ''' </summary>
    Private Function GenerateNonce(length As Integer) As String
        Const chars As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789"
        Dim randomBytes(length - 1) As Byte
        Using rng As RandomNumberGenerator = RandomNumberGenerator.Create()
            rng.GetBytes(randomBytes)
        End Using
        Dim result As New StringBuilder(length)
        For i As Integer = 0 To length - 1
            result.Append(chars(randomBytes(i) Mod chars.Length))
        Next
        Return result.ToString()
    End Function

    ''' <summary>
    ''' Runs once as the form loads: the license check can end the program, then the saved email and
    ''' password are restored before the user can log in.
    ''' </summary>
    Private Sub SalesOrderCreate_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor
        Status = Nothing

        Dim DiffDate1 As Integer

        ' DiffDate1 counts days from sExpirationDate to now, so it is positive only after that
        ' date; CDate throws if the stored value is not a date.
        DiffDate1 = DateDiff(DateInterval.Day, CDate(sExpirationDate), Now)

        ' Both thresholds are checked in turn: 340 days shows only the warning, while 400 days
        ' shows the warning, then the expiry message, and ends the program.
        If DiffDate1 > 335 Then
            MsgBox("This license will expire soon.  Contact ZenriNo to renew your DorreRia license." & Chr(13) & Chr(10) & "support@vendor.example   555.010.0199")
        End If
        If DiffDate1 > 365 Then
            MsgBox("This license has expired.  Contact ZenriNo to renew your DorreRia license." & Chr(13) & Chr(10) & "support@vendor.example   555.010.0199")
            Me.Cursor = Cursors.Default
            End
        End If

        GetLastPassword()


        Dim myssl As New Ssl

        myssl.EnableTrustedHosts()

        Me.Cursor = Cursors.Default

        Button4.Enabled = True
        ' The event timer stays off until something else enables it.
        tmrEvents.Enabled = False

    End Sub


    ''' <summary>
    ''' Each CSV line gets "," plus its 1-based line number appended, and lines are joined with
    ''' tabs, then split into myCountryArray. CStr gives "1" for the first line, while Str gives "
    ''' 2" with a leading space for later ones. An empty file makes LineInput throw at the first
    ''' read.
    ''' </summary>
    Public Sub LoadCountryCodes()

        Dim strData As String
        Dim myData As String
        Dim myCountFile As Integer = 1

        ' File number 1 is also used by SaveThisPassword and GetLastPassword, so those must not
        ' hold it open at the same time.
        FileOpen(1, myPath & "NetsuiteCodes4.csv", OpenMode.Input)

        myData = ""

        strData = LineInput(1)

        myData = strData & "," & CStr(myCountFile)

        myCountFile = myCountFile + 1

        Do Until EOF(1)

            strData = LineInput(1)

            myData = myData & vbTab & strData & "," & Str(myCountFile)

            myCountFile = myCountFile + 1

        Loop

        ' Close the file.
        FileClose(1)

        myCountryArray = Split(myData, vbTab)

    End Sub


    ''' <summary>
    ''' Only the extension decides the file kind, and the check is case-sensitive: "txt" and "x12"
    ''' count as EDI, "csv" as a shop cart, while "TXT" is rejected.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click


        OpenFileDialog1.ShowDialog()

        myFileName = OpenFileDialog1.FileName

        ' The dialog's default FileName is treated as meaning no file was chosen.
        If myFileName = "OpenFileDialog1" Then
            Exit Sub
        End If

        ListBox1.Items.Clear()

        Refresh()
        Application.DoEvents()

        Try

            ' The name is split at the last "."; with no dot, InStrRev returns 0 and Left(…, -1)
            ' throws, so the catch keeps the whole name.
            myFileName2 = Microsoft.VisualBasic.Left(myFileName, InStrRev(myFileName, ".") - 1)
            myFileExtension = Mid(myFileName, InStrRev(myFileName, ".") + 1)

        Catch

            myFileName2 = myFileName

        End Try

        If myFileExtension = "txt" Or myFileExtension = "x12" Then
            myFileType = "EDI"
        ElseIf myFileExtension = "csv" Then
            myFileType = "shopcart"
        Else
            MsgBox("This file is not recognized")
            Exit Sub
        End If

        Select Case myFileType
            Case "EDI"

                Try
                    Using myReader As New System.IO.StreamReader(myFileName)
                        ' Only the first line is read and split on "~", so an EDI file is expected
                        ' to hold all its segments on one line; empty segments, such as one after
                        ' a trailing "~", are skipped.
                        Dim strings() As String = Split(myReader.ReadLine.Trim(), "~")

                        Dim ct As Integer
                        For ct = 0 To UBound(strings, 1)

                            If strings(ct).Length > 0 Then
                                ListBox1.Items.Add(strings(ct))
                            End If

                        Next ct

                        ' If no segment was added, setting index 0 throws, and the catch below
                        ' shows the message.
                        ListBox1.SelectedIndex = 0
                    End Using
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Read Error")
                End Try

            ' Shop cart files are only classified here; nothing is loaded for them in this
            ' handler.
            Case Else

        End Select


        TextBox1.Text = ""

    End Sub

    ''' <summary>
    ''' Names longer than two characters are matched from character 4 of each record, and shorter
    ''' inputs against its first two characters, both case-insensitively; the first hit wins. The
    ''' enum name is taken from the second-to-last comma field, because LoadCountryCodes appended
    ''' the line number as the last one. For example, "CA,Canada,Country._canada,3" splits into four
    ''' fields, index 2 gives "Country._canada", which is stripped to "_canada". No match returns
    ''' _unitedStates; a field that is not an enum name makes Enum.Parse throw.
    ''' </summary>
    Public Function GetCountryCode(myCountry As String) As com.netsuite.webservices.Country

        Dim myIndex As Integer
        Dim myString As String
        Dim recordArray() As String
        Dim myReturnCode As com.netsuite.webservices.Country

        myReturnCode = com.netsuite.webservices.Country._unitedStates

        myString = ""

        If Len(myCountry) > 2 Then

            For myIndex = 0 To UBound(myCountryArray)
                If UCase(Mid(myCountryArray(myIndex), 4, Len(myCountry))) = UCase(myCountry) Then
                    myString = myCountryArray(myIndex)
                    Exit For
                End If
            Next

        Else

            For myIndex = 0 To UBound(myCountryArray)
                If Microsoft.VisualBasic.Left(UCase(myCountryArray(myIndex)), 2) = UCase(myCountry) Then
                    myString = myCountryArray(myIndex)
                    Exit For
                End If
            Next

        End If

        If myString <> "" Then
            recordArray = Split(myString, ",")
            myReturnCode = CType([Enum].Parse(GetType(com.netsuite.webservices.Country), recordArray(UBound(recordArray) - 1).Replace("(", "").Replace(")", "").Replace("Country.", "")), com.netsuite.webservices.Country)
        Else
            myReturnCode = com.netsuite.webservices.Country._unitedStates
        End If

        Return myReturnCode

    End Function

    Private Sub InitNetSuite_TBA()
        ' TBA login
        Me.Cursor = Cursors.WaitCursor
        ' 7,200,000 ms is two hours, so long searches are not cut off.
        n_Service.Timeout = 7200000
        n_Service.CookieContainer = New System.Net.CookieContainer()
        ' TLS 1.2 is set process-wide before the first request.
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
        Dim myPreferences As netsuite.Preferences = New netsuite.Preferences
        myPreferences.warningAsErrorSpecified = True
        myPreferences.warningAsError = False
        myPreferences.ignoreReadOnlyFields = True
        myPreferences.ignoreReadOnlyFieldsSpecified = True
        n_Service.preferences = myPreferences

        Dim searchPreferences As netsuite.SearchPreferences = New netsuite.SearchPreferences()
        searchPreferences.pageSize = 40
        searchPreferences.pageSizeSpecified = True
        searchPreferences.bodyFieldsOnly = False
        n_Service.searchPreferences = searchPreferences

        ' The data-center URL must be set before getServerTime. If the lookup fails, the endpoint
        ' stays unchanged and only the log file records it.
        FindDataCenterURL()
        ' Attach TBA passport to every SOAP request
        n_Service.tokenPassport = BuildTokenPassport(
            txtAccount.Text.Trim(),
            txtConsumer.Text.Trim(),
            txtConsumerSecret.Text.Trim(),
            txtTokenID.Text.Trim(),
            txtTokenSecret.Text.Trim())
        ' Verify credentials against NetSuite
        n_Service.getServerTime()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' An exception from InitNetSuite_TBA leaves this handler before the password is saved or the
    ''' menus are enabled, so UserHasLoggedIn stays as it was.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        InitNetSuite_TBA()
        If chkSavePwd.Checked Then SaveThisPassword()

        GroupBox1.Visible = False

        MyAccount = txtAccount.Text

        FileToolStripMenuItem.Enabled = True
        CreateSpicersPOFileToolStripMenuItem.Enabled = True

        UserHasLoggedIn = True

        Me.Cursor = Cursors.Default


    End Sub

    ''' <summary>
    ''' Results are read through late binding on an Object. Each failure path appends a timestamped
    ''' line to DataCenterURL_ErrorLog.txt and returns "". On success the SOAP endpoint becomes the
    ''' account's web-services domain plus the 2025_2 port path, and that domain is returned.
    ''' </summary>
    Public Function FindDataCenterURL() As String
        Dim ws As Object
        Try
            ws = n_Service.getDataCenterUrls(txtAccount.Text)
        Catch errorVariable As Exception
            IO.File.AppendAllText(myPath & "DataCenterURL_ErrorLog.txt", Now & vbTab & "Cannot retrieve Data Center Information from NetSuite: " & errorVariable.Message & vbNewLine)
            Return ""

        End Try
        If ws Is Nothing Then

            IO.File.AppendAllText(myPath & "DataCenterURL_ErrorLog.txt", Now & vbTab & "Cannot retrieve Data Center Information from NetSuite: Cannot connect to NetSuite." & vbNewLine)
            Return ""

        ElseIf ws.status Is Nothing Then
            IO.File.AppendAllText(myPath & "DataCenterURL_ErrorLog.txt", Now & vbTab & "Cannot retrieve Data Center Information from NetSuite: Cannot connect to NetSuite." & vbNewLine)
            Return ""

        ElseIf ws.status.issuccess = False Then
            IO.File.AppendAllText(myPath & "DataCenterURL_ErrorLog.txt", Now & vbTab & "Cannot retrieve Data Center Information from NetSuite: " & ws.status.statusdetail(0).Message & vbNewLine)
            Return ""
        Else
            ' set the URL endpoint to access NetSuite
            n_Service.Url = ws.dataCenterUrls.webservicesDomain & "/services/NetSuitePort_2025_2"
            ' return the web services domain
            Return ws.dataCenterUrls.webservicesDomain
        End If

    End Function

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
        End
    End Sub

    ''' <summary>
    ''' Toggles stepThru and keeps the menu check mark in step with it.
    ''' </summary>
    Private Sub StepThruToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StepThruToolStripMenuItem.Click
        If Not StepThruToolStripMenuItem.Checked Then
            stepThru = True
            StepThruToolStripMenuItem.Checked = True
        Else
            stepThru = False
            StepThruToolStripMenuItem.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' txtSalesInternalID holds the tab-column number to copy, and Val gives 0 for non-numeric
    ''' text. With "A&lt;tab&gt;B&lt;tab&gt;C" and 2 it copies "C"; with 5 the index fails, so the
    ''' catch copies "A" and leaves TextBox1 unchanged.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick
        Dim myColumnIndex As Integer

        myColumnIndex = Val(txtSalesInternalID.Text)

        Try

            ' myArray is shared and is later read by DeleteSalesOrder, so this also selects which
            ' record that method targets.
            myArray = Split(ListBox1.SelectedItem, vbTab)

            Clipboard.SetText(myArray(myColumnIndex))
            TextBox1.Text = myArray(myColumnIndex)

        Catch
            Clipboard.SetText(myArray(0))

        End Try

    End Sub

    Private Sub GetRecTSTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetRecTSTToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Each character code is XORed with the mask character at the same position, and the mask
    ''' repeats cyclically, so a mask of length 3 uses positions 0, 1, 2, 0, and so on; applying it
    ''' twice with the same mask gives back the input. An empty mask fails at the Mod.
    ''' </summary>
    Public Function XorString(targetString As String, maskValue As String) As String
        Dim maskIndex As Integer = 0
        Dim returnString As String = ""

        For Each targetChar As Char In targetString.ToCharArray
            returnString += Chr(Asc(targetChar) Xor Asc(maskValue.Substring(maskIndex, 1)))
            maskIndex = (maskIndex + 1) Mod maskValue.Length
        Next

        Return returnString

    End Function


    ''' <summary>
    ''' Overwrites both login files. The password is protected with DPAPI for the current Windows
    ''' user and stored as Base64; the email is stored with each character code raised by one, so
    ''' "ab" becomes "bc". GetLastPassword reverses both.
    ''' </summary>
    Private Sub SaveThisPassword()

        Dim valString As String
        Dim myEmail As String
        Dim I As Integer
        Dim myData As String
        Dim sString As String

        sString = ""

        FileOpen(1, myPath & "ezpwd", OpenMode.Output)

        MyPassword = txtPassword.Text

        valString = Convert.ToBase64String(ProtectedData.Protect(Encoding.UTF8.GetBytes(MyPassword), Nothing, DataProtectionScope.CurrentUser))

        ' Write the values to the file.
        Print(1, valString)

        ' Close the file.
        FileClose(1)

        FileOpen(2, myPath & "ezlgid", OpenMode.Output)

        myEmail = txtEmail.Text

        For I = 1 To Len(myEmail)
            myData = Chr(Asc(Mid(myEmail, I, 1)) + 1)
            sString = sString & myData
        Next

        Print(2, sString)

        FileClose(2)

    End Sub

    ''' <summary>
    ''' Dir returns an empty string when a file is absent, so each file is deleted only if it
    ''' exists.
    ''' </summary>
    Private Sub DeleteLoginFiles()

        If Dir(myPath & "ezlgid", FileAttribute.Normal) > "" Then
            Kill(myPath & "ezlgid")
        End If

        If Dir(myPath & "ezpwd", FileAttribute.Normal) > "" Then
            Kill(myPath & "ezpwd")
        End If

    End Sub

    ''' <summary>
    ''' Input reads the Base64 text back, which holds no commas, so the whole value is read. If it
    ''' is not valid Base64 or cannot be unprotected for this user, each character code is lowered
    ''' by one instead. The email is always decoded by lowering each code by one, undoing
    ''' SaveThisPassword.
    ''' </summary>
    Private Sub GetLastPassword()

        Dim valString As String = ""
        Dim sString As String
        Dim I As Integer
        Dim myData As String
        Dim idString As String

        sString = ""

        If Dir(myPath & "ezpwd", FileAttribute.Normal) > "" Then
            FileOpen(1, myPath & "ezpwd", OpenMode.Input)
            Input(1, valString)
            FileClose(1)

            Try
                sString = Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(valString), Nothing, DataProtectionScope.CurrentUser))
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is CryptographicException
                sString = ""
                For I = 1 To Len(valString)
                    myData = Chr(Asc(Mid(valString, I, 1)) - 1)
                    sString = sString & myData
                Next
            End Try

            txtPassword.Text = sString

        End If

        sString = ""

        If Dir(myPath & "ezlgid", FileAttribute.Normal) > "" Then

            FileOpen(2, myPath & "ezlgid", OpenMode.Input)

            idString = LineInput(2)

            For I = 1 To Len(idString)
                myData = Chr(Asc(Mid(idString, I, 1)) - 1)
                sString = sString & myData
            Next

            txtEmail.Text = sString

            ' Close the file.
            FileClose(2)
        End If

    End Sub




    Private Sub CreateTestRecordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateTestRecordToolStripMenuItem.Click


    End Sub

    ''' <summary>
    ''' Enables the account box and fills the login fields with fixed values.
    ''' </summary>
    Private Sub LGDevToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LGDevToolStripMenuItem.Click

        txtAccount.Enabled = True
        txtEmail.Text = "dev.user@vendor.example"
        txtAccount.Text = "YOUR_ACCOUNT_ID"
        txtPassword.Text = "YOUR_PASSWORD"

    End Sub

    ''' <summary>
    ''' Selecting each row in turn updates myArray to that row's columns, and the confirmation
    ''' message is shown after the loop.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        Dim myIndex As Integer

        If MsgBox("Delete These Customers?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then

            For myIndex = 0 To ListBox1.Items.Count - 1

                ListBox1.SelectedIndex = myIndex
                myArray = Split(ListBox1.SelectedItem.ToString, vbTab)

            Next

            MsgBox("Done Deleting Customers / Leads / Prospects")

        Else
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' The target is the first tab column of the last row split into myArray, matched exactly
    ''' against the transaction's PO text. Anything other than exactly one hit sets reasonFailed and
    ''' returns. Otherwise the record is deleted as a sales order, and reasonCode is set to
    ''' "Success" or to the first status message.
    ''' </summary>
    Public Sub DeleteSalesOrder()

        Dim descrField As netsuite.SearchStringField
        Dim mySearch As netsuite.TransactionSearch
        Dim searchRec As netsuite.TransactionSearchBasic
        Dim myLookup As Object
        Dim myResponse As Object
        Dim mySearchId As String

        ' Preferences are set only while Status is Nothing, which the form's Load sets. The search
        ' preferences object is attached first and filled in afterwards; as a reference it still
        ' takes effect.
        If Status Is Nothing Then
            'Make the initial connection to NetSuite
            n_Service.Timeout = 2 * 3600000
            n_Service.CookieContainer = New System.Net.CookieContainer()

            Dim myPreferences As netsuite.Preferences = New netsuite.Preferences
            Dim mySearchPreferences As New netsuite.SearchPreferences

            n_Service.searchPreferences = mySearchPreferences

            myPreferences.warningAsErrorSpecified = True
            myPreferences.warningAsError = False
            myPreferences.ignoreReadOnlyFields = True
            myPreferences.ignoreReadOnlyFieldsSpecified = True


            mySearchPreferences.pageSize = 40
            mySearchPreferences.pageSizeSpecified = True
            mySearchPreferences.bodyFieldsOnly = True

            n_Service.preferences = myPreferences

        End If

        descrField = New netsuite.SearchStringField
        descrField.searchValue = myArray(0)
        descrField.[operator] = netsuite.SearchStringFieldOperator.[is]
        descrField.operatorSpecified = True

        mySearch = New netsuite.TransactionSearch
        searchRec = New netsuite.TransactionSearchBasic

        searchRec.poAsText = descrField

        mySearch.basic = searchRec

        PrepareServiceForTBA()

        myResponse = n_Service.search(mySearch)

        ' totalrecords and recordList are read through late binding, so a null response throws
        ' here.
        If myResponse.totalrecords = 1 Then
            mySearchId = myResponse.recordList(0).internalid
        Else
            reasonFailed = "Duplicate or No Customer Information"
            Exit Sub
        End If

        Dim deleteRecord As New com.netsuite.webservices.RecordRef
        deleteRecord.internalId = mySearchId
        deleteRecord.type = com.netsuite.webservices.RecordType.salesOrder
        deleteRecord.typeSpecified = True
        myLookup = n_Service.delete(deleteRecord, Nothing)

        If myLookup.status.isSuccess Then
            reasonCode = "Success"
        Else
            Try
                ' A failure may carry no status details, and the catch supplies a fallback text.
                reasonCode = myLookup.status.statusDetail(0).message
            Catch
                reasonCode = "No Error Available"
            End Try
            MsgBox("not Deleted - " & reasonCode)
            Exit Sub
        End If

        Exit Sub

    End Sub
End Class
