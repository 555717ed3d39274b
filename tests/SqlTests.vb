''' <summary>Connection checks and remote SQL through Service, on SQLite.</summary>
<Collection("Stand-in")>
Public Class SqlTests

    Private ReadOnly servicio As StandIn

    Public Sub New(ByVal servicio As StandIn)
        Me.servicio = servicio
    End Sub

    <Fact>
    Public Sub ConnectionChecksReachTheServiceAndTheDatabase()
        Dim ws As Service = servicio.Cliente()
        ' _TestURL only checks that the service answers. _TestDataBase opens the given connection
        ' and reports the engine.
        Assert.StartsWith("OK ", ws._TestURL())
        Assert.StartsWith("OK SQLite 3", ws._TestDataBase(servicio.Conexion("prueba")))
        Dim tipo As String = Nothing, fecha As String = Nothing
        ' The reply names the database file without its extension. tipo receives the engine, and
        ' fecha receives a date starting with today's UTC date in yyyy-MM-dd form.
        Assert.Equal("OK prueba", ws.DecargaParcialTest(servicio.Conexion("prueba"), tipo, fecha))
        Assert.StartsWith("SQLite 3", tipo)
        Assert.StartsWith(Date.UtcNow.ToString("yyyy-MM-dd"), fecha)
        ' The test only requires this call to return without a fault.
        ws.Version_HH_3600()
    End Sub

    <Fact>
    Public Sub QueriesWriteAndReadBackRows()
        Dim ws As Service = servicio.Cliente()
        Dim cn As String = servicio.Conexion("rutas")
        Dim registros As Integer
        ws.EjecutarQuery2(cn, "CREATE TABLE Rutas (Ruta TEXT, Clientes INTEGER)", StandIn.Clave, registros)
        ' The multi-row VALUES affects 2 rows, reported both in the message and through the ByRef
        ' registros.
        Assert.Equal("OK: 2 registros afectados", ws.EjecutarQuery2(cn, "INSERT INTO Rutas VALUES ('R01', 12), ('R02', 7)", StandIn.Clave, registros))
        Assert.Equal(2, registros)
        Assert.Equal("OK: 1 registros afectados", ws.EjecutarQuery(cn, "UPDATE Rutas SET Clientes = 8 WHERE Ruta = 'R02'", StandIn.Clave))
        Dim mensaje As String = Nothing
        ' After the update, SUM is 12 + 8 = 20, and SQLite integers come back as Long, hence 20L.
        Assert.Equal(20L, ws.GetScalar(cn, "SELECT SUM(Clientes) FROM Rutas", mensaje))
        Assert.Equal("OK", mensaje)
        Dim json As String = Nothing
        ' Each row becomes a JSON object keyed by column name, with numbers left unquoted.
        Assert.Equal("OK: 2 filas", ws.GetDataJason(cn, "SELECT * FROM Rutas ORDER BY Ruta", json))
        Assert.Equal("[{""Ruta"":""R01"",""Clientes"":12},{""Ruta"":""R02"",""Clientes"":8}]", json)
        Dim datos As DataSet = Nothing
        ' The second argument names the table inside the filled DataSet.
        ws._PC_HH(cn, "Rutas", "SELECT * FROM Rutas ORDER BY Ruta", datos)
        Assert.Equal("R02", datos.Tables("Rutas").Rows(1)("Ruta"))
        Dim resultado As String = Nothing
        ' The text is split at semicolons. The first result goes under "Envios", the second under
        ' "Envios1".
        Assert.Equal("OK: 2 consultas", ws.EnviosPorChequear(cn, "SELECT COUNT(*) AS N FROM Rutas; SELECT MAX(Clientes) AS M FROM Rutas", resultado))
        Assert.Equal("{""Envios"":[{""N"":2}],""Envios1"":[{""M"":12}]}", resultado)
    End Sub

    <Fact>
    Public Sub ABadQueryComesBackInTheMessage()
        Dim ws As Service = servicio.Cliente()
        Dim cn As String = servicio.Conexion("errores")
        Dim registros As Integer = 5
        ' Errors from the SQL calls come back in the returned text with an "ERROR: " prefix, not
        ' as faults.
        Assert.StartsWith("ERROR: ", ws.EjecutarQuery2(cn, "INSERT INTO NoExiste VALUES (1)", StandIn.Clave, registros))
        Dim mensaje As String = Nothing
        ' A misspelled statement returns Nothing and leaves the error in mensaje.
        Assert.Null(ws.GetScalar(cn, "SELEC 1", mensaje))
        Assert.StartsWith("ERROR: ", mensaje)
        Assert.StartsWith("ERROR: ", ws._TestDataBase("Data Source=" & Path.Combine(servicio.Carpeta, "no", "existe.db")))
    End Sub

    <Fact>
    Public Sub AWrongKeyIsRefused()
        Dim ws As Service = servicio.Cliente()
        Dim cn As String = servicio.Conexion("clave")
        Assert.Equal("ERROR: clave incorrecta", ws.EjecutarQuery(cn, "CREATE TABLE T (A)", "otra"))
        Dim mensaje As String = Nothing
        Assert.Equal(0L, ws.GetScalar(cn, "SELECT COUNT(*) FROM sqlite_master", mensaje))
    End Sub
End Class
