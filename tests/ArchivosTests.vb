Imports System.IO.Compression
Imports System.Web.Services.Protocols

''' <summary>The server's files and the application upgrade, through Service.</summary>
<Collection("Stand-in")>
Public Class ArchivosTests

    Private ReadOnly servicio As StandIn

    Public Sub New(ByVal servicio As StandIn)
        Me.servicio = servicio
    End Sub

    <Fact>
    Public Sub FilesAreUploadedListedCopiedAndDownloaded()
        Dim ws As Service = servicio.Cliente()
        Dim contenido() As Byte = Text.Encoding.UTF8.GetBytes("pedido 42")
        ' "pedido 42" is 9 bytes in UTF-8, and the reply is expected to echo the name, that byte
        ' count and the handheld id HH07.
        Assert.Equal("OK: pedidos.txt (9 bytes) de HH07", ws.UploadFile(contenido, "pedidos.txt", "HH07"))
        ws.SubirFile(New Byte() {1, 2, 3}, "Fotos\cliente.jpg")
        ws.CopiarFile("pedidos.txt", "Respaldo\pedidos.txt")
        ' Each row of the listing carries a "Nombre" column holding the path relative to the
        ' upload folder, subfolders included.
        Dim nombres = ws.GetFileList().Rows.Cast(Of DataRow)().Select(Function(f) CStr(f("Nombre"))).ToList()
        Assert.Contains("pedidos.txt", nombres)
        Assert.Contains(Path.Combine("Fotos", "cliente.jpg"), nombres)
        Assert.Equal(contenido, ws.DownloadFile("Respaldo\pedidos.txt"))
        Assert.Equal(New Byte() {1, 2, 3}, ws.DownloadFile("Fotos/cliente.jpg"))
        ' The server runs on this machine, so the folder returned for the right key can be checked
        ' directly on disk.
        Assert.True(File.Exists(Path.Combine(ws.GetPathURL_IIS(StandIn.Clave), "pedidos.txt")))
    End Sub

    <Fact>
    Public Sub AnUploadedAppPackageIsUnzippedAndHandedBackForTheUpgrade()
        ' The zip is built in memory, and leaveOpen True keeps paquete usable after the archive is
        ' disposed. Disposing the archive is what finishes it before ToArray reads it.
        Dim paquete As New MemoryStream()
        Using zip As New ZipArchive(paquete, ZipArchiveMode.Create, True)
            Using escritor As New StreamWriter(zip.CreateEntry("bin/version.txt").Open())
                escritor.Write("3.6.1")
            End Using
        End Using
        Dim ws As Service = servicio.Cliente()
        ' The final True asks for extraction. The reply counts the single entry, and entries land
        ' beside the zip under App, so bin/version.txt becomes App\bin\version.txt.
        Assert.Equal("OK: App\app.zip descomprimido, 1 archivos", ws.UploadFileApp(paquete.ToArray(), "App\app.zip", StandIn.Contrasena, True))
        Assert.Equal(Text.Encoding.UTF8.GetBytes("3.6.1"), ws.DownloadFile("App\bin\version.txt"))
        Dim recibido() As Byte = Nothing
        ' The stored package path comes back as the result, and recibido is filled ByRef with the
        ' exact bytes that were uploaded.
        Assert.Equal("App\app.zip", ws.UPGRADE_APP(recibido, "HH07"))
        Assert.Equal(paquete.ToArray(), recibido)
    End Sub

    <Fact>
    Public Sub AWrongKeyPasswordOrAPathOutsideTheFolderIsRefused()
        Dim ws As Service = servicio.Cliente()
        ' A leading backslash makes the name rooted, and the server refuses it as outside its
        ' folder. Refusals in these file calls arrive as SoapException, whose Message carries the
        ' server's text.
        Assert.Contains("fuera de la carpeta", Assert.Throws(Of SoapException)(Function() ws.UploadFile(New Byte() {1}, "\Temp\pedidos.txt", "HH07")).Message)
        Assert.Contains("Clave incorrecta", Assert.Throws(Of SoapException)(Function() ws.GetPathURL_IIS("otra")).Message)
        Assert.Contains("Contraseña incorrecta", Assert.Throws(Of SoapException)(Function() ws.UploadFileApp(New Byte() {1}, "x.zip", "otra", False)).Message)
        ' An upload refused for a wrong password must leave no x.zip behind in the listing.
        Assert.DoesNotContain("x.zip", ws.GetFileList().Rows.Cast(Of DataRow)().Select(Function(f) CStr(f("Nombre"))))
    End Sub

    <Fact>
    Public Sub AMissingFileIsAFault()
        Dim ws As Service = servicio.Cliente()
        ' A missing name is a fault in the file calls, unlike the SQL calls, which report errors
        ' inside their returned text.
        Assert.Throws(Of SoapException)(Function() ws.DownloadFile("no-existe.txt"))
        Assert.Throws(Of SoapException)(Function() ws.CopiarFile("no-existe.txt", "copia.txt"))
    End Sub
End Class
