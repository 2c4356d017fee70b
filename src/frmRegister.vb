Imports System.Management
Imports ADODB
Public Class frmRegister
    ''' <summary>
    ''' BaseDirectory ends with a path separator, so file names are appended directly to find the
    ''' EULA and the registration file in the application folder.
    ''' </summary>
    Dim myPath As String = AppDomain.CurrentDomain.BaseDirectory
    Private Sub Register_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.TopMost = True
        Me.RichTextBox1.LoadFile(myPath & "DorreRia_EULA.rtf")
        ' Both boxes are read again when a key is submitted, so whatever they hold is what gets
        ' stored on the server and written to the local file.
        txtHDSerial.Text = GetHDSerial()
        txtCPUSerial.Text = GetCPUId()
    End Sub
    Public Function GetHDSerial() As String
        ' This WMI query reads the volume serial of the C: logical disk only, whichever drive the
        ' program runs from.
        Dim Disk As New ManagementObject _
    ("Win32_LogicalDisk.DeviceID=""C:""")
        Dim sernum = Disk.Properties("VolumeSerialNumber").Value
        Return sernum.ToString()
    End Function
    Public Function GetCPUId() As String
        Dim cpuInfo As String = String.Empty
        Dim temp As String = String.Empty
        Dim mc As New ManagementClass("Win32_Processor")
        Dim moc As ManagementObjectCollection = mc.GetInstances()
        ' Only the first processor's ProcessorId is kept, because cpuInfo is no longer empty after
        ' it. If there are no instances, the function returns an empty string.
        For Each mo As ManagementObject In moc
            If cpuInfo = String.Empty Then
                cpuInfo = mo.Properties("ProcessorId").Value.ToString()
            End If
        Next
        Return cpuInfo
    End Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim ReturnValue As Boolean = True
        ' The five boxes are joined with hyphens, so boxes holding AB, CD, EF, GH and IJ give
        ' AB-CD-EF-GH-IJ. The comparison below is exact and case-sensitive.
        Dim lookUpKey As String = txt1.Text & "-" & txt2.Text & "-" & txt3.Text & "-" & txt4.Text & "-" & txt5.Text
        Select Case lookUpKey
            Case "TREAU-REIQE-IOUOL-KJDFW-WOEIS"
                ReturnValue = True
            Case "TREAI-EOWWR-RUIOU-FSLDJ-FXCVI"
                ReturnValue = True
            Case "TREAE-ROWIE-YYER1-WRYER-TIEUR"
                ReturnValue = True
            Case "TREAJ-KPOEH-JNS76-62BN5-MDLGF"
                ReturnValue = True
            Case "TREA7-3JGLB-00XDF-EW897-62345"
                ReturnValue = True
            Case "TREAD-EVG67-9ASD2-K34DF-GLKJF"
                ReturnValue = True

            Case "TREAK-LUIRO-WERNM-LXCZX-CPOIQ"
                ReturnValue = True
            Case Else
                ReturnValue = False
        End Select
        If ReturnValue = True Then
            Me.Cursor = Cursors.WaitCursor

            Dim conn As New ADODB.Connection
            Dim RS As New ADODB.Recordset
            conn.Open("PROVIDER=MSDASQL;DRIVER={MySQL ODBC 3.51 Driver};Server=203.0.113.10;" _
            & "DATABASE=velletia;UID=<user>;PWD=<password>;")
            Dim strSQL As String
            Dim strFieldName As String = lookUpKey
            Dim strHDSerial As String = txtHDSerial.Text
            Dim strCPUSerial As String = txtCPUSerial.Text
            ' CStr(Now) formats the time with the current culture's date settings, so the stored
            ' text differs between machines.
            Dim StrDate As String = CStr(Now)
            ' The key is bound as a parameter of up to 255 characters rather than pasted into the
            ' SQL text.
            strSQL = "Select * From register Where visit_referer = ?"
            Dim selectCmd As New ADODB.Command
            selectCmd.ActiveConnection = conn
            selectCmd.CommandText = strSQL
            selectCmd.Parameters.Append(selectCmd.CreateParameter("visit_referer", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, lookUpKey))
            RS = selectCmd.Execute()
            If Not RS.EOF Then
                ' resolved_addr holds the CPU id stored by the insert below. On a match, the
                ' handler closes the connection and ends without writing the local file or closing
                ' the form.
                If RS.Fields.Item("resolved_addr").Value = txtCPUSerial.Text Then
                    conn.Close()
                Else
                    MsgBox("This Product Key is already registered to a different computer." & vbCrLf & "Enter a different Product Key or Contact Northwind Support (555)-010-0142 to re-assign this Key or to assign an additional Key if needed.")
                    conn.Close()
                    Me.Cursor = Cursors.Default
                    Return
                End If
            Else
                ' ADODB binds ? markers by position, so the Append order below must match this
                ' column list. The columns hold the key, the disk serial, the CPU id and the time
                ' in that order.
                strSQL = "insert into register (visit_referer, visit_addr, resolved_addr, visit_time) values"
                strSQL += " ("
                strSQL += "?, "
                strSQL += "?, "
                strSQL += "?, "
                strSQL += "?) "
                Dim insertCmd As New ADODB.Command
                insertCmd.ActiveConnection = conn
                insertCmd.CommandText = strSQL
                insertCmd.Parameters.Append(insertCmd.CreateParameter("visit_referer", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, strFieldName))
                insertCmd.Parameters.Append(insertCmd.CreateParameter("visit_addr", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, strHDSerial))
                insertCmd.Parameters.Append(insertCmd.CreateParameter("resolved_addr", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, strCPUSerial))
                insertCmd.Parameters.Append(insertCmd.CreateParameter("visit_time", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, StrDate))
                insertCmd.Execute()
                RS = Nothing
                conn.Close()
                ' The local file is written only after a new row was inserted. A key already held
                ' by this CPU never reaches this call.
                SaveThisRegistration(lookUpKey)
                Me.Cursor = Cursors.Default
                Me.Close()
            End If
        Else
            Me.Cursor = Cursors.Default
            MsgBox("Product Key is invalid - Re enter correct product key.")
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
        End
    End Sub
    ''' <summary>
    ''' Writes file ezpky in the application folder. It is opened for output, so any earlier content
    ''' is replaced. The file holds two lines, the disk serial and then the product key, with each
    ''' character code raised by one, so A1 becomes B2. It assumes file number 1 is free.
    ''' </summary>
    Private Sub SaveThisRegistration(ByVal myProductKey As String)
        'Store into a file
        Dim strHold1 As String
        Dim myString As String
        Dim strHold2 As String
        Dim intI As Integer
        Dim strAddThis As String
        Dim strFinal As String = ""


        'Saves Registration with HD Serial Encrypted
        FileOpen(1, myPath & "ezpky", OpenMode.Output)
        ' This overwrites the shared MyPassword with the disk serial. Its length then bounds the
        ' loop below.
        MyPassword = txtHDSerial.Text
        For intI = 1 To Len(MyPassword)
            strAddThis = Chr(CInt(CStr(Asc(Mid$(txtHDSerial.Text, intI, 1)) + 1)))

            strFinal += strAddThis
        Next
        strHold1 = strFinal
        'Write string to file
        Print(1, strHold1 & vbCrLf)

        strFinal = ""

        'Saves Product Key entered with Product Key Encrypted
        strHold2 = myProductKey
        For intI = 1 To Len(strHold2)
            strAddThis = Chr(CInt(CStr(Asc(Mid$(strHold2, intI, 1)) + 1)))

            strFinal += strAddThis
        Next
        myString = strFinal
        'Write string to file
        Print(1, myString)

        FileClose(1)

    End Sub
End Class
