''' <summary>
''' The endpoint comes from My.Settings, and the local-URL rule decides the default
''' credentials until they are set by hand.
''' </summary>
Public Class EndpointTests

    <Fact>
    Public Sub NewServiceTakesTheSettingsUrlWithDefaultCredentials()
        ' The constructor takes its URL from My.Settings, and with that localhost URL the default
        ' credentials start out on.
        Dim ws As New Service()
        Assert.Equal("http://localhost:8080/Service.asmx", ws.Url)
        Assert.True(ws.UseDefaultCredentials)
    End Sub

    <Theory>
    <InlineData("http://localhost:80/Service.asmx")>
    <InlineData("http://backoffice.invalid:8080/Service.asmx")>
    Public Sub LeavingTheLocalUrlClearsTheCredentials(url As String)
        Dim ws As New Service()
        ' Either URL, port 80 on localhost or another host, must switch the default credentials
        ' off.
        ws.Url = url
        Assert.False(ws.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub AnotherLocalUrlKeepsTheCredentials()
        Dim ws As New Service()
        ' The hostname check ignores case: LOCALHOST on another port keeps the credentials on.
        ws.Url = "http://LOCALHOST:9090/Service.asmx"
        Assert.True(ws.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub CredentialsSetByHandSurviveAMoveToAnotherHost()
        Dim ws As New Service()
        ' Setting the property by hand, even to its current value, pins it so that later URL
        ' changes leave it alone.
        ws.UseDefaultCredentials = True
        ws.Url = "http://backoffice.invalid/Service.asmx"
        Assert.True(ws.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub ClearedCredentialsStayOffWhenTheUrlTurnsLocalAgain()
        Dim ws As New Service()
        ws.Url = "http://backoffice.invalid/Service.asmx"
        ' Returning to the settings URL does not restore credentials that an earlier non-local URL
        ' cleared.
        ws.Url = "http://localhost:8080/Service.asmx"
        Assert.False(ws.UseDefaultCredentials)
    End Sub
End Class
