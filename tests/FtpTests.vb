Imports System.IO
Imports System.Windows.Forms
Imports Xunit

<Collection("DorreRia")>
Public Class FtpTests

    <Fact>
    Public Sub FtpClientExampleUploadsRenamesDeletesAndDownloads()
        ' Under Mono the example's Windows paths are file names in the working folder.
        Dim ftpRoot As String = Path.Combine(StandIns.Folder, "ftp")
        File.WriteAllText("c:\websuggest.txt", "suggested products")
        ' upload.exe is seeded in pub so that the later check that pub is empty shows the run
        ' leaves no file there.
        File.WriteAllText(Path.Combine(ftpRoot, "pub", "upload.exe"), "old upload")
        File.WriteAllText(Path.Combine(ftpRoot, "DorreRia_FTP", "orders.csv"), "PO-1001,2")
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()
        form.FtpFormToolStripMenuItem.PerformClick()
        ' Single throws unless exactly one frmFTP is open after the menu click.
        Dim example As DorreRia.frmFTP = Application.OpenForms.OfType(Of DorreRia.frmFTP)().Single()

        example.Button2.PerformClick()

        ' The local websuggest.txt must arrive on the server as DorreRia_FTP/web2b.txt.
        Assert.Equal("suggested products", File.ReadAllText(Path.Combine(ftpRoot, "DorreRia_FTP", "web2b.txt")))
        Assert.Empty(Directory.GetFiles(Path.Combine(ftpRoot, "pub")))
        ' Both files in DorreRia_FTP, the seeded orders.csv and the uploaded web2b.txt, must come
        ' down into C:\test\ftp.
        Assert.Equal("PO-1001,2", File.ReadAllText("C:\test\ftp\orders.csv"))
        Assert.Equal("suggested products", File.ReadAllText("C:\test\ftp\web2b.txt"))
        example.Close()
        form.Close()
    End Sub
End Class
