''' <summary>
''' Starts the back-office stand-in (stubs/BackofficeStub) on a localhost port of its own, in an
''' empty working folder, for the tests of the "Stand-in" collection.
''' </summary>
Public Class StandIn
    Implements IDisposable

    ' The stand-in's key and upload password (stubs/BackofficeStub/App.config).
    Public Const Clave As String = "clave-backoffice"
    Public Const Contrasena As String = "carga-app"

    Public ReadOnly Url As String
    Public ReadOnly Carpeta As String = Path.Combine(Path.GetTempPath(), "backoffice-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly proceso As Process

    Public Sub New()
        Dim libre As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        libre.Start()
        Dim puerto As Integer = CType(libre.LocalEndpoint, Net.IPEndPoint).Port
        libre.Stop()
        Url = "http://localhost:" & puerto & "/Service.asmx"
        Directory.CreateDirectory(Carpeta)
        Dim salida As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar))
        Dim exe As String = Path.Combine(salida.FullName, "..", "..", "..", "..", "stubs", "BackofficeStub", "bin", salida.Parent.Name, salida.Name, "BackofficeStub.exe")
        proceso = Process.Start(New ProcessStartInfo("mono", """" & exe & """ http://localhost:" & puerto & "/") With {
            .WorkingDirectory = Carpeta, .UseShellExecute = False, .RedirectStandardOutput = True})
        proceso.StandardOutput.ReadLine()
    End Sub

    ''' <summary>A client as a program makes it, pointed at this stand-in.</summary>
    Public Function Cliente() As Service
        Dim ws As New Service()
        ws.Url = Url
        Return ws
    End Function

    ''' <summary>An SQLite connection string for a database in the stand-in's folder.</summary>
    Public Function Conexion(ByVal nombre As String) As String
        Return "Data Source=" & Path.Combine(Carpeta, nombre & ".db")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        proceso.Kill()
        proceso.WaitForExit()
        Directory.Delete(Carpeta, True)
    End Sub
End Class

<CollectionDefinition("Stand-in")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandIn)
End Class
