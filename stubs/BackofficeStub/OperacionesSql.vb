' Part of the STAND-IN for the back-office service: the connection checks and remote SQL. Every
' connection string is an SQLite one, opened with Mono.Data.Sqlite, and the caller's SQL runs as
' given. A failure comes back in the message output where the operation has one.
Partial Public Class Operaciones

    Public Function _TestURL() As String
        Return "OK " & Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
    End Function

    Public Function _TestDataBase(ByVal miConnString As String) As String
        Try
            Using cn As SqliteConnection = Abrir(miConnString)
                Return "OK SQLite " & cn.ServerVersion
            End Using
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try
    End Function

    Public Function DecargaParcialTest(ByVal miConnString As String, ByRef miTipoBaseDatos As String, ByRef miFormaFecha As String) As String
        Try
            Using cn As SqliteConnection = Abrir(miConnString)
                miTipoBaseDatos = "SQLite " & cn.ServerVersion
                miFormaFecha = CStr(New SqliteCommand("SELECT datetime('now')", cn).ExecuteScalar())
                Return "OK " & cn.DataSource
            End Using
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try
    End Function

    Public Sub Version_HH_3600()
    End Sub

    Public Function EjecutarQuery(ByVal connection As String, ByVal query As String, ByVal Clave As String) As String
        Return EjecutarQuery2(connection, query, Clave, 0)
    End Function

    Public Function EjecutarQuery2(ByVal connection As String, ByVal query As String, ByVal Clave As String, ByRef RegAfectados As Integer) As String
        If Not ClaveValida(Clave) Then Return "ERROR: clave incorrecta"
        Try
            Using cn As SqliteConnection = Abrir(connection)
                RegAfectados = New SqliteCommand(query, cn).ExecuteNonQuery()
                Return "OK: " & RegAfectados & " registros afectados"
            End Using
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try
    End Function

    Public Function GetScalar(ByVal StrConexion As String, ByVal query As String, ByRef mensaje As String) As Object
        Try
            Using cn As SqliteConnection = Abrir(StrConexion)
                Dim valor As Object = New SqliteCommand(query, cn).ExecuteScalar()
                mensaje = "OK"
                Return If(IsDBNull(valor), Nothing, valor)
            End Using
        Catch ex As Exception
            mensaje = "ERROR: " & ex.Message
            Return Nothing
        End Try
    End Function

    Public Function GetDataJason(ByVal StrConexion As String, ByVal query As String, ByRef TablaJason As String) As String
        Try
            Dim tabla As DataTable = Llenar(StrConexion, query, "Tabla", Nothing).Tables(0)
            TablaJason = JsonConvert.SerializeObject(tabla)
            Return "OK: " & tabla.Rows.Count & " filas"
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try
    End Function

    Public Function _PC_HH(ByVal connection As String, ByVal NombreTabla As String, ByVal query As String, ByRef miDataSet As DataSet) As String
        Try
            miDataSet = Llenar(connection, query, NombreTabla, miDataSet)
            Return "OK: " & miDataSet.Tables(NombreTabla).Rows.Count & " filas"
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try
    End Function

    ''' <summary>Runs every query of queries; resultado holds their result sets as JSON.</summary>
    Public Function EnviosPorChequear(ByVal connection As String, ByVal queries As String, ByRef resultado As String) As String
        Try
            Dim datos As DataSet = Llenar(connection, queries, "Envios", Nothing)
            resultado = JsonConvert.SerializeObject(datos)
            Return "OK: " & datos.Tables.Count & " consultas"
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try
    End Function

    ''' <summary>Whether a Clave/clave matches the stand-in's key in App.config.</summary>
    Private Function ClaveValida(ByVal clave As String) As Boolean
        Return clave = ConfigurationManager.AppSettings("Clave")
    End Function

    Private Function Abrir(ByVal conexion As String) As SqliteConnection
        Dim cn As New SqliteConnection(conexion)
        cn.Open()
        Return cn
    End Function

    Private Function Llenar(ByVal conexion As String, ByVal query As String, ByVal tabla As String, ByVal datos As DataSet) As DataSet
        datos = If(datos, New DataSet())
        Using cn As SqliteConnection = Abrir(conexion)
            Call New SqliteDataAdapter(New SqliteCommand(query, cn)).Fill(datos, tabla)
        End Using
        Return datos
    End Function
End Class
