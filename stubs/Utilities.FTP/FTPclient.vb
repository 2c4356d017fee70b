' Replacement for the Utilities.FTP client library, which no registry serves: the members that
' frmFTP calls, doing their work over .NET's FtpWebRequest.
Imports System.IO
Imports System.Net

Namespace Utilities.FTP

    Public Class FTPclient
        Private ReadOnly m_Host As String
        Private ReadOnly m_Credentials As NetworkCredential

        Public Sub New(Hostname As String, Username As String, Password As String)
            m_Host = Hostname
            m_Credentials = New NetworkCredential(Username, Password)
        End Sub

        Private Function GetRequest(remotePath As String, method As String) As FtpWebRequest
            Dim request As FtpWebRequest = CType(WebRequest.Create("ftp://" & m_Host & remotePath), FtpWebRequest)
            request.Credentials = m_Credentials
            request.Method = method
            request.UseBinary = True
            Return request
        End Function

        Private Function GetText(remotePath As String, method As String) As String
            Using response As FtpWebResponse = CType(GetRequest(remotePath, method).GetResponse(), FtpWebResponse)
                Using reader As New StreamReader(response.GetResponseStream())
                    Return reader.ReadToEnd()
                End Using
            End Using
        End Function

        Public Function Upload(localFilename As String, targetFilename As String) As Boolean
            Dim request As FtpWebRequest = GetRequest(targetFilename, WebRequestMethods.Ftp.UploadFile)
            Using source As FileStream = File.OpenRead(localFilename), target As Stream = request.GetRequestStream()
                source.CopyTo(target)
            End Using
            request.GetResponse().Close()
            Return True
        End Function

        Public Function Download(file As FTPfileInfo, localFilename As String, PermitOverwrite As Boolean) As Boolean
            If IO.File.Exists(localFilename) AndAlso Not PermitOverwrite Then
                Throw New ApplicationException("Target file already exists")
            End If
            Using response As WebResponse = GetRequest(file.FullName, WebRequestMethods.Ftp.DownloadFile).GetResponse(),
                  source As Stream = response.GetResponseStream(), target As FileStream = IO.File.Create(localFilename)
                source.CopyTo(target)
            End Using
            Return True
        End Function

        ' The modification-time request fails with "file unavailable" when there is no such file.
        Public Function FtpFileExists(filename As String) As Boolean
            Try
                GetRequest(filename, WebRequestMethods.Ftp.GetDateTimestamp).GetResponse().Close()
                Return True
            Catch ex As WebException When TypeOf ex.Response Is FtpWebResponse AndAlso CType(ex.Response, FtpWebResponse).StatusCode = FtpStatusCode.ActionNotTakenFileUnavailable
                Return False
            End Try
        End Function

        Public Function FtpRename(sourceFilename As String, newName As String) As Boolean
            Dim request As FtpWebRequest = GetRequest(sourceFilename, WebRequestMethods.Ftp.Rename)
            request.RenameTo = newName
            request.GetResponse().Close()
            Return True
        End Function

        Public Function FtpDelete(filename As String) As Boolean
            GetRequest(filename, WebRequestMethods.Ftp.DeleteFile).GetResponse().Close()
            Return True
        End Function

        ' With details True each entry is a full listing line, otherwise just the name.
        Public Function ListDirectory(directory As String, details As Boolean) As List(Of String)
            Dim method As String = If(details, WebRequestMethods.Ftp.ListDirectoryDetails, WebRequestMethods.Ftp.ListDirectory)
            Return New List(Of String)(GetText(directory, method).Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries))
        End Function

        Public Function ListDirectoryDetail(directory As String) As FTPdirectory
            Return New FTPdirectory(GetText(directory, WebRequestMethods.Ftp.ListDirectoryDetails), directory)
        End Function
    End Class

    ' One entry of a Unix-style directory listing, such as
    ' "-rw-r--r--   1 owner group  1024 Jan 01 10:00 name.txt".
    Public Class FTPfileInfo
        Public ReadOnly Property Filename As String
        Public ReadOnly Property FullName As String
        Public ReadOnly Property IsDirectory As Boolean

        Public Sub New(line As String, path As String)
            ' Only the Unix listing layout is read here: the name is taken as the last of at most
            ' nine space-separated fields, and a folder is any line starting with "d". The
            ' library's own class also parses Windows-style listings, which this stub does not:
            ' there a folder line such as "<DIR>" is not taken as a folder, and a name containing
            ' spaces keeps only its last word.
            Dim fields() As String = line.Split(New Char() {" "c}, 9, StringSplitOptions.RemoveEmptyEntries)
            IsDirectory = line.StartsWith("d")
            Filename = fields(fields.Length - 1)
            FullName = If(path.EndsWith("/"), path, path & "/") & Filename
        End Sub

        Public ReadOnly Property Extension As String
            Get
                Dim dot As Integer = Filename.LastIndexOf("."c)
                Return If(dot < 0, "", Filename.Substring(dot + 1))
            End Get
        End Property
    End Class

    Public Class FTPdirectory
        Inherits List(Of FTPfileInfo)

        Public Sub New(listing As String, path As String)
            For Each line As String In listing.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Add(New FTPfileInfo(line, path))
            Next
        End Sub

        ' The files (not folders) whose extension is ext; "" gives every file.
        Public Function GetFiles(ext As String) As List(Of FTPfileInfo)
            Return FindAll(Function(f) Not f.IsDirectory AndAlso (ext = "" OrElse String.Equals(f.Extension, ext, StringComparison.OrdinalIgnoreCase)))
        End Function
    End Class
End Namespace
