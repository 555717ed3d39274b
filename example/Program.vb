' The library's example: a client at the URL of the library's settings (the stand-in of stubs/
' when it runs on this machine) writes a small SQLite table, reads it back, uploads a file and
' lists the server's files, printing each result.
Module Program

    ' The stand-in's key (stubs/BackofficeStub/App.config) and an SQLite database beside it.
    Const Clave As String = "clave-backoffice"
    Const Conexion As String = "Data Source=ejemplo.db"

    Sub Main()
        Dim ws As New Service()
        Console.WriteLine("Servicio: " & ws.Url)
        Dim registros As Integer
        Console.WriteLine(ws.EjecutarQuery2(Conexion, "DROP TABLE IF EXISTS Rutas; CREATE TABLE Rutas (Ruta TEXT, Clientes INTEGER)", Clave, registros))
        Console.WriteLine(ws.EjecutarQuery2(Conexion, "INSERT INTO Rutas VALUES ('R01', 12), ('R02', 7)", Clave, registros))
        Dim mensaje As String = Nothing
        Dim total As Object = ws.GetScalar(Conexion, "SELECT SUM(Clientes) FROM Rutas", mensaje)
        Console.WriteLine("Total de clientes: " & CStr(total) & " (" & mensaje & ")")
        Dim tabla As String = Nothing
        Console.WriteLine(ws.GetDataJason(Conexion, "SELECT * FROM Rutas", tabla))
        Console.WriteLine(tabla)
        Console.WriteLine(ws.UploadFile(Text.Encoding.UTF8.GetBytes("Enviado por el ejemplo el " & Date.Now), "ejemplo.txt", "HH01"))
        For Each fila As DataRow In ws.GetFileList().Rows
            Console.WriteLine(fila("Nombre") & vbTab & fila("Tamano") & " bytes" & vbTab & fila("Fecha"))
        Next
    End Sub
End Module
