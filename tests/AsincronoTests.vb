Imports System.Threading

''' <summary>The XxxAsync forms raise XxxCompleted with the outputs, the error or the cancellation.</summary>
<Collection("Stand-in")>
Public Class AsincronoTests

    Private ReadOnly servicio As StandIn

    Public Sub New(ByVal servicio As StandIn)
        Me.servicio = servicio
    End Sub

    <Fact>
    Public Sub ACompletedEventCarriesTheOutputsAndTheUserState()
        Dim ws As Service = servicio.Cliente()
        ' Each test names its own database file in the shared folder, so tables do not collide
        ' across tests.
        Dim cn As String = servicio.Conexion("asincrono")
        ' The table is created synchronously first, so it exists before the asynchronous insert
        ' runs.
        ws.EjecutarQuery(cn, "CREATE TABLE T (A INTEGER)", StandIn.Clave)
        Dim recibido As EjecutarQuery2CompletedEventArgs = Nothing
        ' The Completed handler may run on another thread, so the test blocks on this event
        ' instead of reading recibido straight away.
        Dim listo As New ManualResetEvent(False)
        AddHandler ws.EjecutarQuery2Completed, Sub(s, e)
                                                   recibido = e
                                                   listo.Set()
                                               End Sub
        ' The 0 fills the ByRef row-count slot, whose output returns as RegAfectados. "lote 1" is
        ' the user state and comes back unchanged.
        ws.EjecutarQuery2Async(cn, "INSERT INTO T VALUES (1), (2), (3)", StandIn.Clave, 0, "lote 1")
        ' The ten-second limit makes a lost event fail the test instead of hanging it.
        Assert.True(listo.WaitOne(10000))
        Assert.Equal("lote 1", recibido.UserState)
        Assert.Equal(3, recibido.RegAfectados)
        Assert.Equal("OK: 3 registros afectados", recibido.Result)
    End Sub

    <Fact>
    Public Sub AFailedCallSetsErrorAndItsResultThrows()
        Dim ws As Service = servicio.Cliente()
        Dim recibido As DownloadFileCompletedEventArgs = Nothing
        Dim listo As New ManualResetEvent(False)
        AddHandler ws.DownloadFileCompleted, Sub(s, e)
                                                 recibido = e
                                                 listo.Set()
                                             End Sub
        ws.DownloadFileAsync("no-existe.txt", "descarga")
        Assert.True(listo.WaitOne(10000))
        ' The fault is not thrown here; it is delivered in e.Error.
        Assert.IsType(Of Web.Services.Protocols.SoapException)(recibido.Error)
        Assert.Equal("descarga", recibido.UserState)
        ' Once Error is set, reading Result throws a TargetInvocationException that wraps the
        ' fault.
        Assert.Throws(Of Reflection.TargetInvocationException)(Function() recibido.Result)
    End Sub

    <Fact>
    Public Sub CancelAsyncEndsACallWithCancelledAndTheServiceGoesOn()
        Dim ws As Service = servicio.Cliente()
        Dim recibido As GetScalarCompletedEventArgs = Nothing
        Dim listo As New ManualResetEvent(False)
        AddHandler ws.GetScalarCompleted, Sub(s, e)
                                              recibido = e
                                              listo.Set()
                                          End Sub
        Dim lenta As String = "WITH RECURSIVE c(x) AS (SELECT 1 UNION ALL SELECT x + 1 FROM c WHERE x < 5000000) SELECT COUNT(*) FROM c"
        ' The user state "lenta" is also the key that CancelAsync uses to find this call.
        ws.GetScalarAsync(servicio.Conexion("lenta"), lenta, Nothing, "lenta")
        ws.CancelAsync("lenta")
        Assert.True(listo.WaitOne(10000))
        Assert.True(recibido.Cancelled)
        ' When Cancelled is set, Result throws InvalidOperationException instead of returning a
        ' value.
        Assert.Throws(Of InvalidOperationException)(Function() recibido.Result)
        ' After a pause, the test checks that the server still answers once the client has dropped
        ' the slow call.
        Thread.Sleep(3000)
        Assert.StartsWith("OK ", ws._TestURL())
    End Sub
End Class
