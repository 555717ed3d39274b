' Wraps a SOAP web service in the Service class, which inherits SoapHttpClientProtocol. Each
' remote operation gets a blocking method that calls Invoke, two ...Async overloads that call
' InvokeAsync, and a private handler that raises a matching ...Completed event. Blocking methods
' pack their arguments into an object array in declared order. The base class returns an array
' holding the return value first, if any, then the ByRef parameters, which the method copies back
' to the caller. The endpoint comes from application settings in the constructor, and a private
' flag links the Url and UseDefaultCredentials properties so that default credentials switched on
' automatically for a localhost endpoint are dropped when the URL moves elsewhere.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The binding attribute names the SOAP binding and the namespace that the SoapDocumentMethod
''' attributes below also use for request and response elements, so changing one without the others
''' stops the XML from matching the service contract. DebuggerStepThrough makes the debugger step
''' over these members instead of into them. The base class supplies Invoke, InvokeAsync,
''' CancelAsync, Url and the credential handling that the members below rely on.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://tempuri.org/")>  _
Public Class Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each ...OperationCompleted field caches the delegate passed to InvokeAsync for one
    ''' operation. It starts as Nothing and is filled the first time that operation's full Async
    ''' overload runs, so one delegate per client object is reused for all later calls.
    ''' </summary>
    Private SinpeObtenerTokenOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SinpeConsultarPagoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SinpeVincularPagoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SinpeDesvincularPagoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Fields for operations whose names begin with an underscore keep that underscore, and the
    ''' handler each one points to is named On plus the operation name, for example
    ''' On_TestURLOperationCompleted.
    ''' </summary>
    Private _TestURLOperationCompleted As System.Threading.SendOrPostCallback
    
    Private _TestDataBaseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EjecutarQueryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EjecutarQuery2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetScalarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDataJasonOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Version_HH_3600 has neither a return value nor ByRef parameters, so the handler this field
    ''' points to can report only error, cancellation and user state, and never reply values.
    ''' </summary>
    Private Version_HH_3600OperationCompleted As System.Threading.SendOrPostCallback
    
    Private _CARGAOperationCompleted As System.Threading.SendOrPostCallback
    
    Private _PC_HHOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DecargaParcialTestOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DecargaParcialFileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DecargaParcialFileConectorClienteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DecargaParcialFileVerificaLicenciaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ConectorClienteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private _DESCARGAOperationCompleted As System.Threading.SendOrPostCallback
    
    Private _PC_HH_Recarga_InvOperationCompleted As System.Threading.SendOrPostCallback
    
    Private _PC_HH_Recarga_Inv_OkOperationCompleted As System.Threading.SendOrPostCallback
    
    Private _PC_HH_Actualizar_DatosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private _PC_HH_Actualizar_Datos_ConectorClienteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private _PC_HH_Actualizar_Datos_OkOperationCompleted As System.Threading.SendOrPostCallback
    
    Private _PC_HH_Inv_PreventaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Start_CONECTOR_CLIENTE_CARGAOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Fin_CONECTOR_CLIENTE_CARGAOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EjecutarConectorClienteManualOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SincronizarLiquidacion2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetStatusPedidosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadFileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFileListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DownloadFileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UPGRADE_APPOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadFileAppOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DocumentoElectronicoFileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private VerificarDocumentoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CopiarFileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SubirFileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPathURL_IISOperationCompleted As System.Threading.SendOrPostCallback
    
    Private TraerLogDescargaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EnviosPorChequearOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABRIR_LIQUIDACIONES2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Records whether UseDefaultCredentials was set by a caller (True) or switched on by the
    ''' constructor only because the endpoint was a localhost one (False). The Url setter reads it
    ''' so that it undoes only the automatic choice and never one a caller made.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' Assigning Me.Url runs the shadowing setter below. The flag is still False at this point,
        ' so the setter's reset branch can fire only if the previous base URL was itself a
        ' localhost one; the branch below then decides credentials from the new value.
        Me.Url = Global.ActualizarArchivos.wsActualizarBackoffice.My.MySettings.Default.ActualizarArchivos_wsActualizarBackoffice_Service
        ' Worked case: a settings value pointing at localhost with port 8080 makes the check
        ' return True, so default credentials are switched on. A remote host, or localhost on the
        ' default port 80, takes the Else branch instead.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            ' Assigning through Me.UseDefaultCredentials runs the shadowing setter, which sets the
            ' flag to True. The next line puts it back to False, so these two lines must stay in
            ' this order or the automatic choice would look explicit.
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For a non-local endpoint the base default for UseDefaultCredentials is left as it
            ' is. Marking the setting explicit means a later change of Url will not touch it.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows hides the base Url by name instead of overriding it. This setter therefore runs only
    ''' when the object is used through a Service reference; code that holds it as
    ''' SoapHttpClientProtocol or another base type sets the base URL directly and skips the
    ''' credential reset.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' All three conditions must hold: the current base URL is localhost with port 1024 or
            ' above, credentials were switched on automatically, and the new URL is not such a
            ' localhost one. Example: moving from localhost port 8080 to a named remote host turns
            ' default credentials off, while moving from localhost 8080 to localhost 9090 leaves
            ' them on.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writes MyBase.UseDefaultCredentials instead of the shadowing property so the
                ' flag stays False. Going through Me would mark the reset as an explicit caller
                ' choice and block later automatic handling.
                MyBase.UseDefaultCredentials = false
            End If
            ' Stored last because the condition above has to read the previous URL from
            ' MyBase.Url.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Any assignment through this property marks the setting as explicit, even one that repeats
    ''' the current value, and after that the Url setter never changes it.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    '''<remarks/>
    Public Event SinpeObtenerTokenCompleted As SinpeObtenerTokenCompletedEventHandler
    
    '''<remarks/>
    Public Event SinpeConsultarPagoCompleted As SinpeConsultarPagoCompletedEventHandler
    
    '''<remarks/>
    Public Event SinpeVincularPagoCompleted As SinpeVincularPagoCompletedEventHandler
    
    '''<remarks/>
    Public Event SinpeDesvincularPagoCompleted As SinpeDesvincularPagoCompletedEventHandler
    
    '''<remarks/>
    Public Event _TestURLCompleted As ActualizarArchivos.wsActualizarBackoffice._TestURLCompletedEventHandler
    
    '''<remarks/>
    Public Event _TestDataBaseCompleted As ActualizarArchivos.wsActualizarBackoffice._TestDataBaseCompletedEventHandler
    
    '''<remarks/>
    Public Event EjecutarQueryCompleted As EjecutarQueryCompletedEventHandler
    
    '''<remarks/>
    Public Event EjecutarQuery2Completed As EjecutarQuery2CompletedEventHandler
    
    '''<remarks/>
    Public Event GetScalarCompleted As GetScalarCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDataJasonCompleted As GetDataJasonCompletedEventHandler
    
    '''<remarks/>
    Public Event Version_HH_3600Completed As Version_HH_3600CompletedEventHandler
    
    '''<remarks/>
    Public Event _CARGACompleted As ActualizarArchivos.wsActualizarBackoffice._CARGACompletedEventHandler
    
    '''<remarks/>
    Public Event _PC_HHCompleted As _PC_HHCompletedEventHandler
    
    '''<remarks/>
    Public Event DecargaParcialTestCompleted As DecargaParcialTestCompletedEventHandler
    
    '''<remarks/>
    Public Event DecargaParcialFileCompleted As DecargaParcialFileCompletedEventHandler
    
    '''<remarks/>
    Public Event DecargaParcialFileConectorClienteCompleted As DecargaParcialFileConectorClienteCompletedEventHandler
    
    '''<remarks/>
    Public Event DecargaParcialFileVerificaLicenciaCompleted As DecargaParcialFileVerificaLicenciaCompletedEventHandler
    
    '''<remarks/>
    Public Event ConectorClienteCompleted As ConectorClienteCompletedEventHandler
    
    '''<remarks/>
    Public Event _DESCARGACompleted As ActualizarArchivos.wsActualizarBackoffice._DESCARGACompletedEventHandler
    
    '''<remarks/>
    Public Event _PC_HH_Recarga_InvCompleted As _PC_HH_Recarga_InvCompletedEventHandler
    
    '''<remarks/>
    Public Event _PC_HH_Recarga_Inv_OkCompleted As _PC_HH_Recarga_Inv_OkCompletedEventHandler
    
    '''<remarks/>
    Public Event _PC_HH_Actualizar_DatosCompleted As _PC_HH_Actualizar_DatosCompletedEventHandler
    
    '''<remarks/>
    Public Event _PC_HH_Actualizar_Datos_ConectorClienteCompleted As _PC_HH_Actualizar_Datos_ConectorClienteCompletedEventHandler
    
    '''<remarks/>
    Public Event _PC_HH_Actualizar_Datos_OkCompleted As _PC_HH_Actualizar_Datos_OkCompletedEventHandler
    
    '''<remarks/>
    Public Event _PC_HH_Inv_PreventaCompleted As _PC_HH_Inv_PreventaCompletedEventHandler
    
    '''<remarks/>
    Public Event Start_CONECTOR_CLIENTE_CARGACompleted As Start_CONECTOR_CLIENTE_CARGACompletedEventHandler
    
    '''<remarks/>
    Public Event Fin_CONECTOR_CLIENTE_CARGACompleted As Fin_CONECTOR_CLIENTE_CARGACompletedEventHandler
    
    '''<remarks/>
    Public Event EjecutarConectorClienteManualCompleted As EjecutarConectorClienteManualCompletedEventHandler
    
    '''<remarks/>
    Public Event SincronizarLiquidacion2Completed As SincronizarLiquidacion2CompletedEventHandler
    
    '''<remarks/>
    Public Event GetStatusPedidosCompleted As GetStatusPedidosCompletedEventHandler
    
    '''<remarks/>
    Public Event UploadFileCompleted As UploadFileCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFileListCompleted As GetFileListCompletedEventHandler
    
    '''<remarks/>
    Public Event DownloadFileCompleted As DownloadFileCompletedEventHandler
    
    '''<remarks/>
    Public Event UPGRADE_APPCompleted As UPGRADE_APPCompletedEventHandler
    
    '''<remarks/>
    Public Event UploadFileAppCompleted As UploadFileAppCompletedEventHandler
    
    '''<remarks/>
    Public Event DocumentoElectronicoFileCompleted As DocumentoElectronicoFileCompletedEventHandler
    
    '''<remarks/>
    Public Event VerificarDocumentoCompleted As VerificarDocumentoCompletedEventHandler
    
    '''<remarks/>
    Public Event CopiarFileCompleted As CopiarFileCompletedEventHandler
    
    '''<remarks/>
    Public Event SubirFileCompleted As SubirFileCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPathURL_IISCompleted As GetPathURL_IISCompletedEventHandler
    
    '''<remarks/>
    Public Event TraerLogDescargaCompleted As TraerLogDescargaCompletedEventHandler
    
    '''<remarks/>
    Public Event EnviosPorChequearCompleted As EnviosPorChequearCompletedEventHandler
    
    '''<remarks/>
    Public Event ABRIR_LIQUIDACIONES2Completed As ABRIR_LIQUIDACIONES2CompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SinpeObtenerToken", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SinpeObtenerToken(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByRef mensaje As String, ByRef Token As String)
        ' Invoke blocks until the reply is parsed. Its first argument must equal this method's own
        ' name, because the base class reads this method's SoapDocumentMethod attribute and
        ' parameter list by that name, and the array must follow the declared parameter order.
        ' mensaje and Token are ByRef, so they are also sent in the request with whatever values
        ' they hold on entry.
        Dim results() As Object = Me.Invoke("SinpeObtenerToken", New Object() {Clave, Banco, Cliente, mensaje, Token})
        ' With no return value, the reply array holds only the ByRef values in declared order:
        ' index 0 is mensaje and index 1 is Token. A SOAP fault makes Invoke throw before this
        ' line, so neither argument is changed.
        mensaje = CType(results(0),String)
        Token = CType(results(1),String)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SinpeObtenerTokenAsync(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal mensaje As String, ByVal Token As String)
        ' Passes Nothing as userState, so a handler cannot tell this call apart from other calls
        ' started without a state object.
        Me.SinpeObtenerTokenAsync(Clave, Banco, Cliente, mensaje, Token, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SinpeObtenerTokenAsync(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal mensaje As String, ByVal Token As String, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call of this operation and kept in the
        ' field, so later calls reuse it instead of allocating a new one. AddressOf binds it to
        ' this instance, so completions raise this object's event.
        If (Me.SinpeObtenerTokenOperationCompleted Is Nothing) Then
            Me.SinpeObtenerTokenOperationCompleted = AddressOf Me.OnSinpeObtenerTokenOperationCompleted
        End If
        ' Returns at once. The ByVal copies of mensaje and Token are sent as the in-out elements,
        ' but nothing is written back to caller variables; their reply values arrive in the
        ' Results array of the event args. The base class captures the caller's synchronization
        ' context when the call starts, so with a UI context the completion runs back on that
        ' thread.
        Me.InvokeAsync("SinpeObtenerToken", New Object() {Clave, Banco, Cliente, mensaje, Token}, Me.SinpeObtenerTokenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion target for SinpeObtenerToken calls. It runs whether the call succeeded, faulted
    ''' or was cancelled, and arg is the InvokeCompletedEventArgs built by the base class.
    ''' </summary>
    Private Sub OnSinpeObtenerTokenOperationCompleted(ByVal arg As Object)
        ' SinpeObtenerTokenCompletedEvent is the hidden field Visual Basic keeps behind the event.
        ' It is Nothing until a handler is added, so this test skips building the args object when
        ' nobody listens.
        If (Not (Me.SinpeObtenerTokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through unchanged. After a fault or a
            ' cancellation the results array carries no reply values, so handlers should test
            ' Error and Cancelled before reading anything else.
            RaiseEvent SinpeObtenerTokenCompleted(Me, New SinpeObtenerTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SinpeConsultarPago", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SinpeConsultarPago(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal token As String, ByVal CEDULA As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal HHID As String, ByRef mensaje As String, ByRef Sinpes As String)
        ' Eight ByVal strings are followed by the ByRef mensaje and Sinpes, ten request elements
        ' in all. In the wrapped literal style each element is named after its parameter, so
        ' renaming a parameter changes the XML sent.
        Dim results() As Object = Me.Invoke("SinpeConsultarPago", New Object() {Clave, Banco, Cliente, token, CEDULA, COD_CIA, RUTA, HHID, mensaje, Sinpes})
        ' Only ByRef values come back, so the indexes start at 0 regardless of where these
        ' parameters sit among the ten: mensaje is results(0) and Sinpes is results(1).
        mensaje = CType(results(0),String)
        Sinpes = CType(results(1),String)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SinpeConsultarPagoAsync(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal token As String, ByVal CEDULA As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal HHID As String, ByVal mensaje As String, ByVal Sinpes As String)
        ' Forwards with userState Nothing; use the longer overload when the results of several
        ' SinpeConsultarPago calls in flight must be told apart.
        Me.SinpeConsultarPagoAsync(Clave, Banco, Cliente, token, CEDULA, COD_CIA, RUTA, HHID, mensaje, Sinpes, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SinpeConsultarPagoAsync(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal token As String, ByVal CEDULA As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal HHID As String, ByVal mensaje As String, ByVal Sinpes As String, ByVal userState As Object)
        ' If two threads make the first call at the same time, both may create a delegate. Either
        ' one works, since both point to the same handler on this instance.
        If (Me.SinpeConsultarPagoOperationCompleted Is Nothing) Then
            Me.SinpeConsultarPagoOperationCompleted = AddressOf Me.OnSinpeConsultarPagoOperationCompleted
        End If
        ' mensaje and Sinpes are sent with the values given here. Their replies appear at Results
        ' indexes 0 and 1 of the completed event, not in caller variables.
        Me.InvokeAsync("SinpeConsultarPago", New Object() {Clave, Banco, Cliente, token, CEDULA, COD_CIA, RUTA, HHID, mensaje, Sinpes}, Me.SinpeConsultarPagoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handlers cast arg to InvokeCompletedEventArgs because a SendOrPostCallback receives only an
    ''' Object. The base class passes that type for InvokeAsync completions.
    ''' </summary>
    Private Sub OnSinpeConsultarPagoOperationCompleted(ByVal arg As Object)
        If (Not (Me.SinpeConsultarPagoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SinpeConsultarPagoCompleted(Me, New SinpeConsultarPagoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SinpeVincularPago", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SinpeVincularPago(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal token As String, ByVal jsonConsultaPago As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal HHID As String, ByRef mensaje As String)
        ' Eight inputs and one ByRef mensaje, so the reply array has a single element.
        Dim results() As Object = Me.Invoke("SinpeVincularPago", New Object() {Clave, Banco, Cliente, token, jsonConsultaPago, COD_CIA, RUTA, HHID, mensaje})
        ' If the reply leaves the value out, the slot is Nothing and mensaje becomes Nothing.
        ' CType to String does not throw on Nothing.
        mensaje = CType(results(0),String)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SinpeVincularPagoAsync(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal token As String, ByVal jsonConsultaPago As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal HHID As String, ByVal mensaje As String)
        Me.SinpeVincularPagoAsync(Clave, Banco, Cliente, token, jsonConsultaPago, COD_CIA, RUTA, HHID, mensaje, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SinpeVincularPagoAsync(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal token As String, ByVal jsonConsultaPago As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal HHID As String, ByVal mensaje As String, ByVal userState As Object)
        If (Me.SinpeVincularPagoOperationCompleted Is Nothing) Then
            Me.SinpeVincularPagoOperationCompleted = AddressOf Me.OnSinpeVincularPagoOperationCompleted
        End If
        ' jsonConsultaPago is sent as an ordinary string element. The XML serializer escapes
        ' markup characters such as angle brackets and ampersands, so no extra encoding is needed
        ' here.
        Me.InvokeAsync("SinpeVincularPago", New Object() {Clave, Banco, Cliente, token, jsonConsultaPago, COD_CIA, RUTA, HHID, mensaje}, Me.SinpeVincularPagoOperationCompleted, userState)
    End Sub
    
    Private Sub OnSinpeVincularPagoOperationCompleted(ByVal arg As Object)
        If (Not (Me.SinpeVincularPagoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SinpeVincularPagoCompleted(Me, New SinpeVincularPagoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SinpeDesvincularPago", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SinpeDesvincularPago(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal token As String, ByVal jsonConsultaPago As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal HHID As String, ByRef mensaje As String)
        ' Same parameter shape as SinpeVincularPago; only the operation name and the SOAP action
        ' in the attribute differ. When copying one into the other, both the attribute and the
        ' Invoke string must be changed together.
        Dim results() As Object = Me.Invoke("SinpeDesvincularPago", New Object() {Clave, Banco, Cliente, token, jsonConsultaPago, COD_CIA, RUTA, HHID, mensaje})
        mensaje = CType(results(0),String)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SinpeDesvincularPagoAsync(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal token As String, ByVal jsonConsultaPago As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal HHID As String, ByVal mensaje As String)
        Me.SinpeDesvincularPagoAsync(Clave, Banco, Cliente, token, jsonConsultaPago, COD_CIA, RUTA, HHID, mensaje, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SinpeDesvincularPagoAsync(ByVal Clave As String, ByVal Banco As String, ByVal Cliente As String, ByVal token As String, ByVal jsonConsultaPago As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal HHID As String, ByVal mensaje As String, ByVal userState As Object)
        If (Me.SinpeDesvincularPagoOperationCompleted Is Nothing) Then
            Me.SinpeDesvincularPagoOperationCompleted = AddressOf Me.OnSinpeDesvincularPagoOperationCompleted
        End If
        Me.InvokeAsync("SinpeDesvincularPago", New Object() {Clave, Banco, Cliente, token, jsonConsultaPago, COD_CIA, RUTA, HHID, mensaje}, Me.SinpeDesvincularPagoOperationCompleted, userState)
    End Sub
    
    Private Sub OnSinpeDesvincularPagoOperationCompleted(ByVal arg As Object)
        If (Not (Me.SinpeDesvincularPagoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SinpeDesvincularPagoCompleted(Me, New SinpeDesvincularPagoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/_TestURL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function _TestURL() As String
        ' New Object(-1) {} is a zero-length array, because Visual Basic array bounds are
        ' inclusive. The operation takes no parameters, so the request body is an empty wrapper
        ' element.
        Dim results() As Object = Me.Invoke("_TestURL", New Object(-1) {})
        ' A Function without ByRef parameters gets a one-element reply array, and slot 0 is the
        ' return value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub _TestURLAsync()
        Me._TestURLAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub _TestURLAsync(ByVal userState As Object)
        If (Me._TestURLOperationCompleted Is Nothing) Then
            Me._TestURLOperationCompleted = AddressOf Me.On_TestURLOperationCompleted
        End If
        Me.InvokeAsync("_TestURL", New Object(-1) {}, Me._TestURLOperationCompleted, userState)
    End Sub
    
    Private Sub On_TestURLOperationCompleted(ByVal arg As Object)
        If (Not (Me._TestURLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event-args type is given its namespace-qualified name here. Results has one
            ' element, the returned string.
            RaiseEvent _TestURLCompleted(Me, New ActualizarArchivos.wsActualizarBackoffice._TestURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/_TestDataBase", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function _TestDataBase(ByVal miConnString As String) As String
        ' miConnString is the only request element, and reply slot 0 holds the returned string.
        Dim results() As Object = Me.Invoke("_TestDataBase", New Object() {miConnString})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub _TestDataBaseAsync(ByVal miConnString As String)
        ' Forwards with a Nothing userState to the longer overload below.
        Me._TestDataBaseAsync(miConnString, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub _TestDataBaseAsync(ByVal miConnString As String, ByVal userState As Object)
        If (Me._TestDataBaseOperationCompleted Is Nothing) Then
            Me._TestDataBaseOperationCompleted = AddressOf Me.On_TestDataBaseOperationCompleted
        End If
        ' Several calls to this operation can be in flight on one client at once. Passing a
        ' distinct userState per call lets the completed handler match each reply to its request.
        Me.InvokeAsync("_TestDataBase", New Object() {miConnString}, Me._TestDataBaseOperationCompleted, userState)
    End Sub
    
    Private Sub On_TestDataBaseOperationCompleted(ByVal arg As Object)
        If (Not (Me._TestDataBaseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent _TestDataBaseCompleted(Me, New ActualizarArchivos.wsActualizarBackoffice._TestDataBaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EjecutarQuery", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EjecutarQuery(ByVal connection As String, ByVal query As String, ByVal Clave As String) As String
        ' connection, query and Clave go out as three string elements in that order, and the
        ' result is the single string in slot 0.
        Dim results() As Object = Me.Invoke("EjecutarQuery", New Object() {connection, query, Clave})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EjecutarQueryAsync(ByVal connection As String, ByVal query As String, ByVal Clave As String)
        Me.EjecutarQueryAsync(connection, query, Clave, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EjecutarQueryAsync(ByVal connection As String, ByVal query As String, ByVal Clave As String, ByVal userState As Object)
        If (Me.EjecutarQueryOperationCompleted Is Nothing) Then
            Me.EjecutarQueryOperationCompleted = AddressOf Me.OnEjecutarQueryOperationCompleted
        End If
        Me.InvokeAsync("EjecutarQuery", New Object() {connection, query, Clave}, Me.EjecutarQueryOperationCompleted, userState)
    End Sub
    
    Private Sub OnEjecutarQueryOperationCompleted(ByVal arg As Object)
        If (Not (Me.EjecutarQueryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' EjecutarQueryCompletedEventArgs receives the raw results array unchanged; its one
            ' element is the returned string.
            RaiseEvent EjecutarQueryCompleted(Me, New EjecutarQueryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EjecutarQuery2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EjecutarQuery2(ByVal connection As String, ByVal query As String, ByVal Clave As String, ByRef RegAfectados As Integer) As String
        ' RegAfectados is ByRef, so its incoming Integer is sent too. The reply holds the return
        ' value and then RegAfectados, at results(0) and results(1).
        Dim results() As Object = Me.Invoke("EjecutarQuery2", New Object() {connection, query, Clave, RegAfectados})
        ' The ByRef value is copied before the return. CType unboxes the Object to Integer, and
        ' under Visual Basic conversion rules a Nothing slot would become 0. Example: a reply
        ' array holding a string and 5 sets RegAfectados to 5 and returns that string.
        RegAfectados = CType(results(1),Integer)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EjecutarQuery2Async(ByVal connection As String, ByVal query As String, ByVal Clave As String, ByVal RegAfectados As Integer)
        Me.EjecutarQuery2Async(connection, query, Clave, RegAfectados, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EjecutarQuery2Async(ByVal connection As String, ByVal query As String, ByVal Clave As String, ByVal RegAfectados As Integer, ByVal userState As Object)
        If (Me.EjecutarQuery2OperationCompleted Is Nothing) Then
            Me.EjecutarQuery2OperationCompleted = AddressOf Me.OnEjecutarQuery2OperationCompleted
        End If
        ' RegAfectados is passed by value here, so its reply value comes back only inside the
        ' event args, at Results index 1.
        Me.InvokeAsync("EjecutarQuery2", New Object() {connection, query, Clave, RegAfectados}, Me.EjecutarQuery2OperationCompleted, userState)
    End Sub
    
    Private Sub OnEjecutarQuery2OperationCompleted(ByVal arg As Object)
        If (Not (Me.EjecutarQuery2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args object receives both slots: the returned string at 0 and the RegAfectados
            ' value at 1.
            RaiseEvent EjecutarQuery2Completed(Me, New EjecutarQuery2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetScalar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetScalar(ByVal StrConexion As String, ByVal query As String, ByRef mensaje As String) As Object
        ' mensaje is ByRef, so the reply has two slots: the return value at 0 and mensaje at 1.
        Dim results() As Object = Me.Invoke("GetScalar", New Object() {StrConexion, query, mensaje})
        mensaje = CType(results(1),String)
        ' The runtime type is whatever XML deserialization produced from the reply, so
        ' callers must test it before converting.
        Return results(0)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetScalarAsync(ByVal StrConexion As String, ByVal query As String, ByVal mensaje As String)
        Me.GetScalarAsync(StrConexion, query, mensaje, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetScalarAsync(ByVal StrConexion As String, ByVal query As String, ByVal mensaje As String, ByVal userState As Object)
        If (Me.GetScalarOperationCompleted Is Nothing) Then
            Me.GetScalarOperationCompleted = AddressOf Me.OnGetScalarOperationCompleted
        End If
        ' The mensaje given here is sent but never updated; its reply value lands in Results(1) of
        ' the completed event.
        Me.InvokeAsync("GetScalar", New Object() {StrConexion, query, mensaje}, Me.GetScalarOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetScalarOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetScalarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetScalarCompleted(Me, New GetScalarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataJason", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataJason(ByVal StrConexion As String, ByVal query As String, ByRef TablaJason As String) As String
        ' TablaJason is a ByRef string: the reply holds the returned string at index 0 and the new
        ' TablaJason at index 1. The incoming TablaJason text is sent as well, so a large leftover
        ' value makes the request larger.
        Dim results() As Object = Me.Invoke("GetDataJason", New Object() {StrConexion, query, TablaJason})
        TablaJason = CType(results(1),String)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataJasonAsync(ByVal StrConexion As String, ByVal query As String, ByVal TablaJason As String)
        Me.GetDataJasonAsync(StrConexion, query, TablaJason, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataJasonAsync(ByVal StrConexion As String, ByVal query As String, ByVal TablaJason As String, ByVal userState As Object)
        If (Me.GetDataJasonOperationCompleted Is Nothing) Then
            Me.GetDataJasonOperationCompleted = AddressOf Me.OnGetDataJasonOperationCompleted
        End If
        Me.InvokeAsync("GetDataJason", New Object() {StrConexion, query, TablaJason}, Me.GetDataJasonOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataJasonOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataJasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataJasonCompleted(Me, New GetDataJasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Version_HH_3600", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub Version_HH_3600()
        ' The Invoke result is ignored, because the operation returns nothing and has no ByRef
        ' parameters. A fault still throws from this call.
        Me.Invoke("Version_HH_3600", New Object(-1) {})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Version_HH_3600Async()
        Me.Version_HH_3600Async(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Version_HH_3600Async(ByVal userState As Object)
        If (Me.Version_HH_3600OperationCompleted Is Nothing) Then
            Me.Version_HH_3600OperationCompleted = AddressOf Me.OnVersion_HH_3600OperationCompleted
        End If
        Me.InvokeAsync("Version_HH_3600", New Object(-1) {}, Me.Version_HH_3600OperationCompleted, userState)
    End Sub
    
    Private Sub OnVersion_HH_3600OperationCompleted(ByVal arg As Object)
        If (Not (Me.Version_HH_3600CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no reply data to expose, a plain AsyncCompletedEventArgs is raised without any
            ' Results. Handlers can learn only whether the call failed or was cancelled.
            RaiseEvent Version_HH_3600Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/_CARGA", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function _CARGA(ByVal connection As String, ByVal HHID As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal fsArchivo() As Byte, ByVal Rutas_Escogidas As String, ByVal prmUsaConectorCliente As Boolean) As String
        ' The XmlElement attribute with base64Binary writes fsArchivo as one base64 text element,
        ' so a 3-byte array becomes 4 characters. fsArchivo is ByVal, so the bytes are only sent,
        ' and prmUsaConectorCliente goes as an XML boolean.
        Dim results() As Object = Me.Invoke("_CARGA", New Object() {connection, HHID, fsArchivo, Rutas_Escogidas, prmUsaConectorCliente})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub _CARGAAsync(ByVal connection As String, ByVal HHID As String, ByVal fsArchivo() As Byte, ByVal Rutas_Escogidas As String, ByVal prmUsaConectorCliente As Boolean)
        Me._CARGAAsync(connection, HHID, fsArchivo, Rutas_Escogidas, prmUsaConectorCliente, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub _CARGAAsync(ByVal connection As String, ByVal HHID As String, ByVal fsArchivo() As Byte, ByVal Rutas_Escogidas As String, ByVal prmUsaConectorCliente As Boolean, ByVal userState As Object)
        If (Me._CARGAOperationCompleted Is Nothing) Then
            Me._CARGAOperationCompleted = AddressOf Me.On_CARGAOperationCompleted
        End If
        ' The Async overloads repeat the parameters without the XmlElement attribute. The
        ' serialization format still comes from the attribute on the blocking _CARGA, because
        ' InvokeAsync looks up that method's metadata by the name passed here.
        Me.InvokeAsync("_CARGA", New Object() {connection, HHID, fsArchivo, Rutas_Escogidas, prmUsaConectorCliente}, Me._CARGAOperationCompleted, userState)
    End Sub
    
    Private Sub On_CARGAOperationCompleted(ByVal arg As Object)
        If (Not (Me._CARGACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with the other underscore-named operations, the args type is namespace-qualified;
            ' Results holds only the returned string.
            RaiseEvent _CARGACompleted(Me, New ActualizarArchivos.wsActualizarBackoffice._CARGACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/_PC_HH", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function _PC_HH(ByVal connection As String, ByVal NombreTabla As String, ByVal query As String, ByRef miDataSet As System.Data.DataSet) As String
        ' miDataSet is ByRef, so the DataSet passed in is also serialized into the request, and
        ' the reply brings one back at index 1.
        Dim results() As Object = Me.Invoke("_PC_HH", New Object() {connection, NombreTabla, query, miDataSet})
        ' The caller's variable is rebound to the DataSet built from the reply. The object
        ' originally passed is not filled in by this code, so other references to it keep the old
        ' contents.
        miDataSet = CType(results(1),System.Data.DataSet)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub _PC_HHAsync(ByVal connection As String, ByVal NombreTabla As String, ByVal query As String, ByVal miDataSet As System.Data.DataSet)
        Me._PC_HHAsync(connection, NombreTabla, query, miDataSet, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub _PC_HHAsync(ByVal connection As String, ByVal NombreTabla As String, ByVal query As String, ByVal miDataSet As System.Data.DataSet, ByVal userState As Object)
        If (Me._PC_HHOperationCompleted Is Nothing) Then
            Me._PC_HHOperationCompleted = AddressOf Me.On_PC_HHOperationCompleted
        End If
        ' Here miDataSet is only sent; the returned DataSet is reached through the event args at
        ' Results index 1.
        Me.InvokeAsync("_PC_HH", New Object() {connection, NombreTabla, query, miDataSet}, Me._PC_HHOperationCompleted, userState)
    End Sub
    
    Private Sub On_PC_HHOperationCompleted(ByVal arg As Object)
        If (Not (Me._PC_HHCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet travels inside Results(1) of the args, and the array is handed over as
            ' it is, so every handler of this event sees the same DataSet instance.
            RaiseEvent _PC_HHCompleted(Me, New _PC_HHCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DecargaParcialTest", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DecargaParcialTest(ByVal miConnString As String, ByRef miTipoBaseDatos As String, ByRef miFormaFecha As String) As String
        ' Two ByRef strings follow miConnString, so the reply has three slots: the returned string
        ' at 0, miTipoBaseDatos at 1 and miFormaFecha at 2.
        Dim results() As Object = Me.Invoke("DecargaParcialTest", New Object() {miConnString, miTipoBaseDatos, miFormaFecha})
        miTipoBaseDatos = CType(results(1),String)
        miFormaFecha = CType(results(2),String)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DecargaParcialTestAsync(ByVal miConnString As String, ByVal miTipoBaseDatos As String, ByVal miFormaFecha As String)
        Me.DecargaParcialTestAsync(miConnString, miTipoBaseDatos, miFormaFecha, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DecargaParcialTestAsync(ByVal miConnString As String, ByVal miTipoBaseDatos As String, ByVal miFormaFecha As String, ByVal userState As Object)
        If (Me.DecargaParcialTestOperationCompleted Is Nothing) Then
            Me.DecargaParcialTestOperationCompleted = AddressOf Me.OnDecargaParcialTestOperationCompleted
        End If
        Me.InvokeAsync("DecargaParcialTest", New Object() {miConnString, miTipoBaseDatos, miFormaFecha}, Me.DecargaParcialTestOperationCompleted, userState)
    End Sub
    
    Private Sub OnDecargaParcialTestOperationCompleted(ByVal arg As Object)
        If (Not (Me.DecargaParcialTestCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the three-slot layout of the blocking call, so handlers read the two
            ' ByRef strings at indexes 1 and 2.
            RaiseEvent DecargaParcialTestCompleted(Me, New DecargaParcialTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DecargaParcialFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DecargaParcialFile(ByVal connection As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef fsArchivo() As Byte, ByVal HHID As String) As String
        ' fsArchivo is ByRef with base64Binary, so the bytes passed in are uploaded and the
        ' variable is then replaced by the bytes in the reply.
        Dim results() As Object = Me.Invoke("DecargaParcialFile", New Object() {connection, fsArchivo, HHID})
        ' CType to Byte() is a reference cast. If the reply leaves the element out, the slot is
        ' Nothing and fsArchivo becomes Nothing, so callers should check it before reading its
        ' length.
        fsArchivo = CType(results(1),Byte())
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DecargaParcialFileAsync(ByVal connection As String, ByVal fsArchivo() As Byte, ByVal HHID As String)
        Me.DecargaParcialFileAsync(connection, fsArchivo, HHID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DecargaParcialFileAsync(ByVal connection As String, ByVal fsArchivo() As Byte, ByVal HHID As String, ByVal userState As Object)
        If (Me.DecargaParcialFileOperationCompleted Is Nothing) Then
            Me.DecargaParcialFileOperationCompleted = AddressOf Me.OnDecargaParcialFileOperationCompleted
        End If
        Me.InvokeAsync("DecargaParcialFile", New Object() {connection, fsArchivo, HHID}, Me.DecargaParcialFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnDecargaParcialFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.DecargaParcialFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The returned bytes sit at Results(1) and the returned string at Results(0), matching
            ' the blocking call.
            RaiseEvent DecargaParcialFileCompleted(Me, New DecargaParcialFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DecargaParcialFileConectorCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DecargaParcialFileConectorCliente(ByVal connection As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef fsArchivo() As Byte, ByVal HHID As String, ByVal UsaConectorClienteTmp As Boolean) As String
        ' fsArchivo is handled in-out as in DecargaParcialFile, with the Boolean
        ' UsaConectorClienteTmp as a fourth element. The reply layout is the same: the return
        ' value at 0 and the bytes at 1.
        Dim results() As Object = Me.Invoke("DecargaParcialFileConectorCliente", New Object() {connection, fsArchivo, HHID, UsaConectorClienteTmp})
        fsArchivo = CType(results(1),Byte())
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DecargaParcialFileConectorClienteAsync(ByVal connection As String, ByVal fsArchivo() As Byte, ByVal HHID As String, ByVal UsaConectorClienteTmp As Boolean)
        Me.DecargaParcialFileConectorClienteAsync(connection, fsArchivo, HHID, UsaConectorClienteTmp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DecargaParcialFileConectorClienteAsync(ByVal connection As String, ByVal fsArchivo() As Byte, ByVal HHID As String, ByVal UsaConectorClienteTmp As Boolean, ByVal userState As Object)
        If (Me.DecargaParcialFileConectorClienteOperationCompleted Is Nothing) Then
            Me.DecargaParcialFileConectorClienteOperationCompleted = AddressOf Me.OnDecargaParcialFileConectorClienteOperationCompleted
        End If
        Me.InvokeAsync("DecargaParcialFileConectorCliente", New Object() {connection, fsArchivo, HHID, UsaConectorClienteTmp}, Me.DecargaParcialFileConectorClienteOperationCompleted, userState)
    End Sub
    
    Private Sub OnDecargaParcialFileConectorClienteOperationCompleted(ByVal arg As Object)
        If (Not (Me.DecargaParcialFileConectorClienteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DecargaParcialFileConectorClienteCompleted(Me, New DecargaParcialFileConectorClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DecargaParcialFileVerificaLicencia", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DecargaParcialFileVerificaLicencia(ByVal connection As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef fsArchivo() As Byte, ByVal HHID As String, ByVal UsaConectorClienteTmp As Boolean, ByVal SerialKey As String, ByVal Contraseña As String) As String
        ' Six request elements. Contraseña contains a non-ASCII letter, which is legal in an XML
        ' name and is used as the element name unchanged, so its spelling must match on both ends.
        Dim results() As Object = Me.Invoke("DecargaParcialFileVerificaLicencia", New Object() {connection, fsArchivo, HHID, UsaConectorClienteTmp, SerialKey, Contraseña})
        fsArchivo = CType(results(1),Byte())
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DecargaParcialFileVerificaLicenciaAsync(ByVal connection As String, ByVal fsArchivo() As Byte, ByVal HHID As String, ByVal UsaConectorClienteTmp As Boolean, ByVal SerialKey As String, ByVal Contraseña As String)
        Me.DecargaParcialFileVerificaLicenciaAsync(connection, fsArchivo, HHID, UsaConectorClienteTmp, SerialKey, Contraseña, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DecargaParcialFileVerificaLicenciaAsync(ByVal connection As String, ByVal fsArchivo() As Byte, ByVal HHID As String, ByVal UsaConectorClienteTmp As Boolean, ByVal SerialKey As String, ByVal Contraseña As String, ByVal userState As Object)
        If (Me.DecargaParcialFileVerificaLicenciaOperationCompleted Is Nothing) Then
            Me.DecargaParcialFileVerificaLicenciaOperationCompleted = AddressOf Me.OnDecargaParcialFileVerificaLicenciaOperationCompleted
        End If
        Me.InvokeAsync("DecargaParcialFileVerificaLicencia", New Object() {connection, fsArchivo, HHID, UsaConectorClienteTmp, SerialKey, Contraseña}, Me.DecargaParcialFileVerificaLicenciaOperationCompleted, userState)
    End Sub
    
    Private Sub OnDecargaParcialFileVerificaLicenciaOperationCompleted(ByVal arg As Object)
        If (Not (Me.DecargaParcialFileVerificaLicenciaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results has the same two-slot layout as the blocking call: the returned string, then
            ' the replaced byte array.
            RaiseEvent DecargaParcialFileVerificaLicenciaCompleted(Me, New DecargaParcialFileVerificaLicenciaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConectorCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ConectorCliente(ByVal connection As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal Opcion_Tipo As String) As String
        ' Four string inputs and a string result at slot 0. There are no ByRef parameters, so
        ' nothing else is read from the reply.
        Dim results() As Object = Me.Invoke("ConectorCliente", New Object() {connection, COD_CIA, RUTA, Opcion_Tipo})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ConectorClienteAsync(ByVal connection As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal Opcion_Tipo As String)
        Me.ConectorClienteAsync(connection, COD_CIA, RUTA, Opcion_Tipo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ConectorClienteAsync(ByVal connection As String, ByVal COD_CIA As String, ByVal RUTA As String, ByVal Opcion_Tipo As String, ByVal userState As Object)
        If (Me.ConectorClienteOperationCompleted Is Nothing) Then
            Me.ConectorClienteOperationCompleted = AddressOf Me.OnConectorClienteOperationCompleted
        End If
        Me.InvokeAsync("ConectorCliente", New Object() {connection, COD_CIA, RUTA, Opcion_Tipo}, Me.ConectorClienteOperationCompleted, userState)
    End Sub
    
    Private Sub OnConectorClienteOperationCompleted(ByVal arg As Object)
        If (Not (Me.ConectorClienteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries only the returned string.
            RaiseEvent ConectorClienteCompleted(Me, New ConectorClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/_DESCARGA", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function _DESCARGA(ByVal connection As String, ByVal HHID As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal fsArchivo() As Byte, ByVal UsaConectorClienteTmp As Boolean, ByVal Version As Integer) As String
        ' fsArchivo is sent as base64 only, Version as an XML int and UsaConectorClienteTmp as an
        ' XML boolean. The reply's single slot is the returned string.
        Dim results() As Object = Me.Invoke("_DESCARGA", New Object() {connection, HHID, fsArchivo, UsaConectorClienteTmp, Version})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub _DESCARGAAsync(ByVal connection As String, ByVal HHID As String, ByVal fsArchivo() As Byte, ByVal UsaConectorClienteTmp As Boolean, ByVal Version As Integer)
        Me._DESCARGAAsync(connection, HHID, fsArchivo, UsaConectorClienteTmp, Version, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub _DESCARGAAsync(ByVal connection As String, ByVal HHID As String, ByVal fsArchivo() As Byte, ByVal UsaConectorClienteTmp As Boolean, ByVal Version As Integer, ByVal userState As Object)
        If (Me._DESCARGAOperationCompleted Is Nothing) Then
            Me._DESCARGAOperationCompleted = AddressOf Me.On_DESCARGAOperationCompleted
        End If
        Me.InvokeAsync("_DESCARGA", New Object() {connection, HHID, fsArchivo, UsaConectorClienteTmp, Version}, Me._DESCARGAOperationCompleted, userState)
    End Sub
    
    Private Sub On_DESCARGAOperationCompleted(ByVal arg As Object)
        If (Not (Me._DESCARGACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent _DESCARGACompleted(Me, New ActualizarArchivos.wsActualizarBackoffice._DESCARGACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/_PC_HH_Recarga_Inv", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function _PC_HH_Recarga_Inv(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal tmpUsaConectorCliente As Boolean, ByVal Rutas_Escogidas As String, ByRef QueryRecargasEncDet As String) As String
        ' QueryRecargasEncDet is the fifth parameter but the only ByRef one, so its reply value
        ' sits at index 1, right after the return value.
        Dim results() As Object = Me.Invoke("_PC_HH_Recarga_Inv", New Object() {connection, GlobalHHIDTmp, tmpUsaConectorCliente, Rutas_Escogidas, QueryRecargasEncDet})
        QueryRecargasEncDet = CType(results(1),String)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub _PC_HH_Recarga_InvAsync(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal tmpUsaConectorCliente As Boolean, ByVal Rutas_Escogidas As String, ByVal QueryRecargasEncDet As String)
        Me._PC_HH_Recarga_InvAsync(connection, GlobalHHIDTmp, tmpUsaConectorCliente, Rutas_Escogidas, QueryRecargasEncDet, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub _PC_HH_Recarga_InvAsync(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal tmpUsaConectorCliente As Boolean, ByVal Rutas_Escogidas As String, ByVal QueryRecargasEncDet As String, ByVal userState As Object)
        If (Me._PC_HH_Recarga_InvOperationCompleted Is Nothing) Then
            Me._PC_HH_Recarga_InvOperationCompleted = AddressOf Me.On_PC_HH_Recarga_InvOperationCompleted
        End If
        ' QueryRecargasEncDet is sent with its current text; its reply value reaches handlers at
        ' Results index 1.
        Me.InvokeAsync("_PC_HH_Recarga_Inv", New Object() {connection, GlobalHHIDTmp, tmpUsaConectorCliente, Rutas_Escogidas, QueryRecargasEncDet}, Me._PC_HH_Recarga_InvOperationCompleted, userState)
    End Sub
    
    Private Sub On_PC_HH_Recarga_InvOperationCompleted(ByVal arg As Object)
        If (Not (Me._PC_HH_Recarga_InvCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent _PC_HH_Recarga_InvCompleted(Me, New _PC_HH_Recarga_InvCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/_PC_HH_Recarga_Inv_Ok", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function _PC_HH_Recarga_Inv_Ok(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String) As String
        ' Three string inputs and a single string result. The element names come from the
        ' parameter names, so the same GlobalHHIDTmp and Rutas_Escogidas elements appear here as
        ' in _PC_HH_Recarga_Inv.
        Dim results() As Object = Me.Invoke("_PC_HH_Recarga_Inv_Ok", New Object() {connection, GlobalHHIDTmp, Rutas_Escogidas})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub _PC_HH_Recarga_Inv_OkAsync(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String)
        Me._PC_HH_Recarga_Inv_OkAsync(connection, GlobalHHIDTmp, Rutas_Escogidas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub _PC_HH_Recarga_Inv_OkAsync(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String, ByVal userState As Object)
        If (Me._PC_HH_Recarga_Inv_OkOperationCompleted Is Nothing) Then
            Me._PC_HH_Recarga_Inv_OkOperationCompleted = AddressOf Me.On_PC_HH_Recarga_Inv_OkOperationCompleted
        End If
        Me.InvokeAsync("_PC_HH_Recarga_Inv_Ok", New Object() {connection, GlobalHHIDTmp, Rutas_Escogidas}, Me._PC_HH_Recarga_Inv_OkOperationCompleted, userState)
    End Sub
    
    Private Sub On_PC_HH_Recarga_Inv_OkOperationCompleted(ByVal arg As Object)
        If (Not (Me._PC_HH_Recarga_Inv_OkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent _PC_HH_Recarga_Inv_OkCompleted(Me, New _PC_HH_Recarga_Inv_OkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/_PC_HH_Actualizar_Datos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function _PC_HH_Actualizar_Datos(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String, ByRef QueryActualizarDatos As String) As String
        ' QueryActualizarDatos is ByRef, so it appears in the request with its current text, and
        ' its reply value comes back at index 1.
        Dim results() As Object = Me.Invoke("_PC_HH_Actualizar_Datos", New Object() {connection, GlobalHHIDTmp, Rutas_Escogidas, QueryActualizarDatos})
        QueryActualizarDatos = CType(results(1),String)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub _PC_HH_Actualizar_DatosAsync(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String, ByVal QueryActualizarDatos As String)
        Me._PC_HH_Actualizar_DatosAsync(connection, GlobalHHIDTmp, Rutas_Escogidas, QueryActualizarDatos, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub _PC_HH_Actualizar_DatosAsync(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String, ByVal QueryActualizarDatos As String, ByVal userState As Object)
        If (Me._PC_HH_Actualizar_DatosOperationCompleted Is Nothing) Then
            Me._PC_HH_Actualizar_DatosOperationCompleted = AddressOf Me.On_PC_HH_Actualizar_DatosOperationCompleted
        End If
        Me.InvokeAsync("_PC_HH_Actualizar_Datos", New Object() {connection, GlobalHHIDTmp, Rutas_Escogidas, QueryActualizarDatos}, Me._PC_HH_Actualizar_DatosOperationCompleted, userState)
    End Sub
    
    Private Sub On_PC_HH_Actualizar_DatosOperationCompleted(ByVal arg As Object)
        If (Not (Me._PC_HH_Actualizar_DatosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent _PC_HH_Actualizar_DatosCompleted(Me, New _PC_HH_Actualizar_DatosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/_PC_HH_Actualizar_Datos_ConectorCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function _PC_HH_Actualizar_Datos_ConectorCliente(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String, ByRef QueryActualizarDatos As String, ByVal UsaConectorClienteTmp As Boolean) As String
        ' The ByRef QueryActualizarDatos comes before the ByVal UsaConectorClienteTmp in the
        ' request, yet it is still results(1). Reply indexes count only the return value and the
        ' ByRef parameters, not request positions.
        Dim results() As Object = Me.Invoke("_PC_HH_Actualizar_Datos_ConectorCliente", New Object() {connection, GlobalHHIDTmp, Rutas_Escogidas, QueryActualizarDatos, UsaConectorClienteTmp})
        QueryActualizarDatos = CType(results(1),String)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub _PC_HH_Actualizar_Datos_ConectorClienteAsync(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String, ByVal QueryActualizarDatos As String, ByVal UsaConectorClienteTmp As Boolean)
        Me._PC_HH_Actualizar_Datos_ConectorClienteAsync(connection, GlobalHHIDTmp, Rutas_Escogidas, QueryActualizarDatos, UsaConectorClienteTmp, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub _PC_HH_Actualizar_Datos_ConectorClienteAsync(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String, ByVal QueryActualizarDatos As String, ByVal UsaConectorClienteTmp As Boolean, ByVal userState As Object)
        If (Me._PC_HH_Actualizar_Datos_ConectorClienteOperationCompleted Is Nothing) Then
            Me._PC_HH_Actualizar_Datos_ConectorClienteOperationCompleted = AddressOf Me.On_PC_HH_Actualizar_Datos_ConectorClienteOperationCompleted
        End If
        Me.InvokeAsync("_PC_HH_Actualizar_Datos_ConectorCliente", New Object() {connection, GlobalHHIDTmp, Rutas_Escogidas, QueryActualizarDatos, UsaConectorClienteTmp}, Me._PC_HH_Actualizar_Datos_ConectorClienteOperationCompleted, userState)
    End Sub
    
    Private Sub On_PC_HH_Actualizar_Datos_ConectorClienteOperationCompleted(ByVal arg As Object)
        If (Not (Me._PC_HH_Actualizar_Datos_ConectorClienteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent _PC_HH_Actualizar_Datos_ConectorClienteCompleted(Me, New _PC_HH_Actualizar_Datos_ConectorClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/_PC_HH_Actualizar_Datos_Ok", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function _PC_HH_Actualizar_Datos_Ok(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String) As String
        Dim results() As Object = Me.Invoke("_PC_HH_Actualizar_Datos_Ok", New Object() {connection, GlobalHHIDTmp, Rutas_Escogidas})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub _PC_HH_Actualizar_Datos_OkAsync(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String)
        Me._PC_HH_Actualizar_Datos_OkAsync(connection, GlobalHHIDTmp, Rutas_Escogidas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub _PC_HH_Actualizar_Datos_OkAsync(ByVal connection As String, ByVal GlobalHHIDTmp As String, ByVal Rutas_Escogidas As String, ByVal userState As Object)
        If (Me._PC_HH_Actualizar_Datos_OkOperationCompleted Is Nothing) Then
            Me._PC_HH_Actualizar_Datos_OkOperationCompleted = AddressOf Me.On_PC_HH_Actualizar_Datos_OkOperationCompleted
        End If
        Me.InvokeAsync("_PC_HH_Actualizar_Datos_Ok", New Object() {connection, GlobalHHIDTmp, Rutas_Escogidas}, Me._PC_HH_Actualizar_Datos_OkOperationCompleted, userState)
    End Sub
    
    Private Sub On_PC_HH_Actualizar_Datos_OkOperationCompleted(ByVal arg As Object)
        If (Not (Me._PC_HH_Actualizar_Datos_OkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent _PC_HH_Actualizar_Datos_OkCompleted(Me, New _PC_HH_Actualizar_Datos_OkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/_PC_HH_Inv_Preventa", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function _PC_HH_Inv_Preventa(ByVal connection As String, ByVal NombreTabla As String, ByVal GlobalRuta As String, ByRef miDataSet As System.Data.DataSet, ByVal ARTICULO As String, ByVal GlobalCOD_CIA As String) As String
        ' miDataSet is the fourth of six request elements and the only ByRef one, so it returns at
        ' index 1. As in _PC_HH, the caller's variable ends up pointing at a new DataSet built
        ' from the reply.
        Dim results() As Object = Me.Invoke("_PC_HH_Inv_Preventa", New Object() {connection, NombreTabla, GlobalRuta, miDataSet, ARTICULO, GlobalCOD_CIA})
        miDataSet = CType(results(1),System.Data.DataSet)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub _PC_HH_Inv_PreventaAsync(ByVal connection As String, ByVal NombreTabla As String, ByVal GlobalRuta As String, ByVal miDataSet As System.Data.DataSet, ByVal ARTICULO As String, ByVal GlobalCOD_CIA As String)
        Me._PC_HH_Inv_PreventaAsync(connection, NombreTabla, GlobalRuta, miDataSet, ARTICULO, GlobalCOD_CIA, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub _PC_HH_Inv_PreventaAsync(ByVal connection As String, ByVal NombreTabla As String, ByVal GlobalRuta As String, ByVal miDataSet As System.Data.DataSet, ByVal ARTICULO As String, ByVal GlobalCOD_CIA As String, ByVal userState As Object)
        If (Me._PC_HH_Inv_PreventaOperationCompleted Is Nothing) Then
            Me._PC_HH_Inv_PreventaOperationCompleted = AddressOf Me.On_PC_HH_Inv_PreventaOperationCompleted
        End If
        Me.InvokeAsync("_PC_HH_Inv_Preventa", New Object() {connection, NombreTabla, GlobalRuta, miDataSet, ARTICULO, GlobalCOD_CIA}, Me._PC_HH_Inv_PreventaOperationCompleted, userState)
    End Sub
    
    Private Sub On_PC_HH_Inv_PreventaOperationCompleted(ByVal arg As Object)
        If (Not (Me._PC_HH_Inv_PreventaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results(1) carries the DataSet from the reply, shared as-is with every handler.
            RaiseEvent _PC_HH_Inv_PreventaCompleted(Me, New _PC_HH_Inv_PreventaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Start_CONECTOR_CLIENTE_CARGA", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub Start_CONECTOR_CLIENTE_CARGA(ByVal connection As String, ByVal HHID As String, ByVal Rutas_Escogidas As String)
        ' A Sub with only ByVal parameters, so the reply carries no values. The Invoke result is
        ' dropped, and success simply means no exception was thrown.
        Me.Invoke("Start_CONECTOR_CLIENTE_CARGA", New Object() {connection, HHID, Rutas_Escogidas})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Start_CONECTOR_CLIENTE_CARGAAsync(ByVal connection As String, ByVal HHID As String, ByVal Rutas_Escogidas As String)
        Me.Start_CONECTOR_CLIENTE_CARGAAsync(connection, HHID, Rutas_Escogidas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Start_CONECTOR_CLIENTE_CARGAAsync(ByVal connection As String, ByVal HHID As String, ByVal Rutas_Escogidas As String, ByVal userState As Object)
        If (Me.Start_CONECTOR_CLIENTE_CARGAOperationCompleted Is Nothing) Then
            Me.Start_CONECTOR_CLIENTE_CARGAOperationCompleted = AddressOf Me.OnStart_CONECTOR_CLIENTE_CARGAOperationCompleted
        End If
        Me.InvokeAsync("Start_CONECTOR_CLIENTE_CARGA", New Object() {connection, HHID, Rutas_Escogidas}, Me.Start_CONECTOR_CLIENTE_CARGAOperationCompleted, userState)
    End Sub
    
    Private Sub OnStart_CONECTOR_CLIENTE_CARGAOperationCompleted(ByVal arg As Object)
        If (Not (Me.Start_CONECTOR_CLIENTE_CARGACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the base AsyncCompletedEventArgs, as Version_HH_3600 does, because there are
            ' no results to wrap.
            RaiseEvent Start_CONECTOR_CLIENTE_CARGACompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Fin_CONECTOR_CLIENTE_CARGA", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Fin_CONECTOR_CLIENTE_CARGA(ByVal HHID As String, ByRef Finalizado As Boolean) As String
        ' HHID and the ByRef Finalizado are sent. The reply holds the returned string at 0 and
        ' Finalizado at 1.
        Dim results() As Object = Me.Invoke("Fin_CONECTOR_CLIENTE_CARGA", New Object() {HHID, Finalizado})
        ' CType unboxes the Boolean. Under Visual Basic conversion a Nothing slot would give
        ' False, so a missing value reads the same as an explicit False.
        Finalizado = CType(results(1),Boolean)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Fin_CONECTOR_CLIENTE_CARGAAsync(ByVal HHID As String, ByVal Finalizado As Boolean)
        Me.Fin_CONECTOR_CLIENTE_CARGAAsync(HHID, Finalizado, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Fin_CONECTOR_CLIENTE_CARGAAsync(ByVal HHID As String, ByVal Finalizado As Boolean, ByVal userState As Object)
        If (Me.Fin_CONECTOR_CLIENTE_CARGAOperationCompleted Is Nothing) Then
            Me.Fin_CONECTOR_CLIENTE_CARGAOperationCompleted = AddressOf Me.OnFin_CONECTOR_CLIENTE_CARGAOperationCompleted
        End If
        ' Finalizado is only an input here; with the async form, read the Boolean from Results
        ' index 1 of the completed event.
        Me.InvokeAsync("Fin_CONECTOR_CLIENTE_CARGA", New Object() {HHID, Finalizado}, Me.Fin_CONECTOR_CLIENTE_CARGAOperationCompleted, userState)
    End Sub
    
    Private Sub OnFin_CONECTOR_CLIENTE_CARGAOperationCompleted(ByVal arg As Object)
        If (Not (Me.Fin_CONECTOR_CLIENTE_CARGACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The boxed Boolean for Finalizado is at Results(1) and the returned string at
            ' Results(0).
            RaiseEvent Fin_CONECTOR_CLIENTE_CARGACompleted(Me, New Fin_CONECTOR_CLIENTE_CARGACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EjecutarConectorClienteManual", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EjecutarConectorClienteManual(ByVal COD_CIA As String, ByVal RUTA As String, ByVal Opcion_Tipo As String, ByVal Clave As String) As String
        ' Unlike ConectorCliente, no connection argument is sent; the four strings map to four
        ' request elements in this order.
        Dim results() As Object = Me.Invoke("EjecutarConectorClienteManual", New Object() {COD_CIA, RUTA, Opcion_Tipo, Clave})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EjecutarConectorClienteManualAsync(ByVal COD_CIA As String, ByVal RUTA As String, ByVal Opcion_Tipo As String, ByVal Clave As String)
        Me.EjecutarConectorClienteManualAsync(COD_CIA, RUTA, Opcion_Tipo, Clave, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EjecutarConectorClienteManualAsync(ByVal COD_CIA As String, ByVal RUTA As String, ByVal Opcion_Tipo As String, ByVal Clave As String, ByVal userState As Object)
        If (Me.EjecutarConectorClienteManualOperationCompleted Is Nothing) Then
            Me.EjecutarConectorClienteManualOperationCompleted = AddressOf Me.OnEjecutarConectorClienteManualOperationCompleted
        End If
        Me.InvokeAsync("EjecutarConectorClienteManual", New Object() {COD_CIA, RUTA, Opcion_Tipo, Clave}, Me.EjecutarConectorClienteManualOperationCompleted, userState)
    End Sub
    
    Private Sub OnEjecutarConectorClienteManualOperationCompleted(ByVal arg As Object)
        If (Not (Me.EjecutarConectorClienteManualCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EjecutarConectorClienteManualCompleted(Me, New EjecutarConectorClienteManualCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SincronizarLiquidacion2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SincronizarLiquidacion2(ByVal COD_CIA As String, ByVal RUTA As String, ByVal Opcion_Tipo As String, ByVal LIQUIDACION As String) As String
        ' Four string inputs; the returned string at slot 0 is the only reply value read.
        Dim results() As Object = Me.Invoke("SincronizarLiquidacion2", New Object() {COD_CIA, RUTA, Opcion_Tipo, LIQUIDACION})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SincronizarLiquidacion2Async(ByVal COD_CIA As String, ByVal RUTA As String, ByVal Opcion_Tipo As String, ByVal LIQUIDACION As String)
        Me.SincronizarLiquidacion2Async(COD_CIA, RUTA, Opcion_Tipo, LIQUIDACION, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SincronizarLiquidacion2Async(ByVal COD_CIA As String, ByVal RUTA As String, ByVal Opcion_Tipo As String, ByVal LIQUIDACION As String, ByVal userState As Object)
        If (Me.SincronizarLiquidacion2OperationCompleted Is Nothing) Then
            Me.SincronizarLiquidacion2OperationCompleted = AddressOf Me.OnSincronizarLiquidacion2OperationCompleted
        End If
        Me.InvokeAsync("SincronizarLiquidacion2", New Object() {COD_CIA, RUTA, Opcion_Tipo, LIQUIDACION}, Me.SincronizarLiquidacion2OperationCompleted, userState)
    End Sub
    
    Private Sub OnSincronizarLiquidacion2OperationCompleted(ByVal arg As Object)
        If (Not (Me.SincronizarLiquidacion2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SincronizarLiquidacion2Completed(Me, New SincronizarLiquidacion2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStatusPedidos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetStatusPedidos(ByVal COD_CIA As String, ByVal RUTA As String, ByVal ListaPedidos As String, ByVal mensaje As String) As System.Data.DataSet
        ' mensaje is ByVal in this operation, so the request carries it but nothing is copied
        ' back, unlike GetScalar where mensaje is ByRef. The DataSet return value is the single
        ' slot read.
        Dim results() As Object = Me.Invoke("GetStatusPedidos", New Object() {COD_CIA, RUTA, ListaPedidos, mensaje})
        ' The cast throws InvalidCastException only if the slot holds something other than a
        ' DataSet; a Nothing slot yields Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetStatusPedidosAsync(ByVal COD_CIA As String, ByVal RUTA As String, ByVal ListaPedidos As String, ByVal mensaje As String)
        Me.GetStatusPedidosAsync(COD_CIA, RUTA, ListaPedidos, mensaje, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetStatusPedidosAsync(ByVal COD_CIA As String, ByVal RUTA As String, ByVal ListaPedidos As String, ByVal mensaje As String, ByVal userState As Object)
        If (Me.GetStatusPedidosOperationCompleted Is Nothing) Then
            Me.GetStatusPedidosOperationCompleted = AddressOf Me.OnGetStatusPedidosOperationCompleted
        End If
        Me.InvokeAsync("GetStatusPedidos", New Object() {COD_CIA, RUTA, ListaPedidos, mensaje}, Me.GetStatusPedidosOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetStatusPedidosOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetStatusPedidosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results(0) is the DataSet, and it is handed to handlers without copying.
            RaiseEvent GetStatusPedidosCompleted(Me, New GetStatusPedidosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadFile(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal fs() As Byte, ByVal fileName As String, ByVal HHID As String) As String
        ' fs is written as a base64 element before fileName and HHID. Base64 turns every 3 bytes
        ' into 4 characters, so the request is about a third larger than the file.
        Dim results() As Object = Me.Invoke("UploadFile", New Object() {fs, fileName, HHID})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadFileAsync(ByVal fs() As Byte, ByVal fileName As String, ByVal HHID As String)
        Me.UploadFileAsync(fs, fileName, HHID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadFileAsync(ByVal fs() As Byte, ByVal fileName As String, ByVal HHID As String, ByVal userState As Object)
        If (Me.UploadFileOperationCompleted Is Nothing) Then
            Me.UploadFileOperationCompleted = AddressOf Me.OnUploadFileOperationCompleted
        End If
        Me.InvokeAsync("UploadFile", New Object() {fs, fileName, HHID}, Me.UploadFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadFileCompleted(Me, New UploadFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFileList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFileList() As System.Data.DataTable
        ' Takes no parameters, hence the zero-length array; the reply's single slot is cast to
        ' DataTable.
        Dim results() As Object = Me.Invoke("GetFileList", New Object(-1) {})
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetFileListAsync()
        Me.GetFileListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetFileListAsync(ByVal userState As Object)
        If (Me.GetFileListOperationCompleted Is Nothing) Then
            Me.GetFileListOperationCompleted = AddressOf Me.OnGetFileListOperationCompleted
        End If
        Me.InvokeAsync("GetFileList", New Object(-1) {}, Me.GetFileListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFileListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFileListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results(0) holds the DataTable, or Nothing if the reply had none.
            RaiseEvent GetFileListCompleted(Me, New GetFileListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DownloadFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DownloadFile(ByVal relativePath As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' The base64Binary attribute sits on the return type, so it controls how the reply element
        ' is read back into bytes; the request carries only relativePath.
        Dim results() As Object = Me.Invoke("DownloadFile", New Object() {relativePath})
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub DownloadFileAsync(ByVal relativePath As String)
        Me.DownloadFileAsync(relativePath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DownloadFileAsync(ByVal relativePath As String, ByVal userState As Object)
        If (Me.DownloadFileOperationCompleted Is Nothing) Then
            Me.DownloadFileOperationCompleted = AddressOf Me.OnDownloadFileOperationCompleted
        End If
        Me.InvokeAsync("DownloadFile", New Object() {relativePath}, Me.DownloadFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnDownloadFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.DownloadFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The byte array is at Results(0), because this operation has a return value and no
            ' ByRef parameters.
            RaiseEvent DownloadFileCompleted(Me, New DownloadFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UPGRADE_APP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UPGRADE_APP(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef fsArchivo() As Byte, ByVal HHID As String) As String
        ' fsArchivo is the first parameter and ByRef, so its bytes go out first and the reply's
        ' bytes come back at index 1, after the returned string at index 0.
        Dim results() As Object = Me.Invoke("UPGRADE_APP", New Object() {fsArchivo, HHID})
        fsArchivo = CType(results(1),Byte())
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UPGRADE_APPAsync(ByVal fsArchivo() As Byte, ByVal HHID As String)
        Me.UPGRADE_APPAsync(fsArchivo, HHID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UPGRADE_APPAsync(ByVal fsArchivo() As Byte, ByVal HHID As String, ByVal userState As Object)
        If (Me.UPGRADE_APPOperationCompleted Is Nothing) Then
            Me.UPGRADE_APPOperationCompleted = AddressOf Me.OnUPGRADE_APPOperationCompleted
        End If
        Me.InvokeAsync("UPGRADE_APP", New Object() {fsArchivo, HHID}, Me.UPGRADE_APPOperationCompleted, userState)
    End Sub
    
    Private Sub OnUPGRADE_APPOperationCompleted(ByVal arg As Object)
        If (Not (Me.UPGRADE_APPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UPGRADE_APPCompleted(Me, New UPGRADE_APPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadFileApp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadFileApp(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal fsArchivo() As Byte, ByVal PathDestino As String, ByVal Contraseña As String, ByVal Descomprimir As Boolean) As String
        ' Four request elements: the base64 bytes, two strings and Descomprimir as an XML boolean.
        ' Only the returned string is read back.
        Dim results() As Object = Me.Invoke("UploadFileApp", New Object() {fsArchivo, PathDestino, Contraseña, Descomprimir})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UploadFileAppAsync(ByVal fsArchivo() As Byte, ByVal PathDestino As String, ByVal Contraseña As String, ByVal Descomprimir As Boolean)
        Me.UploadFileAppAsync(fsArchivo, PathDestino, Contraseña, Descomprimir, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UploadFileAppAsync(ByVal fsArchivo() As Byte, ByVal PathDestino As String, ByVal Contraseña As String, ByVal Descomprimir As Boolean, ByVal userState As Object)
        If (Me.UploadFileAppOperationCompleted Is Nothing) Then
            Me.UploadFileAppOperationCompleted = AddressOf Me.OnUploadFileAppOperationCompleted
        End If
        Me.InvokeAsync("UploadFileApp", New Object() {fsArchivo, PathDestino, Contraseña, Descomprimir}, Me.UploadFileAppOperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadFileAppOperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadFileAppCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadFileAppCompleted(Me, New UploadFileAppCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocumentoElectronicoFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DocumentoElectronicoFile(ByVal connection As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef fsArchivo() As Byte, ByVal HHID As String, ByVal CodCia As String, ByVal Ruta As String, ByVal TipoDocumento As String, ByVal NumDocumento As String, ByRef NumDocumentoElectronico As String, ByRef ClaveNumericaDocumento As String, ByRef CodigoRespuesta As String, ByRef DescripcionRespuesta As String, ByVal CLIENTE As String) As String
        ' Twelve request elements, five of them ByRef. The reply array therefore has six slots:
        ' the return value, then the ByRef parameters in declared order, skipping the ByVal ones
        ' between them.
        Dim results() As Object = Me.Invoke("DocumentoElectronicoFile", New Object() {connection, fsArchivo, HHID, CodCia, Ruta, TipoDocumento, NumDocumento, NumDocumentoElectronico, ClaveNumericaDocumento, CodigoRespuesta, DescripcionRespuesta, CLIENTE})
        ' Index map: 1 fsArchivo, 2 NumDocumentoElectronico, 3 ClaveNumericaDocumento, 4
        ' CodigoRespuesta, 5 DescripcionRespuesta. Adding or reordering a ByRef parameter shifts
        ' every later index.
        fsArchivo = CType(results(1),Byte())
        NumDocumentoElectronico = CType(results(2),String)
        ClaveNumericaDocumento = CType(results(3),String)
        CodigoRespuesta = CType(results(4),String)
        DescripcionRespuesta = CType(results(5),String)
        ' The return value is read last in the code, but its slot is 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DocumentoElectronicoFileAsync(ByVal connection As String, ByVal fsArchivo() As Byte, ByVal HHID As String, ByVal CodCia As String, ByVal Ruta As String, ByVal TipoDocumento As String, ByVal NumDocumento As String, ByVal NumDocumentoElectronico As String, ByVal ClaveNumericaDocumento As String, ByVal CodigoRespuesta As String, ByVal DescripcionRespuesta As String, ByVal CLIENTE As String)
        Me.DocumentoElectronicoFileAsync(connection, fsArchivo, HHID, CodCia, Ruta, TipoDocumento, NumDocumento, NumDocumentoElectronico, ClaveNumericaDocumento, CodigoRespuesta, DescripcionRespuesta, CLIENTE, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DocumentoElectronicoFileAsync(ByVal connection As String, ByVal fsArchivo() As Byte, ByVal HHID As String, ByVal CodCia As String, ByVal Ruta As String, ByVal TipoDocumento As String, ByVal NumDocumento As String, ByVal NumDocumentoElectronico As String, ByVal ClaveNumericaDocumento As String, ByVal CodigoRespuesta As String, ByVal DescripcionRespuesta As String, ByVal CLIENTE As String, ByVal userState As Object)
        If (Me.DocumentoElectronicoFileOperationCompleted Is Nothing) Then
            Me.DocumentoElectronicoFileOperationCompleted = AddressOf Me.OnDocumentoElectronicoFileOperationCompleted
        End If
        ' All twelve arguments go out, but because these parameters are ByVal, the five in-out
        ' values come back only in the event args, at the same indexes 1 through 5.
        Me.InvokeAsync("DocumentoElectronicoFile", New Object() {connection, fsArchivo, HHID, CodCia, Ruta, TipoDocumento, NumDocumento, NumDocumentoElectronico, ClaveNumericaDocumento, CodigoRespuesta, DescripcionRespuesta, CLIENTE}, Me.DocumentoElectronicoFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnDocumentoElectronicoFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.DocumentoElectronicoFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the six-slot array unchanged, so they use the same index map as the
            ' blocking call.
            RaiseEvent DocumentoElectronicoFileCompleted(Me, New DocumentoElectronicoFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerificarDocumento", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub VerificarDocumento(ByVal connection As String, ByVal HHID As String, ByVal CodCia As String, ByVal Ruta As String, ByVal TipoDocumento As String, ByVal NumDocumento As String, ByRef NumDocumentoElectronico As String, ByRef ClaveNumericaDocumento As String, ByRef CodigoRespuesta As String, ByRef DescripcionRespuesta As String, ByVal CLIENTE As String)
        ' Takes the same inputs as DocumentoElectronicoFile without fsArchivo, and it is a Sub, so
        ' there is no return slot.
        Dim results() As Object = Me.Invoke("VerificarDocumento", New Object() {connection, HHID, CodCia, Ruta, TipoDocumento, NumDocumento, NumDocumentoElectronico, ClaveNumericaDocumento, CodigoRespuesta, DescripcionRespuesta, CLIENTE})
        ' With no return value the ByRef values start at index 0: NumDocumentoElectronico 0,
        ' ClaveNumericaDocumento 1, CodigoRespuesta 2, DescripcionRespuesta 3. Each is one lower
        ' than in DocumentoElectronicoFile.
        NumDocumentoElectronico = CType(results(0),String)
        ClaveNumericaDocumento = CType(results(1),String)
        CodigoRespuesta = CType(results(2),String)
        DescripcionRespuesta = CType(results(3),String)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerificarDocumentoAsync(ByVal connection As String, ByVal HHID As String, ByVal CodCia As String, ByVal Ruta As String, ByVal TipoDocumento As String, ByVal NumDocumento As String, ByVal NumDocumentoElectronico As String, ByVal ClaveNumericaDocumento As String, ByVal CodigoRespuesta As String, ByVal DescripcionRespuesta As String, ByVal CLIENTE As String)
        Me.VerificarDocumentoAsync(connection, HHID, CodCia, Ruta, TipoDocumento, NumDocumento, NumDocumentoElectronico, ClaveNumericaDocumento, CodigoRespuesta, DescripcionRespuesta, CLIENTE, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerificarDocumentoAsync(ByVal connection As String, ByVal HHID As String, ByVal CodCia As String, ByVal Ruta As String, ByVal TipoDocumento As String, ByVal NumDocumento As String, ByVal NumDocumentoElectronico As String, ByVal ClaveNumericaDocumento As String, ByVal CodigoRespuesta As String, ByVal DescripcionRespuesta As String, ByVal CLIENTE As String, ByVal userState As Object)
        If (Me.VerificarDocumentoOperationCompleted Is Nothing) Then
            Me.VerificarDocumentoOperationCompleted = AddressOf Me.OnVerificarDocumentoOperationCompleted
        End If
        Me.InvokeAsync("VerificarDocumento", New Object() {connection, HHID, CodCia, Ruta, TipoDocumento, NumDocumento, NumDocumentoElectronico, ClaveNumericaDocumento, CodigoRespuesta, DescripcionRespuesta, CLIENTE}, Me.VerificarDocumentoOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerificarDocumentoOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerificarDocumentoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results has four slots starting at 0, in the order listed for the blocking call.
            RaiseEvent VerificarDocumentoCompleted(Me, New VerificarDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CopiarFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CopiarFile(ByVal pathfileorigen As String, ByVal pathfiledestino As String) As String
        ' The two path strings are sent exactly as given; this method does not check or normalise
        ' them.
        Dim results() As Object = Me.Invoke("CopiarFile", New Object() {pathfileorigen, pathfiledestino})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CopiarFileAsync(ByVal pathfileorigen As String, ByVal pathfiledestino As String)
        Me.CopiarFileAsync(pathfileorigen, pathfiledestino, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CopiarFileAsync(ByVal pathfileorigen As String, ByVal pathfiledestino As String, ByVal userState As Object)
        If (Me.CopiarFileOperationCompleted Is Nothing) Then
            Me.CopiarFileOperationCompleted = AddressOf Me.OnCopiarFileOperationCompleted
        End If
        Me.InvokeAsync("CopiarFile", New Object() {pathfileorigen, pathfiledestino}, Me.CopiarFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnCopiarFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.CopiarFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CopiarFileCompleted(Me, New CopiarFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubirFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SubirFile(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal fs() As Byte, ByVal pathfiledestino As String) As String
        ' fs goes as base64, followed by pathfiledestino; only the returned string comes back.
        Dim results() As Object = Me.Invoke("SubirFile", New Object() {fs, pathfiledestino})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SubirFileAsync(ByVal fs() As Byte, ByVal pathfiledestino As String)
        Me.SubirFileAsync(fs, pathfiledestino, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SubirFileAsync(ByVal fs() As Byte, ByVal pathfiledestino As String, ByVal userState As Object)
        If (Me.SubirFileOperationCompleted Is Nothing) Then
            Me.SubirFileOperationCompleted = AddressOf Me.OnSubirFileOperationCompleted
        End If
        Me.InvokeAsync("SubirFile", New Object() {fs, pathfiledestino}, Me.SubirFileOperationCompleted, userState)
    End Sub
    
    Private Sub OnSubirFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.SubirFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SubirFileCompleted(Me, New SubirFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPathURL_IIS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPathURL_IIS(ByVal clave As String) As String
        ' One string goes in and one string comes back at slot 0.
        Dim results() As Object = Me.Invoke("GetPathURL_IIS", New Object() {clave})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPathURL_IISAsync(ByVal clave As String)
        Me.GetPathURL_IISAsync(clave, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPathURL_IISAsync(ByVal clave As String, ByVal userState As Object)
        If (Me.GetPathURL_IISOperationCompleted Is Nothing) Then
            Me.GetPathURL_IISOperationCompleted = AddressOf Me.OnGetPathURL_IISOperationCompleted
        End If
        Me.InvokeAsync("GetPathURL_IIS", New Object() {clave}, Me.GetPathURL_IISOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPathURL_IISOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPathURL_IISCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPathURL_IISCompleted(Me, New GetPathURL_IISCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TraerLogDescarga", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function TraerLogDescarga(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef fsArchivo() As Byte, ByVal HHID As String) As String
        ' fsArchivo is ByRef, so its current bytes are sent even though the reply replaces them at
        ' index 1. Passing a short or empty array keeps the request small.
        Dim results() As Object = Me.Invoke("TraerLogDescarga", New Object() {fsArchivo, HHID})
        fsArchivo = CType(results(1),Byte())
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub TraerLogDescargaAsync(ByVal fsArchivo() As Byte, ByVal HHID As String)
        Me.TraerLogDescargaAsync(fsArchivo, HHID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TraerLogDescargaAsync(ByVal fsArchivo() As Byte, ByVal HHID As String, ByVal userState As Object)
        If (Me.TraerLogDescargaOperationCompleted Is Nothing) Then
            Me.TraerLogDescargaOperationCompleted = AddressOf Me.OnTraerLogDescargaOperationCompleted
        End If
        Me.InvokeAsync("TraerLogDescarga", New Object() {fsArchivo, HHID}, Me.TraerLogDescargaOperationCompleted, userState)
    End Sub
    
    Private Sub OnTraerLogDescargaOperationCompleted(ByVal arg As Object)
        If (Not (Me.TraerLogDescargaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TraerLogDescargaCompleted(Me, New TraerLogDescargaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EnviosPorChequear", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EnviosPorChequear(ByVal connection As String, ByVal queries As String, ByRef resultado As String) As String
        ' resultado is ByRef: its incoming text is sent, and the reply value at index 1 overwrites
        ' it, with the returned string at index 0.
        Dim results() As Object = Me.Invoke("EnviosPorChequear", New Object() {connection, queries, resultado})
        resultado = CType(results(1),String)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EnviosPorChequearAsync(ByVal connection As String, ByVal queries As String, ByVal resultado As String)
        Me.EnviosPorChequearAsync(connection, queries, resultado, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EnviosPorChequearAsync(ByVal connection As String, ByVal queries As String, ByVal resultado As String, ByVal userState As Object)
        If (Me.EnviosPorChequearOperationCompleted Is Nothing) Then
            Me.EnviosPorChequearOperationCompleted = AddressOf Me.OnEnviosPorChequearOperationCompleted
        End If
        Me.InvokeAsync("EnviosPorChequear", New Object() {connection, queries, resultado}, Me.EnviosPorChequearOperationCompleted, userState)
    End Sub
    
    Private Sub OnEnviosPorChequearOperationCompleted(ByVal arg As Object)
        If (Not (Me.EnviosPorChequearCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EnviosPorChequearCompleted(Me, New EnviosPorChequearCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ABRIR_LIQUIDACIONES2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABRIR_LIQUIDACIONES2(ByVal ConexionBD_PC As String) As String
        ' A single string goes in and the string at slot 0 comes back.
        Dim results() As Object = Me.Invoke("ABRIR_LIQUIDACIONES2", New Object() {ConexionBD_PC})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ABRIR_LIQUIDACIONES2Async(ByVal ConexionBD_PC As String)
        Me.ABRIR_LIQUIDACIONES2Async(ConexionBD_PC, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ABRIR_LIQUIDACIONES2Async(ByVal ConexionBD_PC As String, ByVal userState As Object)
        If (Me.ABRIR_LIQUIDACIONES2OperationCompleted Is Nothing) Then
            Me.ABRIR_LIQUIDACIONES2OperationCompleted = AddressOf Me.OnABRIR_LIQUIDACIONES2OperationCompleted
        End If
        Me.InvokeAsync("ABRIR_LIQUIDACIONES2", New Object() {ConexionBD_PC}, Me.ABRIR_LIQUIDACIONES2OperationCompleted, userState)
    End Sub
    
    Private Sub OnABRIR_LIQUIDACIONES2OperationCompleted(ByVal arg As Object)
        If (Not (Me.ABRIR_LIQUIDACIONES2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABRIR_LIQUIDACIONES2Completed(Me, New ABRIR_LIQUIDACIONES2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' Forwards to the base class, which cancels the pending call started with the same
        ' userState object. Shadows only hides the base member by name and adds no behaviour.
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Decides whether an endpoint counts as local: the host must read localhost in any letter
    ''' case, and the port must be 1024 or higher.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing or String.Empty returns False before any parsing, so the constructor and the Url
        ' setter treat a missing URL as non-local.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' System.Uri needs an absolute URI. A relative or malformed string throws
        ' UriFormatException here, and the exception propagates out of the constructor or the Url
        ' setter.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class
