' Wraps a remote SOAP service as a client proxy. Each remote operation gets a blocking method that
' calls Invoke and casts the first result, a pair of async overloads that start InvokeAsync with a
' lazily cached callback, and a private completion handler that turns the base class's
' InvokeCompletedEventArgs into the operation's own Completed event. The constructor reads the
' endpoint address from application settings. Url and UseDefaultCredentials are shadowed so that
' default credentials behave as follows: the constructor turns them on for a localhost endpoint on
' port 1024 or above, and they are turned off again when the address moves elsewhere, unless the
' caller has set them explicitly.
Option Strict On
Option Explicit On


Namespace wsRep
    
    ''' <summary>
    ''' The binding attribute names the SOAP binding and namespace that the per-method
    ''' SoapDocumentMethod attributes below belong to. The base SoapHttpClientProtocol reads these
    ''' by reflection when it builds each request, so changing them changes the messages sent on the
    ''' wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One SendOrPostCallback is cached per operation, each holding the address of that
        ''' operation's private completion handler. It stays Nothing until the first async call for
        ''' that operation and is then reused for every later call, so no new delegate is built per
        ''' call.
        ''' </summary>
        Private EstaActivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO_Rep_ComisionValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO_Rep_ObtieneClientesEfectivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO_REP_CuadreTelvarexOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO_REP_CuadreTelvarexPolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO_REP_CuadreFennoniaDiferenciasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO_Rep_NotasCobradaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pa_RTransaccionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pa_RPagosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pa_RObtenECuentaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pa_RResumenDebitoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenVehiculosXClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials was chosen by the caller (True) or only switched
        ''' on by the constructor for a local endpoint (False). The Url setter reverts credentials
        ''' only in the False case.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter below, so that setter's
            ' local-endpoint check runs against whatever base URL is current before the
            ' assignment.
            Me.Url = My.MySettings.Default.DalmeVel_wsRep_Service1
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property sets useDefaultCredentialsSetExplicitly
                ' to True as a side effect, so the next line must run after it to reset the flag
                ' to False. With the two lines swapped, credentials would stay on when Url later
                ' moves to a remote host.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting address is treated as an explicit choice, so later Url
                ' changes never touch UseDefaultCredentials on this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This property shadows rather than overrides, so the credential logic runs only when the
        ''' proxy is used through a Service1 reference. Code that holds it as SoapHttpClientProtocol
        ''' reaches the base Url directly and skips the check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The test reads MyBase.Url, the old address, so it must come before the
                ' assignment at the end. Example: constructed on localhost:8080 (credentials on,
                ' flag False) and then set to a remote host, all three conditions hold and
                ' credentials go off. Set to localhost:9090 instead, the new address is local and
                ' they stay on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly rather than Me.UseDefaultCredentials, so
                    ' the explicit flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any assignment, even one repeating the current value, marks the
        ''' credential choice as the caller's own.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' No code here resets the flag after this point. After any explicit assignment,
                ' the Url setter leaves credentials alone for the life of the instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by the matching private completion handler when an async call ends. Its args are
        ''' built from the results array, error, cancelled flag and user state of that call.
        ''' </summary>
        Public Event EstaActivoCompleted As EstaActivoCompletedEventHandler
        
        Public Event qrySIO_Rep_ComisionValesCompleted As qrySIO_Rep_ComisionValesCompletedEventHandler
        
        Public Event qrySIO_Rep_ObtieneClientesEfectivoCompleted As qrySIO_Rep_ObtieneClientesEfectivoCompletedEventHandler
        
        Public Event qrySIO_REP_CuadreTelvarexCompleted As qrySIO_REP_CuadreTelvarexCompletedEventHandler
        
        Public Event qrySIO_REP_CuadreTelvarexPolizaCompleted As qrySIO_REP_CuadreTelvarexPolizaCompletedEventHandler
        
        Public Event qrySIO_REP_CuadreFennoniaDiferenciasCompleted As qrySIO_REP_CuadreFennoniaDiferenciasCompletedEventHandler
        
        Public Event qrySIO_Rep_NotasCobradaCompleted As qrySIO_Rep_NotasCobradaCompletedEventHandler
        
        Public Event pa_RTransaccionesCompleted As pa_RTransaccionesCompletedEventHandler
        
        Public Event pa_RPagosCompleted As pa_RPagosCompletedEventHandler
        
        Public Event pa_RObtenECuentaCompleted As pa_RObtenECuentaCompletedEventHandler
        
        Public Event pa_RResumenDebitoCompleted As pa_RResumenDebitoCompletedEventHandler
        
        Public Event ObtenVehiculosXClienteCompleted As ObtenVehiculosXClienteCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal, wrapped style: the request is one element named after the operation,
        ''' with one child element per parameter, and the action string is sent as the SOAPAction
        ''' header. Wrapper children take their names from the VB parameter names, so renaming a
        ''' parameter in any method below changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstaActivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstaActivo() As Boolean
            ' New Object(-1) {} is a zero-length array (upper bound -1), matching an operation
            ' with no parameters. Invoke serializes the array in order and returns the
            ' deserialized values with the return value at index 0. A SOAP fault from the server
            ' surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("EstaActivo", New Object(-1) {})
            ' Under Option Strict On the Object must be converted explicitly, and CType unboxes
            ' the Boolean produced by the serializer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state, so the Completed event for a call started here reports a
        ''' UserState of Nothing.
        ''' </summary>
        Public Overloads Sub EstaActivoAsync()
            Me.EstaActivoAsync(Nothing)
        End Sub
        
        Public Overloads Sub EstaActivoAsync(ByVal userState As Object)
            If (Me.EstaActivoOperationCompleted Is Nothing) Then
                Me.EstaActivoOperationCompleted = AddressOf Me.OnEstaActivoOperationCompleted
            End If
            ' The base class calls the cached callback on the synchronization context captured
            ' when InvokeAsync starts, so in a UI application the Completed event fires on the
            ' thread that began the call. userState is held with the pending call and handed back
            ' in the event args. CancelAsync needs that same object to target the call.
            Me.InvokeAsync("EstaActivo", New Object(-1) {}, Me.EstaActivoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs that the base class passes to the callback.
        ''' </summary>
        Private Sub OnEstaActivoOperationCompleted(ByVal arg As Object)
            ' EstaActivoCompletedEvent is the delegate field VB creates behind the Public Event.
            ' Testing it first means no args object is built when nobody has subscribed, and the
            ' outcome, including any error, is dropped unobserved.
            If (Not (Me.EstaActivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are passed in the order the event-args constructor takes them:
                ' results, error, cancelled flag, user state.
                RaiseEvent EstaActivoCompleted(Me, New EstaActivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All four arguments are strings, so the proxy applies no date or number formatting to
        ''' them; what the server accepts is decided on its side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_Rep_ComisionVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO_Rep_ComisionVales(ByVal datFechaIni As String, ByVal datFechaFin As String, ByVal strRFC As String, ByVal BaseDatos As String) As clsqrySIO_Rep_ComisionVales()
            ' Array order must match both the parameter list and the server's element order:
            ' datFechaIni, datFechaFin, strRFC, BaseDatos.
            Dim results() As Object = Me.Invoke("qrySIO_Rep_ComisionVales", New Object() {datFechaIni, datFechaFin, strRFC, BaseDatos})
            ' CType of Nothing gives Nothing, not an empty array, so callers should test the
            ' result for Nothing before looping over it.
            Return CType(results(0),clsqrySIO_Rep_ComisionVales())
        End Function
        
        Public Overloads Sub qrySIO_Rep_ComisionValesAsync(ByVal datFechaIni As String, ByVal datFechaFin As String, ByVal strRFC As String, ByVal BaseDatos As String)
            Me.qrySIO_Rep_ComisionValesAsync(datFechaIni, datFechaFin, strRFC, BaseDatos, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as EstaActivoAsync: the callback is created once, and the
        ''' values are packed in the same order as in the blocking call.
        ''' </summary>
        Public Overloads Sub qrySIO_Rep_ComisionValesAsync(ByVal datFechaIni As String, ByVal datFechaFin As String, ByVal strRFC As String, ByVal BaseDatos As String, ByVal userState As Object)
            If (Me.qrySIO_Rep_ComisionValesOperationCompleted Is Nothing) Then
                Me.qrySIO_Rep_ComisionValesOperationCompleted = AddressOf Me.OnqrySIO_Rep_ComisionValesOperationCompleted
            End If
            Me.InvokeAsync("qrySIO_Rep_ComisionVales", New Object() {datFechaIni, datFechaFin, strRFC, BaseDatos}, Me.qrySIO_Rep_ComisionValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO_Rep_ComisionValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO_Rep_ComisionValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO_Rep_ComisionValesCompleted(Me, New qrySIO_Rep_ComisionValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the only qrySIO operation here without a BaseDatos argument; it sends just the
        ''' two strings Nombre and RFC.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_Rep_ObtieneClientesEfectivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO_Rep_ObtieneClientesEfectivo(ByVal Nombre As String, ByVal RFC As String) As FacturaciontblClientes()
            Dim results() As Object = Me.Invoke("qrySIO_Rep_ObtieneClientesEfectivo", New Object() {Nombre, RFC})
            ' The result is cast to FacturaciontblClientes(), which is the return type the
            ' XmlSerializer was told to read for this method.
            Return CType(results(0),FacturaciontblClientes())
        End Function
        
        Public Overloads Sub qrySIO_Rep_ObtieneClientesEfectivoAsync(ByVal Nombre As String, ByVal RFC As String)
            Me.qrySIO_Rep_ObtieneClientesEfectivoAsync(Nombre, RFC, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO_Rep_ObtieneClientesEfectivoAsync(ByVal Nombre As String, ByVal RFC As String, ByVal userState As Object)
            If (Me.qrySIO_Rep_ObtieneClientesEfectivoOperationCompleted Is Nothing) Then
                Me.qrySIO_Rep_ObtieneClientesEfectivoOperationCompleted = AddressOf Me.OnqrySIO_Rep_ObtieneClientesEfectivoOperationCompleted
            End If
            Me.InvokeAsync("qrySIO_Rep_ObtieneClientesEfectivo", New Object() {Nombre, RFC}, Me.qrySIO_Rep_ObtieneClientesEfectivoOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO_Rep_ObtieneClientesEfectivoOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO_Rep_ObtieneClientesEfectivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO_Rep_ObtieneClientesEfectivoCompleted(Me, New qrySIO_Rep_ObtieneClientesEfectivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' intAnio, intMes and intTipoNota are boxed Integers in the Object array and are
        ''' serialized as 32-bit integers. No range check on month or year happens on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_REP_CuadreTelvarex", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO_REP_CuadreTelvarex(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal intTipoNota As Integer, ByVal BaseDatos As String) As clsqrySIO_REP_CuadreTelvarex()
            Dim results() As Object = Me.Invoke("qrySIO_REP_CuadreTelvarex", New Object() {intAnio, intMes, intTipoNota, BaseDatos})
            Return CType(results(0),clsqrySIO_REP_CuadreTelvarex())
        End Function
        
        Public Overloads Sub qrySIO_REP_CuadreTelvarexAsync(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal intTipoNota As Integer, ByVal BaseDatos As String)
            Me.qrySIO_REP_CuadreTelvarexAsync(intAnio, intMes, intTipoNota, BaseDatos, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO_REP_CuadreTelvarexAsync(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal intTipoNota As Integer, ByVal BaseDatos As String, ByVal userState As Object)
            If (Me.qrySIO_REP_CuadreTelvarexOperationCompleted Is Nothing) Then
                Me.qrySIO_REP_CuadreTelvarexOperationCompleted = AddressOf Me.OnqrySIO_REP_CuadreTelvarexOperationCompleted
            End If
            Me.InvokeAsync("qrySIO_REP_CuadreTelvarex", New Object() {intAnio, intMes, intTipoNota, BaseDatos}, Me.qrySIO_REP_CuadreTelvarexOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO_REP_CuadreTelvarexOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO_REP_CuadreTelvarexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO_REP_CuadreTelvarexCompleted(Me, New qrySIO_REP_CuadreTelvarexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same four arguments as qrySIO_REP_CuadreTelvarex but is a separate remote
        ''' operation with its own action string. Its result is cast to
        ''' clsqrySio_Rep_CuadreTelvarexPoliza().
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_REP_CuadreTelvarexPoliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO_REP_CuadreTelvarexPoliza(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal intTipoNota As Integer, ByVal BaseDatos As String) As clsqrySio_Rep_CuadreTelvarexPoliza()
            Dim results() As Object = Me.Invoke("qrySIO_REP_CuadreTelvarexPoliza", New Object() {intAnio, intMes, intTipoNota, BaseDatos})
            Return CType(results(0),clsqrySio_Rep_CuadreTelvarexPoliza())
        End Function
        
        Public Overloads Sub qrySIO_REP_CuadreTelvarexPolizaAsync(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal intTipoNota As Integer, ByVal BaseDatos As String)
            Me.qrySIO_REP_CuadreTelvarexPolizaAsync(intAnio, intMes, intTipoNota, BaseDatos, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO_REP_CuadreTelvarexPolizaAsync(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal intTipoNota As Integer, ByVal BaseDatos As String, ByVal userState As Object)
            If (Me.qrySIO_REP_CuadreTelvarexPolizaOperationCompleted Is Nothing) Then
                Me.qrySIO_REP_CuadreTelvarexPolizaOperationCompleted = AddressOf Me.OnqrySIO_REP_CuadreTelvarexPolizaOperationCompleted
            End If
            Me.InvokeAsync("qrySIO_REP_CuadreTelvarexPoliza", New Object() {intAnio, intMes, intTipoNota, BaseDatos}, Me.qrySIO_REP_CuadreTelvarexPolizaOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO_REP_CuadreTelvarexPolizaOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO_REP_CuadreTelvarexPolizaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO_REP_CuadreTelvarexPolizaCompleted(Me, New qrySIO_REP_CuadreTelvarexPolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The third argument here is intDia rather than intTipoNota, and the result array is of
        ''' clsqrySio_Rep_CuadreTelvarexDiferencias.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_REP_CuadreFennoniaDiferencias", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO_REP_CuadreFennoniaDiferencias(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal intDia As Integer, ByVal BaseDatos As String) As clsqrySio_Rep_CuadreTelvarexDiferencias()
            ' The string given to Invoke must match this method's own name, because the base class
            ' finds the method and its SOAP attribute by that name through reflection. Renaming
            ' the VB method without updating the string makes the call fail at run time.
            Dim results() As Object = Me.Invoke("qrySIO_REP_CuadreFennoniaDiferencias", New Object() {intAnio, intMes, intDia, BaseDatos})
            Return CType(results(0),clsqrySio_Rep_CuadreTelvarexDiferencias())
        End Function
        
        Public Overloads Sub qrySIO_REP_CuadreFennoniaDiferenciasAsync(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal intDia As Integer, ByVal BaseDatos As String)
            Me.qrySIO_REP_CuadreFennoniaDiferenciasAsync(intAnio, intMes, intDia, BaseDatos, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO_REP_CuadreFennoniaDiferenciasAsync(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal intDia As Integer, ByVal BaseDatos As String, ByVal userState As Object)
            If (Me.qrySIO_REP_CuadreFennoniaDiferenciasOperationCompleted Is Nothing) Then
                Me.qrySIO_REP_CuadreFennoniaDiferenciasOperationCompleted = AddressOf Me.OnqrySIO_REP_CuadreFennoniaDiferenciasOperationCompleted
            End If
            Me.InvokeAsync("qrySIO_REP_CuadreFennoniaDiferencias", New Object() {intAnio, intMes, intDia, BaseDatos}, Me.qrySIO_REP_CuadreFennoniaDiferenciasOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO_REP_CuadreFennoniaDiferenciasOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO_REP_CuadreFennoniaDiferenciasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO_REP_CuadreFennoniaDiferenciasCompleted(Me, New qrySIO_REP_CuadreFennoniaDiferenciasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes three arguments only, year, month and database, with no day or type value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_Rep_NotasCobrada", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO_Rep_NotasCobrada(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal BaseDatos As String) As clsqrySIO_Rep_NotasCobradas()
            ' Element order sent: intAnio, intMes, BaseDatos.
            Dim results() As Object = Me.Invoke("qrySIO_Rep_NotasCobrada", New Object() {intAnio, intMes, BaseDatos})
            Return CType(results(0),clsqrySIO_Rep_NotasCobradas())
        End Function
        
        Public Overloads Sub qrySIO_Rep_NotasCobradaAsync(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal BaseDatos As String)
            Me.qrySIO_Rep_NotasCobradaAsync(intAnio, intMes, BaseDatos, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO_Rep_NotasCobradaAsync(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal BaseDatos As String, ByVal userState As Object)
            If (Me.qrySIO_Rep_NotasCobradaOperationCompleted Is Nothing) Then
                Me.qrySIO_Rep_NotasCobradaOperationCompleted = AddressOf Me.OnqrySIO_Rep_NotasCobradaOperationCompleted
            End If
            Me.InvokeAsync("qrySIO_Rep_NotasCobrada", New Object() {intAnio, intMes, BaseDatos}, Me.qrySIO_Rep_NotasCobradaOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO_Rep_NotasCobradaOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO_Rep_NotasCobradaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO_Rep_NotasCobradaCompleted(Me, New qrySIO_Rep_NotasCobradaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one parameter object. In wrapped style it becomes a single Parametros element
        ''' whose children are the serialized public members of pa_RTransacciones_Param.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/pa_RTransacciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pa_RTransacciones(ByVal Parametros As pa_RTransacciones_Param) As pa_RTransacciones()
            Dim results() As Object = Me.Invoke("pa_RTransacciones", New Object() {Parametros})
            ' The array element type shares this method's name. Inside the As clause and CType, VB
            ' resolves pa_RTransacciones as the type, not the function.
            Return CType(results(0),pa_RTransacciones())
        End Function
        
        Public Overloads Sub pa_RTransaccionesAsync(ByVal Parametros As pa_RTransacciones_Param)
            Me.pa_RTransaccionesAsync(Parametros, Nothing)
        End Sub
        
        Public Overloads Sub pa_RTransaccionesAsync(ByVal Parametros As pa_RTransacciones_Param, ByVal userState As Object)
            If (Me.pa_RTransaccionesOperationCompleted Is Nothing) Then
                Me.pa_RTransaccionesOperationCompleted = AddressOf Me.Onpa_RTransaccionesOperationCompleted
            End If
            Me.InvokeAsync("pa_RTransacciones", New Object() {Parametros}, Me.pa_RTransaccionesOperationCompleted, userState)
        End Sub
        
        Private Sub Onpa_RTransaccionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.pa_RTransaccionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pa_RTransaccionesCompleted(Me, New pa_RTransaccionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same single-object shape as pa_RTransacciones, with pa_RPagos_Param sent and a pa_RPagos
        ''' array returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/pa_RPagos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pa_RPagos(ByVal Parametros As pa_RPagos_Param) As pa_RPagos()
            Dim results() As Object = Me.Invoke("pa_RPagos", New Object() {Parametros})
            Return CType(results(0),pa_RPagos())
        End Function
        
        Public Overloads Sub pa_RPagosAsync(ByVal Parametros As pa_RPagos_Param)
            Me.pa_RPagosAsync(Parametros, Nothing)
        End Sub
        
        Public Overloads Sub pa_RPagosAsync(ByVal Parametros As pa_RPagos_Param, ByVal userState As Object)
            If (Me.pa_RPagosOperationCompleted Is Nothing) Then
                Me.pa_RPagosOperationCompleted = AddressOf Me.Onpa_RPagosOperationCompleted
            End If
            Me.InvokeAsync("pa_RPagos", New Object() {Parametros}, Me.pa_RPagosOperationCompleted, userState)
        End Sub
        
        Private Sub Onpa_RPagosOperationCompleted(ByVal arg As Object)
            If (Not (Me.pa_RPagosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pa_RPagosCompleted(Me, New pa_RPagosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The remote name pa_RObtenECuenta differs from its types pa_ObtenECuenta_Param and
        ''' pa_ObtenECuenta. The operation called is fixed by the method name and action string, not
        ''' by the type names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/pa_RObtenECuenta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pa_RObtenECuenta(ByVal Parametros As pa_ObtenECuenta_Param) As pa_ObtenECuenta()
            Dim results() As Object = Me.Invoke("pa_RObtenECuenta", New Object() {Parametros})
            Return CType(results(0),pa_ObtenECuenta())
        End Function
        
        Public Overloads Sub pa_RObtenECuentaAsync(ByVal Parametros As pa_ObtenECuenta_Param)
            Me.pa_RObtenECuentaAsync(Parametros, Nothing)
        End Sub
        
        Public Overloads Sub pa_RObtenECuentaAsync(ByVal Parametros As pa_ObtenECuenta_Param, ByVal userState As Object)
            If (Me.pa_RObtenECuentaOperationCompleted Is Nothing) Then
                Me.pa_RObtenECuentaOperationCompleted = AddressOf Me.Onpa_RObtenECuentaOperationCompleted
            End If
            Me.InvokeAsync("pa_RObtenECuenta", New Object() {Parametros}, Me.pa_RObtenECuentaOperationCompleted, userState)
        End Sub
        
        Private Sub Onpa_RObtenECuentaOperationCompleted(ByVal arg As Object)
            If (Not (Me.pa_RObtenECuentaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pa_RObtenECuentaCompleted(Me, New pa_RObtenECuentaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The remote name pa_RResumenDebito likewise differs from its types pa_ResumenDebito_Param
        ''' and pa_ResumenDebito.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/pa_RResumenDebito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pa_RResumenDebito(ByVal Parametros As pa_ResumenDebito_Param) As pa_ResumenDebito()
            Dim results() As Object = Me.Invoke("pa_RResumenDebito", New Object() {Parametros})
            Return CType(results(0),pa_ResumenDebito())
        End Function
        
        Public Overloads Sub pa_RResumenDebitoAsync(ByVal Parametros As pa_ResumenDebito_Param)
            Me.pa_RResumenDebitoAsync(Parametros, Nothing)
        End Sub
        
        Public Overloads Sub pa_RResumenDebitoAsync(ByVal Parametros As pa_ResumenDebito_Param, ByVal userState As Object)
            If (Me.pa_RResumenDebitoOperationCompleted Is Nothing) Then
                Me.pa_RResumenDebitoOperationCompleted = AddressOf Me.Onpa_RResumenDebitoOperationCompleted
            End If
            Me.InvokeAsync("pa_RResumenDebito", New Object() {Parametros}, Me.pa_RResumenDebitoOperationCompleted, userState)
        End Sub
        
        Private Sub Onpa_RResumenDebitoOperationCompleted(ByVal arg As Object)
            If (Not (Me.pa_RResumenDebitoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pa_RResumenDebitoCompleted(Me, New pa_RResumenDebitoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The single Integer NoCliente is sent as one child element named NoCliente.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenVehiculosXCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenVehiculosXCliente(ByVal NoCliente As Integer) As Vehiculos()
            Dim results() As Object = Me.Invoke("ObtenVehiculosXCliente", New Object() {NoCliente})
            ' The result is cast to an array of Vehiculos. A response without that array gives
            ' Nothing here.
            Return CType(results(0),Vehiculos())
        End Function
        
        Public Overloads Sub ObtenVehiculosXClienteAsync(ByVal NoCliente As Integer)
            Me.ObtenVehiculosXClienteAsync(NoCliente, Nothing)
        End Sub
        
        Public Overloads Sub ObtenVehiculosXClienteAsync(ByVal NoCliente As Integer, ByVal userState As Object)
            If (Me.ObtenVehiculosXClienteOperationCompleted Is Nothing) Then
                Me.ObtenVehiculosXClienteOperationCompleted = AddressOf Me.OnObtenVehiculosXClienteOperationCompleted
            End If
            Me.InvokeAsync("ObtenVehiculosXCliente", New Object() {NoCliente}, Me.ObtenVehiculosXClienteOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenVehiculosXClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenVehiculosXClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As in every other completion handler here, an unsubscribed event means the
                ' result or error of the call is discarded.
                RaiseEvent ObtenVehiculosXClienteCompleted(Me, New ObtenVehiculosXClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base method and forwards to it unchanged. The userState must be the same
        ''' object reference that was passed to the Async overload being cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose host is localhost in any letter case and
        ''' whose port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty string returns False before parsing, since New Uri would throw
            ' on either.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address throws UriFormatException here, which then escapes
            ' from the Url setter or the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
