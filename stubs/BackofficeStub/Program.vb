' STAND-IN for the back-office SOAP service, which can't be had here. It is not the real service:
' it listens with HttpListener, reads SOAP 1.1 document/literal wrapped requests in the namespace
' http://tempuri.org/, calls the method of Operaciones named by the body's element with the
' parameters read by their element names, and answers <OpResponse> with OpResult and every ByRef
' parameter. An exception is answered as a SOAP 1.1 Fault with HTTP 500.
' Start: mono BackofficeStub.exe [prefix]   (default prefix http://localhost:8080/)
Imports System.Reflection

Module Program

    Const Ns As String = "http://tempuri.org/"
    Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Private ReadOnly operaciones As New Operaciones()

    Sub Main(ByVal args() As String)
        Dim prefix As String = If(args.Length > 0, args(0), "http://localhost:8080/")
        Dim listener As New HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        Console.WriteLine("Back-office stand-in listening on " & prefix)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Atender(context))
        Loop
    End Sub

    Private Sub Atender(ByVal context As HttpListenerContext)
        Dim respuesta As String
        Dim estado As HttpStatusCode = HttpStatusCode.OK
        Try
            respuesta = Responder(context.Request.InputStream)
        Catch ex As Exception
            Dim causa As Exception = If(TypeOf ex Is TargetInvocationException AndAlso ex.InnerException IsNot Nothing, ex.InnerException, ex)
            estado = HttpStatusCode.InternalServerError
            respuesta = "<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & Security.SecurityElement.Escape(causa.Message) & "</faultstring><detail /></soap:Fault>"
        End Try
        Dim cuerpo() As Byte = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body>" & respuesta & "</soap:Body></soap:Envelope>")
        Try
            context.Response.StatusCode = estado
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.ContentLength64 = cuerpo.Length
            context.Response.OutputStream.Write(cuerpo, 0, cuerpo.Length)
            context.Response.Close()
        Catch ex As Exception
            ' The client went away (CancelAsync closes its socket): keep serving the others.
            context.Response.Abort()
        End Try
    End Sub

    ''' <summary>Runs the operation of one request and returns the body of its response.</summary>
    Private Function Responder(ByVal entrada As Stream) As String
        Dim doc As New XmlDocument()
        doc.Load(entrada)
        Dim body As XmlElement = CType(doc.GetElementsByTagName("Body", SoapNs)(0), XmlElement)
        Dim pedido As XmlElement = body.ChildNodes.OfType(Of XmlElement)().First()
        Dim metodo As MethodInfo = GetType(Operaciones).GetMethod(pedido.LocalName, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
        If metodo Is Nothing Then Throw New NotSupportedException("Operación desconocida: " & pedido.LocalName)
        Dim parametros() As ParameterInfo = metodo.GetParameters()
        Dim valores(parametros.Length - 1) As Object
        For i As Integer = 0 To parametros.Length - 1
            Dim tipo As Type = Tipo_De(parametros(i))
            Dim nombre As String = parametros(i).Name
            Dim elemento As XmlElement = pedido.ChildNodes.OfType(Of XmlElement)().FirstOrDefault(Function(e) e.LocalName = nombre)
            If elemento IsNot Nothing Then
                valores(i) = Serializador(tipo, nombre).Deserialize(New XmlNodeReader(elemento))
            ElseIf tipo.IsValueType Then
                valores(i) = Activator.CreateInstance(tipo)
            End If
        Next
        Dim resultado As Object = metodo.Invoke(operaciones, valores)
        Dim salida As New Text.StringBuilder("<" & metodo.Name & "Response xmlns=""" & Ns & """>")
        If metodo.ReturnType IsNot GetType(Void) Then salida.Append(Escribir(metodo.ReturnType, metodo.Name & "Result", resultado))
        For i As Integer = 0 To parametros.Length - 1
            If parametros(i).ParameterType.IsByRef Then salida.Append(Escribir(Tipo_De(parametros(i)), parametros(i).Name, valores(i)))
        Next
        Return salida.Append("</" & metodo.Name & "Response>").ToString()
    End Function

    Private Function Tipo_De(ByVal parametro As ParameterInfo) As Type
        Return If(parametro.ParameterType.IsByRef, parametro.ParameterType.GetElementType(), parametro.ParameterType)
    End Function

    Private ReadOnly serializadores As New Dictionary(Of String, XmlSerializer)

    Private Function Serializador(ByVal tipo As Type, ByVal nombre As String) As XmlSerializer
        SyncLock serializadores
            Dim clave As String = tipo.FullName & "|" & nombre
            If Not serializadores.ContainsKey(clave) Then serializadores(clave) = New XmlSerializer(tipo, New XmlRootAttribute(nombre) With {.Namespace = Ns})
            Return serializadores(clave)
        End SyncLock
    End Function

    ''' <summary>One element of the response, written to a StringWriter (Mono's XDocument writer can't write base64).</summary>
    Private Function Escribir(ByVal tipo As Type, ByVal nombre As String, ByVal valor As Object) As String
        If valor Is Nothing Then Return ""
        Dim texto As New StringWriter()
        Using escritor As XmlWriter = XmlWriter.Create(texto, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            Serializador(tipo, nombre).Serialize(escritor, valor)
        End Using
        Return texto.ToString()
    End Function
End Module
