' Part of the STAND-IN for the back-office service: the server's files and the application
' upgrade, kept for real in the data folder of App.config. Paths are relative to
' that folder; a path or zip entry leading outside it, a wrong key or upload password is refused
' with a fault.
Imports System.IO.Compression

Partial Public Class Operaciones

    ''' <summary>Relative path of the app package that UploadFileApp took last; UPGRADE_APP hands it back.</summary>
    Private Shared paqueteApp As String

    Public Function UploadFile(ByVal fs() As Byte, ByVal fileName As String, ByVal HHID As String) As String
        Guardar(fs, fileName)
        Return "OK: " & fileName & " (" & fs.Length & " bytes) de " & HHID
    End Function

    Public Function SubirFile(ByVal fs() As Byte, ByVal pathfiledestino As String) As String
        Guardar(fs, pathfiledestino)
        Return "OK: " & pathfiledestino & " (" & fs.Length & " bytes)"
    End Function

    Public Function GetFileList() As DataTable
        Dim tabla As New DataTable("Archivos")
        tabla.Columns.Add("Nombre", GetType(String))
        tabla.Columns.Add("Tamano", GetType(Long))
        tabla.Columns.Add("Fecha", GetType(Date))
        Dim carpeta As String = Ruta("")
        Directory.CreateDirectory(carpeta)
        For Each archivo As String In Directory.GetFiles(carpeta, "*", SearchOption.AllDirectories)
            Dim info As New FileInfo(archivo)
            tabla.Rows.Add(archivo.Substring(carpeta.Length).TrimStart(Path.DirectorySeparatorChar), info.Length, info.LastWriteTime)
        Next
        Return tabla
    End Function

    Public Function DownloadFile(ByVal relativePath As String) As Byte()
        Return File.ReadAllBytes(Ruta(relativePath))
    End Function

    Public Function CopiarFile(ByVal pathfileorigen As String, ByVal pathfiledestino As String) As String
        Dim destino As String = Ruta(pathfiledestino)
        Directory.CreateDirectory(Path.GetDirectoryName(destino))
        File.Copy(Ruta(pathfileorigen), destino, True)
        Return "OK: " & pathfileorigen & " -> " & pathfiledestino
    End Function

    Public Function GetPathURL_IIS(ByVal clave As String) As String
        If Not ClaveValida(clave) Then Throw New UnauthorizedAccessException("Clave incorrecta")
        Return Ruta("")
    End Function

    Public Function UploadFileApp(ByVal fsArchivo() As Byte, ByVal PathDestino As String, ByVal Contraseña As String, ByVal Descomprimir As Boolean) As String
        If Contraseña <> ConfigurationManager.AppSettings("ContrasenaCarga") Then Throw New UnauthorizedAccessException("Contraseña incorrecta")
        Dim destino As String = Guardar(fsArchivo, PathDestino)
        paqueteApp = PathDestino
        If Not Descomprimir Then Return "OK: " & PathDestino & " (" & fsArchivo.Length & " bytes)"
        Dim archivos As Integer = 0
        Using zip As ZipArchive = ZipFile.OpenRead(destino)
            For Each entrada As ZipArchiveEntry In zip.Entries.Where(Function(e) e.Name <> "")
                Dim archivo As String = Ruta(Path.Combine(Path.GetDirectoryName(destino), entrada.FullName))
                Directory.CreateDirectory(Path.GetDirectoryName(archivo))
                entrada.ExtractToFile(archivo, True)
                archivos += 1
            Next
        End Using
        Return "OK: " & PathDestino & " descomprimido, " & archivos & " archivos"
    End Function

    Public Function UPGRADE_APP(ByRef fsArchivo() As Byte, ByVal HHID As String) As String
        If paqueteApp Is Nothing Then Return "Sin actualización para " & HHID
        fsArchivo = File.ReadAllBytes(Ruta(paqueteApp))
        Return paqueteApp
    End Function

    ''' <summary>The full path of a path relative to the data folder (or already inside it), refused when it leads outside it; handheld paths may use backslashes.</summary>
    Private Function Ruta(ByVal relativa As String) As String
        Dim carpeta As String = Path.GetFullPath(ConfigurationManager.AppSettings("CarpetaDatos"))
        Dim completa As String = Path.GetFullPath(Path.Combine(carpeta, relativa.Replace("\"c, Path.DirectorySeparatorChar)))
        If Not (completa & Path.DirectorySeparatorChar).StartsWith(carpeta.TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar, StringComparison.Ordinal) Then Throw New UnauthorizedAccessException("Ruta fuera de la carpeta de datos: " & relativa)
        Return completa
    End Function

    Private Function Guardar(ByVal contenido() As Byte, ByVal relativa As String) As String
        Dim destino As String = Ruta(relativa)
        Directory.CreateDirectory(Path.GetDirectoryName(destino))
        File.WriteAllBytes(destino, contenido)
        Return destino
    End Function
End Class
