''' <summary>
''' Handhelds, connector, settlements, SINPE and electronic documents through Service: each
''' family of calls hands its state on, and the refusals they rest on (the licence, an unknown
''' SINPE token, a handheld with nothing loaded).
''' </summary>
<Collection("Stand-in")>
Public Class NegocioTests

    Private ReadOnly servicio As StandIn
    Private ReadOnly ws As Service
    Private ReadOnly cn As String

    Public Sub New(ByVal servicio As StandIn)
        Me.servicio = servicio
        ' xUnit creates a new instance for each test, but Conexion("negocio") always names the
        ' same file, so state persists across tests. Each test therefore uses its own handheld ids
        ' (HH01, HH02, and so on).
        ws = servicio.Cliente()
        cn = servicio.Conexion("negocio")
    End Sub

    <Fact>
    Public Sub AHandheldGetsItsLoadBackAndItsUnloadIsLogged()
        Dim carga() As Byte = {10, 20, 30, 40}
        ' The load is stored for HH01 together with its route list, and the reply reports 4 bytes
        ' and the routes R01,R02.
        Assert.Equal("OK: 4 bytes cargados para HH01, rutas R01,R02", ws._CARGA(cn, "HH01", carga, "R01,R02", False))
        Dim recibido() As Byte = Nothing
        Assert.Equal("OK: 4 bytes para HH01", ws.DecargaParcialFile(cn, recibido, "HH01"))
        Assert.Equal(carga, recibido)
        recibido = Nothing
        ' The connector-client form is expected to hand back the same stored load through the
        ' ByRef array.
        ws.DecargaParcialFileConectorCliente(cn, recibido, "HH01", True)
        Assert.Equal(carga, recibido)
        ' The final 3600 is a version that the log reply later echoes as "versión 3600".
        Assert.StartsWith("OK: ", ws._DESCARGA(cn, "HH01", New Byte() {7, 8}, False, 3600))
        Dim log() As Byte = Nothing
        ' The log holds the bytes of the last unload, {7, 8}, and its message ends with their
        ' count and the version.
        Assert.EndsWith("HH01: 2 bytes, versión 3600", ws.TraerLogDescarga(log, "HH01"))
        Assert.Equal(New Byte() {7, 8}, log)
    End Sub

    <Fact>
    Public Sub AHandheldWithNothingLoadedAndTheLicenceCheckAreRefused()
        Dim recibido() As Byte = Nothing
        ' With no load, the error comes back as returned text rather than a fault, and the output
        ' array stays Nothing.
        Assert.Equal("ERROR: no hay carga para HH-VACIO", ws.DecargaParcialFile(cn, recibido, "HH-VACIO"))
        Assert.Null(recibido)
        Assert.StartsWith("ERROR: ", ws.TraerLogDescarga(recibido, "HH-VACIO"))
        ws._CARGA(cn, "HH02", New Byte() {1}, "R01", False)
        ' HH02 does have a load, so this refusal comes from the licence check on the serial and
        ' secret alone, and no bytes are returned.
        Assert.Equal("ERROR: licencia no válida para HH02", ws.DecargaParcialFileVerificaLicencia(cn, recibido, "HH02", False, "SERIAL-1", "secreto"))
        Assert.Null(recibido)
    End Sub

    <Fact>
    Public Sub ARechargeAndADataRefreshStayPendingUntilTheirOk()
        Dim recarga As String = Nothing
        ' The pending recharge comes back as JSON: the route string "R05" becomes a one-element
        ' array, and True becomes ConectorCliente true.
        ws._PC_HH_Recarga_Inv(cn, "HH03", True, "R05", recarga)
        Assert.Equal("{""Tipo"":""Recarga"",""HHID"":""HH03"",""Rutas"":[""R05""],""ConectorCliente"":true}", recarga)
        Assert.StartsWith("OK: ", ws._PC_HH_Recarga_Inv_Ok(cn, "HH03", "R05"))
        ' A second acknowledgement for the same handheld and route fails, because the first one
        ' consumed the pending entry.
        Assert.StartsWith("ERROR: nada pendiente", ws._PC_HH_Recarga_Inv_Ok(cn, "HH03", "R05"))
        Dim datos As String = Nothing
        ' "R05,R06" is split at the comma into a two-element Rutas array.
        ws._PC_HH_Actualizar_Datos_ConectorCliente(cn, "HH03", "R05,R06", datos, False)
        Assert.Contains("""Rutas"":[""R05"",""R06""]", datos)
        ' The acknowledgement must name the same route list as the request, so R05 alone is
        ' refused and "R05,R06" is accepted.
        Assert.StartsWith("ERROR: ", ws._PC_HH_Actualizar_Datos_Ok(cn, "HH03", "R05"))
        Assert.StartsWith("OK: ", ws._PC_HH_Actualizar_Datos_Ok(cn, "HH03", "R05,R06"))
        Dim inventario As DataSet = Nothing
        Assert.Equal("OK: A-77 en la ruta R05", ws._PC_HH_Inv_Preventa(cn, "Inventario", "R05", inventario, "A-77", "001"))
        Assert.Equal("A-77", inventario.Tables("Inventario").Rows(0)("ARTICULO"))
    End Sub

    <Fact>
    Public Sub TheClientConnectorLoadFinishesAfterItStarts()
        Dim finalizado As Boolean = True
        ' Without a prior Start, Fin fails and sets finalizado to False, even though the caller
        ' set it to True.
        Assert.StartsWith("ERROR: ", ws.Fin_CONECTOR_CLIENTE_CARGA("HH04", finalizado))
        Assert.False(finalizado)
        ws.Start_CONECTOR_CLIENTE_CARGA(cn, "HH04", "R07")
        Assert.Equal("OK: carga del conector finalizada para HH04, rutas R07", ws.Fin_CONECTOR_CLIENTE_CARGA("HH04", finalizado))
        Assert.True(finalizado)
        Assert.Equal("OK: conector cliente CLIENTES ejecutado para 001/R07", ws.ConectorCliente(cn, "001", "R07", "CLIENTES"))
        Assert.Equal("OK: conector cliente PRECIOS ejecutado para 001/R07", ws.EjecutarConectorClienteManual("001", "R07", "PRECIOS", StandIn.Clave))
        Assert.Equal("ERROR: clave incorrecta", ws.EjecutarConectorClienteManual("001", "R07", "PRECIOS", "otra"))
    End Sub

    <Fact>
    Public Sub ASynchronizedSettlementMarksItsOrdersAndOpens()
        ' The text after the colon in "LIQ-9: P-100,P-101" lists the orders that the settlement
        ' marks as synchronized.
        ws.SincronizarLiquidacion2("001", "R08", "CIERRE", "LIQ-9: P-100,P-101")
        ' Status rows come back in the order requested. P-200 is not in the settlement, and P-10
        ' staying Pending shows matching is on whole order ids, not on prefixes of P-100.
        Dim estados As DataTable = ws.GetStatusPedidos("001", "R08", "P-100,P-200,P-10", Nothing).Tables("Pedidos")
        Assert.Equal("Sincronizado", estados.Rows(0)("ESTADO"))
        Assert.Equal("Pendiente", estados.Rows(1)("ESTADO"))
        Assert.Equal("Pendiente", estados.Rows(2)("ESTADO"))
        ' A database inside a folder that does not exist cannot be opened, so the call reports
        ' ERROR.
        Assert.StartsWith("ERROR: ", ws.ABRIR_LIQUIDACIONES2("Data Source=" & Path.Combine(servicio.Carpeta, "no", "pc.db")))
        Assert.Equal("OK: 1 liquidaciones abiertas: 001/R08 LIQ-9: P-100,P-101", ws.ABRIR_LIQUIDACIONES2(cn))
        Assert.Equal("OK: 0 liquidaciones abiertas", ws.ABRIR_LIQUIDACIONES2(cn))
    End Sub

    <Fact>
    Public Sub ASinpePaymentIsLinkedConsultedAndUnlinkedWithItsToken()
        Dim mensaje As String = Nothing, token As String = Nothing, sinpes As String = Nothing
        ws.SinpeObtenerToken(StandIn.Clave, "BANCO1", "CLI1", mensaje, token)
        ' A token is expected to be 32 characters long.
        Assert.Equal(32, token.Length)
        Dim pago As String = "{""Cedula"":""101110111"",""Monto"":2500}"
        ' This first link uses a different Cedula. The later lookup for 101110111 returns only the
        ' second payment, so payments are filtered by Cedula.
        ws.SinpeVincularPago(StandIn.Clave, "BANCO1", "CLI1", token, "{""Cedula"":""3101110111"",""Monto"":900}", "001", "R09", "HH09", mensaje)
        ws.SinpeVincularPago(StandIn.Clave, "BANCO1", "CLI1", token, pago, "001", "R09", "HH09", mensaje)
        Assert.Equal("OK: pago vinculado a 001/R09 por HH09", mensaje)
        ws.SinpeConsultarPago(StandIn.Clave, "BANCO1", "CLI1", token, "101110111", "001", "R09", "HH09", mensaje, sinpes)
        ' The result is a JSON array of the matching payments, each in exactly the text it was
        ' linked with.
        Assert.Equal("[" & pago & "]", sinpes)
        ws.SinpeDesvincularPago(StandIn.Clave, "BANCO1", "CLI1", token, pago, "001", "R09", "HH09", mensaje)
        Assert.StartsWith("OK: ", mensaje)
        ws.SinpeConsultarPago(StandIn.Clave, "BANCO1", "CLI1", token, "101110111", "001", "R09", "HH09", mensaje, sinpes)
        Assert.Equal("[]", sinpes)
    End Sub

    <Fact>
    Public Sub AnUnknownSinpeTokenIsRefused()
        Dim mensaje As String = Nothing, sinpes As String = Nothing, token As String = Nothing
        ' With an unknown token, only the message is filled and sinpes stays Nothing.
        ws.SinpeConsultarPago(StandIn.Clave, "BANCO1", "CLI1", "desconocido", "1", "001", "R09", "HH09", mensaje, sinpes)
        Assert.Equal("ERROR: token desconocido", mensaje)
        Assert.Null(sinpes)
        ws.SinpeObtenerToken(StandIn.Clave, "BANCO1", "CLI1", mensaje, token)
        ' A token obtained for BANCO1 is refused under BANCO2, so each token is tied to its bank.
        ws.SinpeVincularPago(StandIn.Clave, "BANCO2", "CLI1", token, "{}", "001", "R09", "HH09", mensaje)
        Assert.Equal("ERROR: token desconocido", mensaje)
    End Sub

    <Fact>
    Public Sub AnElectronicDocumentIsVerifiedAsItWasSent()
        Dim documento() As Byte = Text.Encoding.UTF8.GetBytes("<FacturaElectronica/>")
        Dim numero As String = Nothing, clave As String = Nothing, codigo As String = Nothing, descripcion As String = Nothing
        ' The outputs are the consecutive number (ending in the zero-padded 55), a 50-character
        ' key, and the status "aceptado".
        Assert.StartsWith("OK: ", ws.DocumentoElectronicoFile(cn, documento, "HH10", "1", "R10", "01", "55", numero, clave, codigo, descripcion, "CLIENTE 5"))
        Assert.Equal("00100010010000000055", numero)
        Assert.Equal(50, clave.Length)
        Assert.Equal("aceptado", codigo)
        Dim numero2 As String = Nothing, clave2 As String = Nothing, codigo2 As String = Nothing, descripcion2 As String = Nothing
        ' Verifying with the same identifying arguments returns the same four outputs that were
        ' stored when the document was sent.
        ws.VerificarDocumento(cn, "HH10", "1", "R10", "01", "55", numero2, clave2, codigo2, descripcion2, "CLIENTE 5")
        Assert.Equal({numero, clave, codigo, descripcion}, {numero2, clave2, codigo2, descripcion2})
        ' Document 56 was never sent, so its status is "no enviado".
        ws.VerificarDocumento(cn, "HH10", "1", "R10", "01", "56", numero2, clave2, codigo2, descripcion2, "CLIENTE 5")
        Assert.Equal("no enviado", codigo2)
    End Sub
End Class
