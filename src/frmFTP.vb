Public Class frmFTP

    ''' <summary>
    ''' There is no error handling, so the first failing call ends the handler and the steps after
    ''' it do not run.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim ftp As New Utilities.FTP.FTPclient("ftpserver.example", "Administrator", "<password>")


        ' Upload a file
        ftp.Upload("c:\websuggest.txt", "/DorreRia_FTP/web2b.txt")


        ' Delete a file
        If ftp.FtpFileExists("/pub/upload.exe") Then
            ' The delete targets the new name. If the rename throws, the delete is skipped and the
            ' file keeps its old name.
            ftp.FtpRename("/pub/upload.exe", "/pub/newname.exe")
            ftp.FtpDelete("/pub/newname.exe")
        End If

        ' Enumerate the files & subdirectories in the root into a list
        Dim listing As List(Of String) = ftp.ListDirectory("/", False)
        Console.WriteLine("Directory listing of /")
        For Each item As String In listing
            Console.WriteLine(item)
        Next

        ' Enumerate the files in /DorreRia_FTP/ as a list of FTPfileInfo objects
        Dim ftp_files As Utilities.FTP.FTPdirectory = ftp.ListDirectoryDetail("/DorreRia_FTP/")
        Dim files As List(Of Utilities.FTP.FTPfileInfo) = ftp_files.GetFiles("")

        For Each file As Utilities.FTP.FTPfileInfo In files

            ftp.Download(file, "C:\test\ftp\" & file.Filename, True)

        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub
End Class
