' Part of the STAND-IN for the back-office service: handheld load and unload, inventory recharge
' and data refresh, the client connector, settlements and orders, SINPE payments and electronic
' documents. The business logic, the bank and the tax authority behind them are not
' rebuilt: every output is computed from the request, and each call keeps in memory what the later
' calls of its family read. The licence check always refuses.
Partial Public Class Operaciones

    Private Shared ReadOnly estado As New Object()
    Private Shared ReadOnly cargas As New Dictionary(Of String, Byte())                  ' HHID -> file of _CARGA
    Private Shared ReadOnly descargas As New Dictionary(Of String, String)               ' HHID -> log line of _DESCARGA
    Private Shared ReadOnly archivosDescarga As New Dictionary(Of String, Byte())        ' HHID -> file of _DESCARGA
    Private Shared ReadOnly pendientes As New Dictionary(Of String, String)              ' operation|HHID|routes -> pending JSON
    Private Shared ReadOnly conectores As New Dictionary(Of String, String)              ' HHID -> routes of a started load
    Private Shared ReadOnly liquidaciones As New Dictionary(Of String, String)           ' COD_CIA|RUTA -> LIQUIDACION
    Private Shared ReadOnly tokens As New Dictionary(Of String, String)                  ' token -> Banco|Cliente
    Private Shared ReadOnly pagos As New Dictionary(Of String, List(Of String))          ' Banco|Cliente|COD_CIA|RUTA -> linked payments
    Private Shared ReadOnly documentos As New Dictionary(Of String, String())            ' CodCia|Ruta|Tipo|Num -> answer

    ' Handheld load and unload.

    Public Function _CARGA(ByVal connection As String, ByVal HHID As String, ByVal fsArchivo() As Byte, ByVal Rutas_Escogidas As String, ByVal prmUsaConectorCliente As Boolean) As String
        SyncLock estado
            cargas(HHID) = fsArchivo
        End SyncLock
        Return "OK: " & fsArchivo.Length & " bytes cargados para " & HHID & ", rutas " & Rutas_Escogidas & If(prmUsaConectorCliente, ", con conector cliente", "")
    End Function

    Public Function DecargaParcialFile(ByVal connection As String, ByRef fsArchivo() As Byte, ByVal HHID As String) As String
        SyncLock estado
            fsArchivo = If(cargas.ContainsKey(HHID), cargas(HHID), Nothing)
        End SyncLock
        If fsArchivo Is Nothing Then Return "ERROR: no hay carga para " & HHID
        Return "OK: " & fsArchivo.Length & " bytes para " & HHID
    End Function

    Public Function DecargaParcialFileConectorCliente(ByVal connection As String, ByRef fsArchivo() As Byte, ByVal HHID As String, ByVal UsaConectorClienteTmp As Boolean) As String
        Return DecargaParcialFile(connection, fsArchivo, HHID) & If(UsaConectorClienteTmp, ", con conector cliente", "")
    End Function

    ''' <summary>The licence server is not rebuilt: the check always refuses and hands back no file.</summary>
    Public Function DecargaParcialFileVerificaLicencia(ByVal connection As String, ByRef fsArchivo() As Byte, ByVal HHID As String, ByVal UsaConectorClienteTmp As Boolean, ByVal SerialKey As String, ByVal Contraseña As String) As String
        fsArchivo = Nothing
        Return "ERROR: licencia no válida para " & HHID
    End Function

    Public Function _DESCARGA(ByVal connection As String, ByVal HHID As String, ByVal fsArchivo() As Byte, ByVal UsaConectorClienteTmp As Boolean, ByVal Version As Integer) As String
        Dim linea As String = Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & HHID & ": " & fsArchivo.Length & " bytes, versión " & Version & If(UsaConectorClienteTmp, ", con conector cliente", "")
        SyncLock estado
            descargas(HHID) = linea
            archivosDescarga(HHID) = fsArchivo
        End SyncLock
        Return "OK: " & linea
    End Function

    Public Function TraerLogDescarga(ByRef fsArchivo() As Byte, ByVal HHID As String) As String
        SyncLock estado
            If Not descargas.ContainsKey(HHID) Then Return "ERROR: no hay descarga de " & HHID
            fsArchivo = archivosDescarga(HHID)
            Return descargas(HHID)
        End SyncLock
    End Function

    ' Inventory recharge and data refresh; each is pending until its _Ok.

    Public Function _PC_HH_Recarga_Inv(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal tmpUsaConectorCliente As Boolean, ByVal Rutas_Escogidas As String, ByRef QueryRecargasEncDet As String) As String
        QueryRecargasEncDet = Pendiente("Recarga", GlobalHHIDTmp, Rutas_Escogidas, tmpUsaConectorCliente)
        Return "OK: recarga pendiente para " & GlobalHHIDTmp
    End Function

    Public Function _PC_HH_Recarga_Inv_Ok(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String) As String
        Return Confirmar("Recarga", GlobalHHIDTmp, Rutas_Escogidas)
    End Function

    Public Function _PC_HH_Actualizar_Datos(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String, ByRef QueryActualizarDatos As String) As String
        Return _PC_HH_Actualizar_Datos_ConectorCliente(connection, GlobalHHIDTmp, Rutas_Escogidas, QueryActualizarDatos, False)
    End Function

    Public Function _PC_HH_Actualizar_Datos_ConectorCliente(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String, ByRef QueryActualizarDatos As String, ByVal UsaConectorClienteTmp As Boolean) As String
        QueryActualizarDatos = Pendiente("Actualizacion", GlobalHHIDTmp, Rutas_Escogidas, UsaConectorClienteTmp)
        Return "OK: actualización pendiente para " & GlobalHHIDTmp
    End Function

    Public Function _PC_HH_Actualizar_Datos_Ok(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String) As String
        Return Confirmar("Actualizacion", GlobalHHIDTmp, Rutas_Escogidas)
    End Function

    Public Function _PC_HH_Inv_Preventa(ByVal connection As String, ByVal NombreTabla As String, ByVal GlobalRuta As String, ByRef miDataSet As DataSet, ByVal ARTICULO As String, ByVal GlobalCOD_CIA As String) As String
        miDataSet = If(miDataSet, New DataSet())
        Dim tabla As DataTable = If(miDataSet.Tables(NombreTabla), miDataSet.Tables.Add(NombreTabla))
        If Not tabla.Columns.Contains("ARTICULO") Then tabla.Columns.AddRange({New DataColumn("COD_CIA"), New DataColumn("RUTA"), New DataColumn("ARTICULO")})
        tabla.Rows.Add(GlobalCOD_CIA, GlobalRuta, ARTICULO)
        Return "OK: " & ARTICULO & " en la ruta " & GlobalRuta
    End Function

    Private Function Pendiente(ByVal tipo As String, ByVal HHID As String, ByVal rutas As String, ByVal conector As Boolean) As String
        Dim detalle As String = JsonConvert.SerializeObject(New With {.Tipo = tipo, .HHID = HHID, .Rutas = rutas.Split(","c), .ConectorCliente = conector})
        SyncLock estado
            pendientes(tipo & "|" & HHID & "|" & rutas) = detalle
        End SyncLock
        Return detalle
    End Function

    Private Function Confirmar(ByVal tipo As String, ByVal HHID As String, ByVal rutas As String) As String
        SyncLock estado
            If Not pendientes.Remove(tipo & "|" & HHID & "|" & rutas) Then Return "ERROR: nada pendiente para " & HHID & ", rutas " & rutas
        End SyncLock
        Return "OK: " & tipo & " confirmada para " & HHID & ", rutas " & rutas
    End Function

    ' The client connector.

    Public Function ConectorCliente(ByVal connection As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal Opcion_Tipo As String) As String
        Return "OK: conector cliente " & Opcion_Tipo & " ejecutado para " & COD_CIA & "/" & RUTA
    End Function

    Public Sub Start_CONECTOR_CLIENTE_CARGA(ByVal connection As String, ByVal HHID As String, ByVal Rutas_Escogidas As String)
        SyncLock estado
            conectores(HHID) = Rutas_Escogidas
        End SyncLock
    End Sub

    Public Function Fin_CONECTOR_CLIENTE_CARGA(ByVal HHID As String, ByRef Finalizado As Boolean) As String
        SyncLock estado
            Finalizado = conectores.ContainsKey(HHID)
            If Not Finalizado Then Return "ERROR: no se inició la carga del conector para " & HHID
            Return "OK: carga del conector finalizada para " & HHID & ", rutas " & conectores(HHID)
        End SyncLock
    End Function

    Public Function EjecutarConectorClienteManual(ByVal COD_CIA As String, ByVal RUTA As String, ByVal Opcion_Tipo As String, ByVal Clave As String) As String
        If Not ClaveValida(Clave) Then Return "ERROR: clave incorrecta"
        Return ConectorCliente(Nothing, COD_CIA, RUTA, Opcion_Tipo)
    End Function

    ' Settlements and orders.

    Public Function SincronizarLiquidacion2(ByVal COD_CIA As String, ByVal RUTA As String, ByVal Opcion_Tipo As String, ByVal LIQUIDACION As String) As String
        SyncLock estado
            liquidaciones(COD_CIA & "|" & RUTA) = LIQUIDACION
        End SyncLock
        Return "OK: liquidación de " & COD_CIA & "/" & RUTA & " sincronizada (" & Opcion_Tipo & ")"
    End Function

    ''' <summary>An order listed in the settlement synchronized for the route (a whole item of it) is Sincronizado, any other Pendiente.</summary>
    Public Function GetStatusPedidos(ByVal COD_CIA As String, ByVal RUTA As String, ByVal ListaPedidos As String, ByVal mensaje As String) As DataSet
        Dim liquidacion As String = ""
        SyncLock estado
            liquidaciones.TryGetValue(COD_CIA & "|" & RUTA, liquidacion)
        End SyncLock
        Dim listados() As String = If(liquidacion, "").Split({","c, ":"c, " "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim tabla As New DataTable("Pedidos")
        tabla.Columns.Add("PEDIDO")
        tabla.Columns.Add("ESTADO")
        For Each pedido As String In ListaPedidos.Split(","c).Select(Function(p) p.Trim())
            tabla.Rows.Add(pedido, If(listados.Contains(pedido), "Sincronizado", "Pendiente"))
        Next
        Dim datos As New DataSet("StatusPedidos")
        datos.Tables.Add(tabla)
        Return datos
    End Function

    ''' <summary>Opens the synchronized settlements on the PC's database: lists them and takes them off the synchronized ones.</summary>
    Public Function ABRIR_LIQUIDACIONES2(ByVal ConexionBD_PC As String) As String
        Try
            Abrir(ConexionBD_PC).Dispose()
        Catch ex As Exception
            Return "ERROR: " & ex.Message
        End Try
        SyncLock estado
            Dim abiertas As String = String.Join("; ", liquidaciones.Select(Function(l) l.Key.Replace("|", "/") & " " & l.Value))
            Dim cuantas As Integer = liquidaciones.Count
            liquidaciones.Clear()
            Return "OK: " & cuantas & " liquidaciones abiertas" & If(cuantas > 0, ": " & abiertas, "")
        End SyncLock
    End Function

    ' SINPE mobile payments; the bank is not rebuilt.

    Public Sub SinpeObtenerToken(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByRef mensaje As String, ByRef Token As String)
        If Not ClaveValida(Clave) Then
            mensaje = "ERROR: clave incorrecta"
            Return
        End If
        Using sha As Security.Cryptography.SHA256 = Security.Cryptography.SHA256.Create()
            Token = BitConverter.ToString(sha.ComputeHash(Text.Encoding.UTF8.GetBytes(Banco & "|" & Cliente & "|" & Date.Now.Ticks))).Replace("-", "").Substring(0, 32)
        End Using
        SyncLock estado
            tokens(Token) = Banco & "|" & Cliente
        End SyncLock
        mensaje = "OK: token para " & Cliente & " en " & Banco
    End Sub

    Public Sub SinpeConsultarPago(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal token As String, ByVal CEDULA As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal HHID As String, ByRef mensaje As String, ByRef Sinpes As String)
        Dim vinculados As List(Of String) = Pagos_De(Clave, Banco, Cliente, token, COD_CIA, RUTA, mensaje)
        If vinculados Is Nothing Then Return
        SyncLock estado
            Sinpes = "[" & String.Join(",", vinculados.Where(Function(p) Text.RegularExpressions.Regex.IsMatch(p, "(?<!\w)" & Text.RegularExpressions.Regex.Escape(If(CEDULA, "")) & "(?!\w)"))) & "]"
        End SyncLock
        mensaje = "OK: pagos de " & CEDULA & " en " & COD_CIA & "/" & RUTA
    End Sub

    Public Sub SinpeVincularPago(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal token As String, ByVal jsonConsultaPago As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal HHID As String, ByRef mensaje As String)
        Dim vinculados As List(Of String) = Pagos_De(Clave, Banco, Cliente, token, COD_CIA, RUTA, mensaje)
        If vinculados Is Nothing Then Return
        SyncLock estado
            vinculados.Add(jsonConsultaPago)
        End SyncLock
        mensaje = "OK: pago vinculado a " & COD_CIA & "/" & RUTA & " por " & HHID
    End Sub

    Public Sub SinpeDesvincularPago(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal token As String, ByVal jsonConsultaPago As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal HHID As String, ByRef mensaje As String)
        Dim vinculados As List(Of String) = Pagos_De(Clave, Banco, Cliente, token, COD_CIA, RUTA, mensaje)
        If vinculados Is Nothing Then Return
        SyncLock estado
            mensaje = If(vinculados.Remove(jsonConsultaPago), "OK: pago desvinculado de " & COD_CIA & "/" & RUTA & " por " & HHID, "ERROR: el pago no está vinculado")
        End SyncLock
    End Sub

    ''' <summary>The payments linked to the route for the token's bank and client; Nothing, with the refusal in mensaje, for a wrong key or token.</summary>
    Private Function Pagos_De(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal token As String, ByVal COD_CIA As String, ByVal RUTA As String, ByRef mensaje As String) As List(Of String)
        Dim dueño As String = Banco & "|" & Cliente
        SyncLock estado
            If Not ClaveValida(Clave) Then
                mensaje = "ERROR: clave incorrecta"
            ElseIf token Is Nothing OrElse Not tokens.ContainsKey(token) OrElse tokens(token) <> dueño Then
                mensaje = "ERROR: token desconocido"
            Else
                Dim llave As String = dueño & "|" & COD_CIA & "|" & RUTA
                If Not pagos.ContainsKey(llave) Then pagos(llave) = New List(Of String)
                Return pagos(llave)
            End If
        End SyncLock
        Return Nothing
    End Function

    ' Electronic documents; the tax authority is not rebuilt.

    Public Function DocumentoElectronicoFile(ByVal connection As String, ByRef fsArchivo() As Byte, ByVal HHID As String, ByVal CodCia As String, ByVal Ruta As String, ByVal TipoDocumento As String, ByVal NumDocumento As String, ByRef NumDocumentoElectronico As String, ByRef ClaveNumericaDocumento As String, ByRef CodigoRespuesta As String, ByRef DescripcionRespuesta As String, ByVal CLIENTE As String) As String
        Dim aceptado As Boolean = fsArchivo IsNot Nothing AndAlso fsArchivo.Length > 0
        NumDocumentoElectronico = Digitos(CodCia, 3) & Digitos(Ruta, 5) & Digitos(TipoDocumento, 2) & Digitos(NumDocumento, 10)
        ClaveNumericaDocumento = "506" & Date.Now.ToString("ddMMyy") & Digitos(CodCia, 12) & NumDocumentoElectronico & "1" & Digitos(HHID, 8)
        CodigoRespuesta = If(aceptado, "aceptado", "rechazado")
        DescripcionRespuesta = "Documento " & TipoDocumento & " " & NumDocumento & " de " & CLIENTE & If(aceptado, " aceptado", " rechazado: sin contenido")
        fsArchivo = Text.Encoding.UTF8.GetBytes(ClaveNumericaDocumento & " " & CodigoRespuesta)
        SyncLock estado
            documentos(CodCia & "|" & Ruta & "|" & TipoDocumento & "|" & NumDocumento) = {NumDocumentoElectronico, ClaveNumericaDocumento, CodigoRespuesta, DescripcionRespuesta}
        End SyncLock
        Return If(aceptado, "OK: ", "ERROR: ") & DescripcionRespuesta
    End Function

    Public Sub VerificarDocumento(ByVal connection As String, ByVal HHID As String, ByVal CodCia As String, ByVal Ruta As String, ByVal TipoDocumento As String, ByVal NumDocumento As String, ByRef NumDocumentoElectronico As String, ByRef ClaveNumericaDocumento As String, ByRef CodigoRespuesta As String, ByRef DescripcionRespuesta As String, ByVal CLIENTE As String)
        Dim documento() As String = Nothing
        SyncLock estado
            documentos.TryGetValue(CodCia & "|" & Ruta & "|" & TipoDocumento & "|" & NumDocumento, documento)
        End SyncLock
        If documento Is Nothing Then
            CodigoRespuesta = "no enviado"
            DescripcionRespuesta = "Documento " & TipoDocumento & " " & NumDocumento & " de " & CLIENTE & " no enviado"
            Return
        End If
        NumDocumentoElectronico = documento(0)
        ClaveNumericaDocumento = documento(1)
        CodigoRespuesta = documento(2)
        DescripcionRespuesta = documento(3)
    End Sub

    ''' <summary>The digits of a value, left-padded with zeros to a fixed width.</summary>
    Private Function Digitos(ByVal valor As String, ByVal ancho As Integer) As String
        Dim soloDigitos As String = New String((If(valor, "")).Where(Function(c) Char.IsDigit(c)).ToArray())
        Return soloDigitos.PadLeft(ancho, "0"c).Substring(Math.Max(0, soloDigitos.Length - ancho))
    End Function
End Class
