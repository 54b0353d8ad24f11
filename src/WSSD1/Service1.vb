Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSSD1
    
    ''' <summary>
    ''' The binding attribute names the SOAP binding Service1Soap, and each method below uses it by
    ''' default. DebuggerStepThrough makes Step Into pass over these members, so stepping from
    ''' calling code returns to the caller instead of entering this class. DesignerCategory("code")
    ''' makes Visual Studio open the file as code rather than in a component designer. The inherited
    ''' SoapHttpClientProtocol does the real work for every member here: HTTP transport, XML
    ''' serialization of arguments and replies, and the bookkeeping of pending asynchronous calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' There is one SendOrPostCallback per asynchronous operation. It is created on the first
        ''' Async call for that operation and reused afterwards. A field that is still Nothing only
        ''' means that operation has not yet been started asynchronously on this instance.
        ''' </summary>
        Private EstaActivoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field and every callback field after it follow the rule in the summary above, and
        ''' each is written only by its own Async overload. If two threads start the same operation
        ''' for the first time at once, both may assign. Each copy calls the same handler, so the
        ''' result is the same whichever write lands last.
        ''' </summary>
        Private SD_BusquedaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneVehiculoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneTransaccionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneMotivosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The operation behind this callback returns nothing, so its handler reports completion
        ''' without any result value. The callbacks of the other Sub operations further down work
        ''' the same way.
        ''' </summary>
        Private SD_InsertaBitacoraOperacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneEstacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_VerificaClienteValidaEmpleadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneEmpleadoAValidarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneProductosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_AutorizaTransaccOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneTransaccionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ModificaClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneAplicacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneEstacionesAutorizadasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ActualizaEstacionesAutorizadasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ReporteVehiculosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneEstacioneIUGOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ActualizaEstacionIUGOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_InsertaObservacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneObservacionesEstacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneOperacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneTipoOperacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_InsertaBitacoraVehiculoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ModificaVehiculoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneBitacoraVehiculoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_RegistraSesionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_EliminaTransaccionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ValidaCapturaTransaccionEstacioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneIncidenciasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_EstadoCtaDebitoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneEstacionesMapaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_EliminaObservacionesEstacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneProductosAutorizadosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_ReporteTransaccionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LiberaValeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneValesALiberarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_InsertaVehiculoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_BorraVehiculoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneRestriccionesXClaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneRestriccionesXNombreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneDepartamentosXClaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneDepartamentosXNombreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_ObtieneFolioDeptoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SD_InsertaDeptosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActualizaFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerInfoCentralOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerInfoZonasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerInfoConsumosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerValesDiaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardarBitacoraEncOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardarBitacoraDetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LiberaValeCentralOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LiberarValeZonasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LiberaValeConsumosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This becomes True once a caller assigns UseDefaultCredentials through the property
        ''' below, or once the constructor finds a non-local address. While it is False, the Url
        ''' setter may switch default credentials off by itself.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint comes from the application settings, so a deployment can point at another
        ''' server without changing code. Timeout, proxy and the other transport options keep the
        ''' base class defaults, so the timeout stays at 100 000 ms unless a caller changes it.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first and sets the transport defaults. Url is assigned
            ' only afterwards, so the setter below compares against whatever address the base
            ' class held before any setting was applied.
            MyBase.New
            ' This assignment goes through the shadowing Url property below. The base Url holds no
            ' local address yet, so the credential switch in that setter cannot fire here.
            Me.Url = My.MySettings.Default.DalmeVel_WSSD1_Service1
            ' This check parses the configured address. A relative or malformed setting throws
            ' UriFormatException out of the constructor, so no instance is created.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' With True, each request carries the default credentials of the account running
                ' the process. This lets a development server on this machine that checks Windows
                ' credentials accept calls without any extra setup.
                Me.UseDefaultCredentials = true
                ' The assignment just above went through the shadowing property, which set the
                ' flag to True. Resetting it keeps the automatic switch in the Url setter
                ' available, so a later move to a remote address still turns those credentials
                ' off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any other address leaves default credentials off and counts as an explicit
                ' choice. From then on, changing Url never touches credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This uses Shadows, not Overrides. Code that reaches this object through a base-class
        ''' reference sets WebClientProtocol.Url directly and bypasses the credential rule below.
        ''' </summary>
        Public Shadows Property Url As String
            Get
                ' Reading through this property or through a base-class reference gives the same
                ' value. Only writes differ, because the setter adds the credential rule.
                Return MyBase.Url
            End Get
            Set
                ' Credentials are dropped only when all three conditions hold: the current address
                ' is local, nobody has chosen credentials explicitly, and the new address is not
                ' local. Moving from localhost:8080 to a remote host drops them; moving from
                ' localhost:8080 to localhost:9090 keeps them. Assigning Nothing also drops them,
                ' because Nothing counts as not local. When the first two conditions hold, the new
                ' value must parse as an absolute URI, or the Uri constructor throws before the
                ' address changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes to the base property directly, so the explicit-choice flag stays
                    ' False and a later move back to a local address is handled the same way.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The address is stored only after the credential decision, so the check above
                ' still saw the old address through MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment counts as an explicit choice, even one that repeats the value already in
        ''' effect. After that, the Url setter never changes credentials again.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials As Boolean
            Get
                ' Reads the base value directly, so the result reflects assignments made through
                ' this property, through the base class, or by the Url setter's automatic switch.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Writes the base property, which is the value the inherited request code reads
                ' when it sends a call.
                MyBase.UseDefaultCredentials = value
                ' Worked case: the constructor found a local address, so credentials are True and
                ' the flag is False. Assigning True here sets the flag, and a later change of Url
                ' to a remote host then leaves credentials at True instead of dropping them.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Completed events are raised on the synchronization context that was current when the
        ''' Async call started. For a call made from a form, that is the UI thread, so handlers can
        ''' update controls without marshalling.
        ''' </summary>
        Public Event EstaActivoCompleted As EstaActivoCompletedEventHandler
        
        ''' <summary>
        ''' Each event below is raised only by its matching On...OperationCompleted handler, and
        ''' that handler runs only for calls started through the Async overloads. The blocking
        ''' method of the same name never raises its event.
        ''' </summary>
        Public Event SD_BusquedaCompleted As SD_BusquedaCompletedEventHandler
        
        Public Event SD_ObtieneClienteCompleted As SD_ObtieneClienteCompletedEventHandler
        
        Public Event SD_ObtieneVehiculoCompleted As SD_ObtieneVehiculoCompletedEventHandler
        
        Public Event SD_ObtieneTransaccionesCompleted As SD_ObtieneTransaccionesCompletedEventHandler
        
        Public Event SD_ObtieneValesCompleted As SD_ObtieneValesCompletedEventHandler
        
        Public Event SD_ObtieneMotivosCompleted As SD_ObtieneMotivosCompletedEventHandler
        
        ''' <summary>
        ''' Operations that return nothing raise their event with a plain AsyncCompletedEventArgs,
        ''' which carries only Error, Cancelled and UserState.
        ''' </summary>
        Public Event SD_InsertaBitacoraOperacionCompleted As SD_InsertaBitacoraOperacionCompletedEventHandler
        
        Public Event SD_ObtieneEstacionesCompleted As SD_ObtieneEstacionesCompletedEventHandler
        
        Public Event SD_VerificaClienteValidaEmpleadoCompleted As SD_VerificaClienteValidaEmpleadoCompletedEventHandler
        
        Public Event SD_ObtieneEmpleadoAValidarCompleted As SD_ObtieneEmpleadoAValidarCompletedEventHandler
        
        Public Event SD_ObtieneProductosCompleted As SD_ObtieneProductosCompletedEventHandler
        
        Public Event SD_AutorizaTransaccCompleted As SD_AutorizaTransaccCompletedEventHandler
        
        Public Event SD_ObtieneTransaccionCompleted As SD_ObtieneTransaccionCompletedEventHandler
        
        Public Event SD_ModificaClienteCompleted As SD_ModificaClienteCompletedEventHandler
        
        Public Event SD_ObtieneAplicacionesCompleted As SD_ObtieneAplicacionesCompletedEventHandler
        
        Public Event SD_ObtieneEstacionesAutorizadasCompleted As SD_ObtieneEstacionesAutorizadasCompletedEventHandler
        
        Public Event SD_ActualizaEstacionesAutorizadasCompleted As SD_ActualizaEstacionesAutorizadasCompletedEventHandler
        
        Public Event SD_ReporteVehiculosCompleted As SD_ReporteVehiculosCompletedEventHandler
        
        Public Event SD_ObtieneEstacioneIUGCompleted As SD_ObtieneEstacioneIUGCompletedEventHandler
        
        Public Event SD_ActualizaEstacionIUGCompleted As SD_ActualizaEstacionIUGCompletedEventHandler
        
        Public Event SD_InsertaObservacionesCompleted As SD_InsertaObservacionesCompletedEventHandler
        
        Public Event SD_ObtieneObservacionesEstacionesCompleted As SD_ObtieneObservacionesEstacionesCompletedEventHandler
        
        Public Event SD_ObtieneOperacionesCompleted As SD_ObtieneOperacionesCompletedEventHandler
        
        Public Event SD_ObtieneTipoOperacionesCompleted As SD_ObtieneTipoOperacionesCompletedEventHandler
        
        Public Event SD_InsertaBitacoraVehiculoCompleted As SD_InsertaBitacoraVehiculoCompletedEventHandler
        
        Public Event SD_ModificaVehiculoCompleted As SD_ModificaVehiculoCompletedEventHandler
        
        Public Event SD_ObtieneBitacoraVehiculoCompleted As SD_ObtieneBitacoraVehiculoCompletedEventHandler
        
        Public Event SD_RegistraSesionCompleted As SD_RegistraSesionCompletedEventHandler
        
        Public Event SD_EliminaTransaccionCompleted As SD_EliminaTransaccionCompletedEventHandler
        
        Public Event SD_ValidaCapturaTransaccionEstacioCompleted As SD_ValidaCapturaTransaccionEstacioCompletedEventHandler
        
        Public Event SD_ObtieneIncidenciasCompleted As SD_ObtieneIncidenciasCompletedEventHandler
        
        Public Event SD_EstadoCtaDebitoCompleted As SD_EstadoCtaDebitoCompletedEventHandler
        
        Public Event SD_ObtieneEstacionesMapaCompleted As SD_ObtieneEstacionesMapaCompletedEventHandler
        
        Public Event SD_EliminaObservacionesEstacionesCompleted As SD_EliminaObservacionesEstacionesCompletedEventHandler
        
        Public Event SD_ObtieneProductosAutorizadosCompleted As SD_ObtieneProductosAutorizadosCompletedEventHandler
        
        Public Event qrySIO8_ReporteTransaccionesCompleted As qrySIO8_ReporteTransaccionesCompletedEventHandler
        
        Public Event LiberaValeCompleted As LiberaValeCompletedEventHandler
        
        Public Event ObtieneValesALiberarCompleted As ObtieneValesALiberarCompletedEventHandler
        
        Public Event SD_InsertaVehiculoCompleted As SD_InsertaVehiculoCompletedEventHandler
        
        Public Event SD_BorraVehiculoCompleted As SD_BorraVehiculoCompletedEventHandler
        
        Public Event SD_ObtieneRestriccionesXClaveCompleted As SD_ObtieneRestriccionesXClaveCompletedEventHandler
        
        Public Event SD_ObtieneRestriccionesXNombreCompleted As SD_ObtieneRestriccionesXNombreCompletedEventHandler
        
        Public Event SD_ObtieneDepartamentosXClaveCompleted As SD_ObtieneDepartamentosXClaveCompletedEventHandler
        
        Public Event SD_ObtieneDepartamentosXNombreCompleted As SD_ObtieneDepartamentosXNombreCompletedEventHandler
        
        Public Event SD_ObtieneFolioDeptoCompleted As SD_ObtieneFolioDeptoCompletedEventHandler
        
        Public Event SD_InsertaDeptosCompleted As SD_InsertaDeptosCompletedEventHandler
        
        Public Event ActualizaFieldCompleted As ActualizaFieldCompletedEventHandler
        
        Public Event ObtenerInfoCentralCompleted As ObtenerInfoCentralCompletedEventHandler
        
        Public Event ObtenerInfoZonasCompleted As ObtenerInfoZonasCompletedEventHandler
        
        Public Event ObtenerInfoConsumosCompleted As ObtenerInfoConsumosCompletedEventHandler
        
        Public Event ObtenerValesDiaCompleted As ObtenerValesDiaCompletedEventHandler
        
        Public Event GuardarBitacoraEncCompleted As GuardarBitacoraEncCompletedEventHandler
        
        Public Event GuardarBitacoraDetCompleted As GuardarBitacoraDetCompletedEventHandler
        
        Public Event LiberaValeCentralCompleted As LiberaValeCentralCompletedEventHandler
        
        Public Event LiberarValeZonasCompleted As LiberarValeZonasCompletedEventHandler
        
        Public Event LiberaValeConsumosCompleted As LiberaValeConsumosCompletedEventHandler
        
        ''' <summary>
        ''' Takes no arguments and returns the service's Boolean answer. Like every blocking method
        ''' here, it holds the calling thread until the response arrives or the timeout expires. A
        ''' SOAP fault or a network failure surfaces as an exception, never as a False result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstaActivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstaActivo() As Boolean
            ' The string must be the name of this same method. The base class looks up this
            ' method's SOAP attribute by that name through reflection, so renaming the method
            ' without changing the string breaks the call. The empty array matches a web method
            ' with no parameters.
            Dim results() As Object = Me.Invoke("EstaActivo", New Object(-1) {})
            ' Results holds the return value first, followed by any out parameters; none exist
            ' here, so index 0 is the only entry.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This convenience overload passes Nothing as userState. Every overlapping call made
        ''' through it carries the same Nothing state, so the handler cannot tell those calls apart,
        ''' and CancelAsync(Nothing) is the only way to reach them.
        ''' </summary>
        Public Overloads Sub EstaActivoAsync()
            Me.EstaActivoAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the Completed event and is the key CancelAsync uses to
        ''' find this call. When several calls run at once, give each its own state object, because
        ''' the base class rejects a state already held by an outstanding call.
        ''' </summary>
        Public Overloads Sub EstaActivoAsync(ByVal userState As Object)
            ' The delegate is created once and cached, so repeated calls reuse the same callback
            ' instead of allocating a new one.
            If (Me.EstaActivoOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance. While a call is pending, the base
                ' class holds the delegate and therefore keeps the proxy reachable.
                Me.EstaActivoOperationCompleted = AddressOf Me.OnEstaActivoOperationCompleted
            End If
            ' Returns immediately. The answer, an error or a cancellation arrives only through
            ' EstaActivoCompleted.
            Me.InvokeAsync("EstaActivo", New Object(-1) {}, Me.EstaActivoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class on the captured synchronization context, with arg holding the
        ''' InvokeCompletedEventArgs it built for this call.
        ''' </summary>
        Private Sub OnEstaActivoOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the outcome is discarded, including any error. Attach the
            ' handler before starting the call, or a fault goes unnoticed.
            If (Not (Me.EstaActivoCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs as arg. The cast only restores
                ' its static type so that Results, Error, Cancelled and UserState can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results, error, cancellation flag and user state are passed into the typed
                ' arguments. Handlers should check Error and Cancelled before using the result.
                RaiseEvent EstaActivoCompleted(Me, New EstaActivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends TipoBusqueda and txtBusqueda as plain strings. What each search type means is
        ''' decided by the service, not here. Both parameters are strings, so swapping them compiles
        ''' and still sends a valid request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_Busqueda", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_Busqueda(ByVal TipoBusqueda As String, ByVal txtBusqueda As String) As SD_Busqueda()
            ' Arguments go in signature order. The base class pairs array entries with this
            ' method's parameters by position, so the array and the signature must stay in step.
            Dim results() As Object = Me.Invoke("SD_Busqueda", New Object() {TipoBusqueda, txtBusqueda})
            ' Depending on the response, an empty search can come back as a zero-length array or
            ' as Nothing. Callers should handle both.
            Return CType(results(0),SD_Busqueda())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state. Both search strings pass through untouched, so leading or
        ''' trailing spaces in txtBusqueda reach the service as typed.
        ''' </summary>
        Public Overloads Sub SD_BusquedaAsync(ByVal TipoBusqueda As String, ByVal txtBusqueda As String)
            Me.SD_BusquedaAsync(TipoBusqueda, txtBusqueda, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same two strings as the blocking SD_Busqueda, plus the state object that comes
        ''' back in SD_BusquedaCompleted.
        ''' </summary>
        Public Overloads Sub SD_BusquedaAsync(ByVal TipoBusqueda As String, ByVal txtBusqueda As String, ByVal userState As Object)
            If (Me.SD_BusquedaOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous search and reused afterwards. The blocking
                ' SD_Busqueda never touches this field.
                Me.SD_BusquedaOperationCompleted = AddressOf Me.OnSD_BusquedaOperationCompleted
            End If
            ' Starts the request and returns. The array built from the response arrives later, in
            ' the handler below, as InvokeCompletedEventArgs.Results.
            Me.InvokeAsync("SD_Busqueda", New Object() {TipoBusqueda, txtBusqueda}, Me.SD_BusquedaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Posted through the synchronization context captured when SD_BusquedaAsync began. Without
        ''' one, as in a console program or a Windows service, it runs on a thread-pool thread, and
        ''' handlers must marshal any UI work themselves.
        ''' </summary>
        Private Sub OnSD_BusquedaOperationCompleted(ByVal arg As Object)
            ' SD_BusquedaCompletedEvent is the hidden backing field VB declares for the
            ' SD_BusquedaCompleted event. Testing it first avoids building the argument object
            ' when no handler is attached.
            If (Not (Me.SD_BusquedaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, whose entry 0 holds the SD_Busqueda array, goes to the typed arguments
                ' together with the error, the cancellation flag and the caller's state.
                RaiseEvent SD_BusquedaCompleted(Me, New SD_BusquedaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The client number is sent as xs:int. The reply is an array even though it is looked up
        ''' by one number, so zero, one or several SD_Clientes entries all have to be handled.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneCliente(ByVal NoCliente As Integer) As SD_Clientes()
            ' The Integer is boxed into the argument array. Nothing checks its range, so 0 or a
            ' negative number is sent just like any valid client number.
            Dim results() As Object = Me.Invoke("SD_ObtieneCliente", New Object() {NoCliente})
            ' Because Option Strict is Off, any conversion elsewhere in the file can be implicit.
            ' The cast here is explicit and fails loudly if the response type ever differs.
            Return CType(results(0),SD_Clientes())
        End Function
        
        ''' <summary>
        ''' With Nothing as state, a handler serving several lookups can tell which client an answer
        ''' belongs to only from the returned entries themselves.
        ''' </summary>
        Public Overloads Sub SD_ObtieneClienteAsync(ByVal NoCliente As Integer)
            Me.SD_ObtieneClienteAsync(NoCliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same argument as the blocking SD_ObtieneCliente, plus the state echoed back in
        ''' SD_ObtieneClienteCompleted.
        ''' </summary>
        Public Overloads Sub SD_ObtieneClienteAsync(ByVal NoCliente As Integer, ByVal userState As Object)
            If (Me.SD_ObtieneClienteOperationCompleted Is Nothing) Then
                Me.SD_ObtieneClienteOperationCompleted = AddressOf Me.OnSD_ObtieneClienteOperationCompleted
            End If
            ' This one-element array mirrors the blocking call exactly. If the service gains a
            ' parameter, both arrays and both signatures have to change together.
            Me.InvokeAsync("SD_ObtieneCliente", New Object() {NoCliente}, Me.SD_ObtieneClienteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each lookup started by SD_ObtieneClienteAsync. A cancelled or failed
        ''' lookup also ends here, with Cancelled or Error set instead of a usable result.
        ''' </summary>
        Private Sub OnSD_ObtieneClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments receive Results, where entry 0 is the SD_Clientes array.
                ' When the call failed, the Error value, not the array, explains what happened.
                RaiseEvent SD_ObtieneClienteCompleted(Me, New SD_ObtieneClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A single Parametros object is serialized as one complex element. Only its public fields
        ''' and properties reach the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneVehiculo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneVehiculo(ByVal Param As Parametros) As SD_Vehiculos()
            ' The array holds the Parametros reference itself, not a copy. A Nothing Param is
            ' accepted here and reaches the serializer with nothing to write, so how that case is
            ' treated is up to the service.
            Dim results() As Object = Me.Invoke("SD_ObtieneVehiculo", New Object() {Param})
            ' SD_Vehiculos is the same type that SD_ModificaVehiculo and SD_InsertaVehiculo send,
            ' so an entry from this array can be edited and passed back to either.
            Return CType(results(0),SD_Vehiculos())
        End Function
        
        Public Overloads Sub SD_ObtieneVehiculoAsync(ByVal Param As Parametros)
            Me.SD_ObtieneVehiculoAsync(Param, Nothing)
        End Sub
        
        ''' <summary>
        ''' Param stays referenced by the pending call. Leave the object unchanged until
        ''' SD_ObtieneVehiculoCompleted fires, so the request carries the values that were meant.
        ''' </summary>
        Public Overloads Sub SD_ObtieneVehiculoAsync(ByVal Param As Parametros, ByVal userState As Object)
            If (Me.SD_ObtieneVehiculoOperationCompleted Is Nothing) Then
                Me.SD_ObtieneVehiculoOperationCompleted = AddressOf Me.OnSD_ObtieneVehiculoOperationCompleted
            End If
            ' Queues the request with the cached callback. The vehicle array comes back later
            ' through the handler below.
            Me.InvokeAsync("SD_ObtieneVehiculo", New Object() {Param}, Me.SD_ObtieneVehiculoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneVehiculoOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing field. When nothing listens, the outcome of the call,
            ' including any error, is dropped without a trace.
            If (Not (Me.SD_ObtieneVehiculoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SD_ObtieneVehiculoCompleted(Me, New SD_ObtieneVehiculoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends ten arguments in a fixed order: three Integer numbers, Top, three Boolean flags
        ''' and three strings. Swapping two Integers or two Booleans still compiles and still
        ''' produces a valid request, so argument order is the thing to check. Both dates travel as
        ''' strings, so their format is whatever the service parses.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneTransacciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneTransacciones(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer, ByVal NoEstacion As Integer, ByVal Top As Integer, ByVal Todas As Boolean, ByVal EstacionesAfiliadas As Boolean, ByVal EstacionesGALNODOR As Boolean, ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Origen As String) As SD_Transacc()
            ' Builds the ten-element array in signature order. Top is just another Integer here,
            ' so any limit it implies is applied by the service. The proxy never trims the reply.
            Dim results() As Object = Me.Invoke("SD_ObtieneTransacciones", New Object() {NoCliente, NoVehiculo, NoEstacion, Top, Todas, EstacionesAfiliadas, EstacionesGALNODOR, FechaInicial, FechaFinal, Origen})
            ' The reply's length is whatever the service sends. Code that relies on Top should not
            ' assume the array holds exactly that many entries.
            Return CType(results(0),SD_Transacc())
        End Function
        
        ''' <summary>
        ''' Forwards all ten values with a Nothing state. This overload and the one below must list
        ''' the parameters in the same order, or values would land in the wrong slots without any
        ''' error.
        ''' </summary>
        Public Overloads Sub SD_ObtieneTransaccionesAsync(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer, ByVal NoEstacion As Integer, ByVal Top As Integer, ByVal Todas As Boolean, ByVal EstacionesAfiliadas As Boolean, ByVal EstacionesGALNODOR As Boolean, ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Origen As String)
            Me.SD_ObtieneTransaccionesAsync(NoCliente, NoVehiculo, NoEstacion, Top, Todas, EstacionesAfiliadas, EstacionesGALNODOR, FechaInicial, FechaFinal, Origen, Nothing)
        End Sub
        
        Public Overloads Sub SD_ObtieneTransaccionesAsync(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer, ByVal NoEstacion As Integer, ByVal Top As Integer, ByVal Todas As Boolean, ByVal EstacionesAfiliadas As Boolean, ByVal EstacionesGALNODOR As Boolean, ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Origen As String, ByVal userState As Object)
            If (Me.SD_ObtieneTransaccionesOperationCompleted Is Nothing) Then
                Me.SD_ObtieneTransaccionesOperationCompleted = AddressOf Me.OnSD_ObtieneTransaccionesOperationCompleted
            End If
            ' The asynchronous form sends the same ten values in the same order as the blocking
            ' call.
            Me.InvokeAsync("SD_ObtieneTransacciones", New Object() {NoCliente, NoVehiculo, NoEstacion, Top, Todas, EstacionesAfiliadas, EstacionesGALNODOR, FechaInicial, FechaFinal, Origen}, Me.SD_ObtieneTransaccionesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of a transaction query started asynchronously, on the context
        ''' captured when the query began.
        ''' </summary>
        Private Sub OnSD_ObtieneTransaccionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneTransaccionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Entry 0 of Results is the SD_Transacc array. The same element type comes back on
                ' its own, not in an array, from SD_ObtieneTransaccion.
                RaiseEvent SD_ObtieneTransaccionesCompleted(Me, New SD_ObtieneTransaccionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both keys are Integers sent in client-then-vehicle order. Passing them the other way
        ''' round is not detected on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneVales(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer) As SD_ValesElectronicos()
            ' NoCliente fills the first slot and NoVehiculo the second. The base class writes each
            ' value under the name of the parameter at that position, so the array order, not the
            ' variable names, decides which element carries which value.
            Dim results() As Object = Me.Invoke("SD_ObtieneVales", New Object() {NoCliente, NoVehiculo})
            ' The SD_ValesElectronicos array is cast exactly as it arrives. Before indexing into
            ' it, check for Nothing and for zero length, as with the other list lookups.
            Return CType(results(0),SD_ValesElectronicos())
        End Function
        
        ''' <summary>
        ''' Forwards both keys with a Nothing state, in the same client-then-vehicle order as the
        ''' blocking call.
        ''' </summary>
        Public Overloads Sub SD_ObtieneValesAsync(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer)
            Me.SD_ObtieneValesAsync(NoCliente, NoVehiculo, Nothing)
        End Sub
        
        Public Overloads Sub SD_ObtieneValesAsync(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer, ByVal userState As Object)
            If (Me.SD_ObtieneValesOperationCompleted Is Nothing) Then
                Me.SD_ObtieneValesOperationCompleted = AddressOf Me.OnSD_ObtieneValesOperationCompleted
            End If
            ' Queues the request. The SD_ValesElectronicos array reaches SD_ObtieneValesCompleted
            ' later, through Results.
            Me.InvokeAsync("SD_ObtieneVales", New Object() {NoCliente, NoVehiculo}, Me.SD_ObtieneValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry entry 0 of Results along with Error, Cancelled and the
                ' state that came back.
                RaiseEvent SD_ObtieneValesCompleted(Me, New SD_ObtieneValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a single Integer type code and returns an SD_Motivos array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneMotivos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneMotivos(ByVal Tipo As Integer) As SD_Motivos()
            ' Tipo is sent as xs:int with no check on this side. Which codes are valid is decided
            ' by the service.
            Dim results() As Object = Me.Invoke("SD_ObtieneMotivos", New Object() {Tipo})
            ' Cast straight to SD_Motivos(). Callers that index into the array should handle
            ' Nothing and zero length first.
            Return CType(results(0),SD_Motivos())
        End Function
        
        Public Overloads Sub SD_ObtieneMotivosAsync(ByVal Tipo As Integer)
            Me.SD_ObtieneMotivosAsync(Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Tipo is boxed into a new array on every call, so reusing one variable for later calls
        ''' does not affect requests already queued.
        ''' </summary>
        Public Overloads Sub SD_ObtieneMotivosAsync(ByVal Tipo As Integer, ByVal userState As Object)
            If (Me.SD_ObtieneMotivosOperationCompleted Is Nothing) Then
                Me.SD_ObtieneMotivosOperationCompleted = AddressOf Me.OnSD_ObtieneMotivosOperationCompleted
            End If
            Me.InvokeAsync("SD_ObtieneMotivos", New Object() {Tipo}, Me.SD_ObtieneMotivosOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneMotivosOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneMotivosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Entry 0 of Results, the SD_Motivos array, is handed to the typed arguments with
                ' the usual error, cancellation and state values.
                RaiseEvent SD_ObtieneMotivosCompleted(Me, New SD_ObtieneMotivosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns nothing, so success is known only because no exception was thrown. The operation
        ''' record is sent as one complex element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_InsertaBitacoraOperacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SD_InsertaBitacoraOperacion(ByVal Operacion As SD_BitacoraOperaciones)
            ' The returned array is ignored. The Operacion reference is written as one element,
            ' named after the parameter.
            Me.Invoke("SD_InsertaBitacoraOperacion", New Object() {Operacion})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state. If no handler is attached to
        ''' SD_InsertaBitacoraOperacionCompleted, a failed insert started this way goes unreported.
        ''' </summary>
        Public Overloads Sub SD_InsertaBitacoraOperacionAsync(ByVal Operacion As SD_BitacoraOperaciones)
            Me.SD_InsertaBitacoraOperacionAsync(Operacion, Nothing)
        End Sub
        
        Public Overloads Sub SD_InsertaBitacoraOperacionAsync(ByVal Operacion As SD_BitacoraOperaciones, ByVal userState As Object)
            If (Me.SD_InsertaBitacoraOperacionOperationCompleted Is Nothing) Then
                Me.SD_InsertaBitacoraOperacionOperationCompleted = AddressOf Me.OnSD_InsertaBitacoraOperacionOperationCompleted
            End If
            ' Queues the insert. The argument array refers to the caller's Operacion object rather
            ' than holding a copy of it.
            Me.InvokeAsync("SD_InsertaBitacoraOperacion", New Object() {Operacion}, Me.SD_InsertaBitacoraOperacionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the insert finishes. The only information is whether it failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnSD_InsertaBitacoraOperacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_InsertaBitacoraOperacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is passed on because the operation returns nothing.
                RaiseEvent SD_InsertaBitacoraOperacionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one station number and returns an SD_Estaciones array, which can be empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneEstaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneEstaciones(ByVal NoEstacion As Integer) As SD_Estaciones()
            ' NoEstacion is the only argument. SD_ObtieneProductos, SD_ObtieneIncidencias and
            ' SD_ObtieneObservacionesEstaciones also take a station number as an Integer.
            Dim results() As Object = Me.Invoke("SD_ObtieneEstaciones", New Object() {NoEstacion})
            ' Cast of entry 0 to SD_Estaciones(). Whether an unknown station produces a fault or
            ' an empty reply is decided by the service.
            Return CType(results(0),SD_Estaciones())
        End Function
        
        Public Overloads Sub SD_ObtieneEstacionesAsync(ByVal NoEstacion As Integer)
            Me.SD_ObtieneEstacionesAsync(NoEstacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same station argument as the blocking call, plus the state returned in
        ''' SD_ObtieneEstacionesCompleted.
        ''' </summary>
        Public Overloads Sub SD_ObtieneEstacionesAsync(ByVal NoEstacion As Integer, ByVal userState As Object)
            If (Me.SD_ObtieneEstacionesOperationCompleted Is Nothing) Then
                Me.SD_ObtieneEstacionesOperationCompleted = AddressOf Me.OnSD_ObtieneEstacionesOperationCompleted
            End If
            ' Queues the station lookup with the cached callback. The blocking
            ' SD_ObtieneEstaciones is not involved.
            Me.InvokeAsync("SD_ObtieneEstaciones", New Object() {NoEstacion}, Me.SD_ObtieneEstacionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneEstacionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneEstacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments wrap entry 0 of Results, the SD_Estaciones array, with the
                ' error, cancellation flag and state.
                RaiseEvent SD_ObtieneEstacionesCompleted(Me, New SD_ObtieneEstacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the service's Boolean answer for one client number. A fault throws rather than
        ''' returning False, so False always comes from the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_VerificaClienteValidaEmpleado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_VerificaClienteValidaEmpleado(ByVal NoCliente As Integer) As Boolean
            ' One Integer in, one Boolean out. Nothing is cached, so each call is a fresh round
            ' trip, even for a client number already checked.
            Dim results() As Object = Me.Invoke("SD_VerificaClienteValidaEmpleado", New Object() {NoCliente})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SD_VerificaClienteValidaEmpleadoAsync(ByVal NoCliente As Integer)
            Me.SD_VerificaClienteValidaEmpleadoAsync(NoCliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same client number as the blocking form, plus a state object. The answer is not
        ''' available when this method returns.
        ''' </summary>
        Public Overloads Sub SD_VerificaClienteValidaEmpleadoAsync(ByVal NoCliente As Integer, ByVal userState As Object)
            If (Me.SD_VerificaClienteValidaEmpleadoOperationCompleted Is Nothing) Then
                Me.SD_VerificaClienteValidaEmpleadoOperationCompleted = AddressOf Me.OnSD_VerificaClienteValidaEmpleadoOperationCompleted
            End If
            ' Returns immediately. The Boolean arrives later as the typed result of
            ' SD_VerificaClienteValidaEmpleadoCompleted.
            Me.InvokeAsync("SD_VerificaClienteValidaEmpleado", New Object() {NoCliente}, Me.SD_VerificaClienteValidaEmpleadoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_VerificaClienteValidaEmpleadoOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_VerificaClienteValidaEmpleadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Entry 0 of Results holds the boxed Boolean. It goes to the typed arguments
                ' unchanged, with Error and Cancelled alongside it.
                RaiseEvent SD_VerificaClienteValidaEmpleadoCompleted(Me, New SD_VerificaClienteValidaEmpleadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both values are Integers. A value typed with leading zeros, such as 0042, is sent as 42,
        ''' so any leading digits must not matter to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneEmpleadoAValidar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneEmpleadoAValidar(ByVal NoCliente As Integer, ByVal NIPEmpleado As Integer) As SD_Empleados()
            ' NoCliente is written first and NIPEmpleado second. Both are xs:int, so a swapped
            ' call still yields a well-formed request, just for the wrong values.
            Dim results() As Object = Me.Invoke("SD_ObtieneEmpleadoAValidar", New Object() {NoCliente, NIPEmpleado})
            ' Cast to SD_Empleados(). How many entries match a client and NIP pair is decided by
            ' the service, so zero, one or several must all be handled.
            Return CType(results(0),SD_Empleados())
        End Function
        
        Public Overloads Sub SD_ObtieneEmpleadoAValidarAsync(ByVal NoCliente As Integer, ByVal NIPEmpleado As Integer)
            Me.SD_ObtieneEmpleadoAValidarAsync(NoCliente, NIPEmpleado, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two Integers in the same order as the blocking call, plus the state echoed back in
        ''' the Completed event.
        ''' </summary>
        Public Overloads Sub SD_ObtieneEmpleadoAValidarAsync(ByVal NoCliente As Integer, ByVal NIPEmpleado As Integer, ByVal userState As Object)
            If (Me.SD_ObtieneEmpleadoAValidarOperationCompleted Is Nothing) Then
                Me.SD_ObtieneEmpleadoAValidarOperationCompleted = AddressOf Me.OnSD_ObtieneEmpleadoAValidarOperationCompleted
            End If
            ' Queues the request. The SD_Empleados array reaches the handler below through
            ' Results.
            Me.InvokeAsync("SD_ObtieneEmpleadoAValidar", New Object() {NoCliente, NIPEmpleado}, Me.SD_ObtieneEmpleadoAValidarOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneEmpleadoAValidarOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneEmpleadoAValidarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments get the SD_Empleados result together with the error,
                ' cancellation flag and state.
                RaiseEvent SD_ObtieneEmpleadoAValidarCompleted(Me, New SD_ObtieneEmpleadoAValidarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of SD_Producto_TEST for one station number. That element type is used
        ''' as it stands.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneProductos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneProductos(ByVal NoEstacion As Integer) As SD_Producto_TEST()
            ' Sends the station number as xs:int. The product list for that station comes back as
            ' SD_Producto_TEST entries.
            Dim results() As Object = Me.Invoke("SD_ObtieneProductos", New Object() {NoEstacion})
            ' This element type differs from SD_ProductosAutorizados, which
            ' SD_ObtieneProductosAutorizados returns, so the two lists cannot be mixed without
            ' converting one into the other.
            Return CType(results(0),SD_Producto_TEST())
        End Function
        
        Public Overloads Sub SD_ObtieneProductosAsync(ByVal NoEstacion As Integer)
            Me.SD_ObtieneProductosAsync(NoEstacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same station number as the blocking call, plus a state object.
        ''' </summary>
        Public Overloads Sub SD_ObtieneProductosAsync(ByVal NoEstacion As Integer, ByVal userState As Object)
            If (Me.SD_ObtieneProductosOperationCompleted Is Nothing) Then
                Me.SD_ObtieneProductosOperationCompleted = AddressOf Me.OnSD_ObtieneProductosOperationCompleted
            End If
            ' Queues the product lookup. Its array arrives through SD_ObtieneProductosCompleted.
            Me.InvokeAsync("SD_ObtieneProductos", New Object() {NoEstacion}, Me.SD_ObtieneProductosOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneProductosOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneProductosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes entry 0 of Results, the SD_Producto_TEST array, on to the typed
                ' arguments.
                RaiseEvent SD_ObtieneProductosCompleted(Me, New SD_ObtieneProductosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one TransaccParam object. The reply is an array of SD_ResponseAutorizaTransacc, so
        ''' the outcome for the request must be read from its entries, not inferred from the absence
        ''' of an exception alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_AutorizaTransacc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_AutorizaTransacc(ByVal TransaccParam As TransaccParam) As SD_ResponseAutorizaTransacc()
            ' The TransaccParam object travels as one complex element. Its public members are
            ' written as they stand when it is serialized, and nothing here checks them first.
            Dim results() As Object = Me.Invoke("SD_AutorizaTransacc", New Object() {TransaccParam})
            ' Cast to SD_ResponseAutorizaTransacc(). A SOAP fault throws before this line, so
            ' reaching it only means a reply was parsed, not that anything was authorized.
            Return CType(results(0),SD_ResponseAutorizaTransacc())
        End Function
        
        Public Overloads Sub SD_AutorizaTransaccAsync(ByVal TransaccParam As TransaccParam)
            Me.SD_AutorizaTransaccAsync(TransaccParam, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same TransaccParam as the blocking call. The object stays referenced by the pending call
        ''' until it completes.
        ''' </summary>
        Public Overloads Sub SD_AutorizaTransaccAsync(ByVal TransaccParam As TransaccParam, ByVal userState As Object)
            If (Me.SD_AutorizaTransaccOperationCompleted Is Nothing) Then
                Me.SD_AutorizaTransaccOperationCompleted = AddressOf Me.OnSD_AutorizaTransaccOperationCompleted
            End If
            ' Queues the authorization request. Check Error in SD_AutorizaTransaccCompleted before
            ' reading the response array.
            Me.InvokeAsync("SD_AutorizaTransacc", New Object() {TransaccParam}, Me.SD_AutorizaTransaccOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_AutorizaTransaccOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_AutorizaTransaccCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments receive the SD_ResponseAutorizaTransacc array from entry 0
                ' of Results, along with the completion status.
                RaiseEvent SD_AutorizaTransaccCompleted(Me, New SD_AutorizaTransaccCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike SD_ObtieneTransacciones, this returns a single SD_Transacc, not an array. When no
        ''' transaction matches, the result can be Nothing. Fecha travels as a string in whatever
        ''' format the service parses.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneTransaccion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneTransaccion(ByVal NoCliente As Integer, ByVal NoTransacc As Integer, ByVal NoEstacion As Integer, ByVal NoVehiculo As Integer, ByVal Fecha As String) As SD_Transacc
            ' Five values in signature order: four Integer keys, then Fecha as a string. Swapping
            ' any two of the four Integers compiles and sends a valid request.
            Dim results() As Object = Me.Invoke("SD_ObtieneTransaccion", New Object() {NoCliente, NoTransacc, NoEstacion, NoVehiculo, Fecha})
            ' A single element result is cast directly; an absent element yields Nothing rather
            ' than an exception.
            Return CType(results(0),SD_Transacc)
        End Function
        
        Public Overloads Sub SD_ObtieneTransaccionAsync(ByVal NoCliente As Integer, ByVal NoTransacc As Integer, ByVal NoEstacion As Integer, ByVal NoVehiculo As Integer, ByVal Fecha As String)
            Me.SD_ObtieneTransaccionAsync(NoCliente, NoTransacc, NoEstacion, NoVehiculo, Fecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous form takes the same five values in the same order, plus a state object.
        ''' </summary>
        Public Overloads Sub SD_ObtieneTransaccionAsync(ByVal NoCliente As Integer, ByVal NoTransacc As Integer, ByVal NoEstacion As Integer, ByVal NoVehiculo As Integer, ByVal Fecha As String, ByVal userState As Object)
            If (Me.SD_ObtieneTransaccionOperationCompleted Is Nothing) Then
                Me.SD_ObtieneTransaccionOperationCompleted = AddressOf Me.OnSD_ObtieneTransaccionOperationCompleted
            End If
            ' Queues the lookup. The single SD_Transacc, or Nothing, arrives through
            ' SD_ObtieneTransaccionCompleted.
            Me.InvokeAsync("SD_ObtieneTransaccion", New Object() {NoCliente, NoTransacc, NoEstacion, NoVehiculo, Fecha}, Me.SD_ObtieneTransaccionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneTransaccionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneTransaccionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Entry 0 of Results holds one SD_Transacc, possibly Nothing, unlike the arrays
                ' most other lookups return.
                RaiseEvent SD_ObtieneTransaccionCompleted(Me, New SD_ObtieneTransaccionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole SD_Clientes object, so every serialized field goes to the service,
        ''' including ones the caller never set.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ModificaCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SD_ModificaCliente(ByVal Cliente As SD_Clientes)
            ' The SD_Clientes object goes out as a single element. The returned array is ignored
            ' because the operation returns nothing.
            Me.Invoke("SD_ModificaCliente", New Object() {Cliente})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state. Without a handler, a failed update started here is never
        ''' reported to any caller.
        ''' </summary>
        Public Overloads Sub SD_ModificaClienteAsync(ByVal Cliente As SD_Clientes)
            Me.SD_ModificaClienteAsync(Cliente, Nothing)
        End Sub
        
        Public Overloads Sub SD_ModificaClienteAsync(ByVal Cliente As SD_Clientes, ByVal userState As Object)
            If (Me.SD_ModificaClienteOperationCompleted Is Nothing) Then
                Me.SD_ModificaClienteOperationCompleted = AddressOf Me.OnSD_ModificaClienteOperationCompleted
            End If
            ' Queues the update. The SD_Clientes object stays referenced by the pending call until
            ' it completes.
            Me.InvokeAsync("SD_ModificaCliente", New Object() {Cliente}, Me.SD_ModificaClienteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the update finishes. Error tells whether it failed.
        ''' </summary>
        Private Sub OnSD_ModificaClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ModificaClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion reports only Error, Cancelled and UserState, because the operation
                ' returns nothing.
                RaiseEvent SD_ModificaClienteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the client number and Top as two Integers, in that order, and returns an
        ''' SD_Aplicaciones array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneAplicaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneAplicaciones(ByVal NoCliente As Integer, ByVal Top As Integer) As SD_Aplicaciones()
            ' Both values are xs:int. Top is passed to the service unchanged, so any cap it places
            ' on the reply is applied there.
            Dim results() As Object = Me.Invoke("SD_ObtieneAplicaciones", New Object() {NoCliente, Top})
            ' Cast to SD_Aplicaciones(). Its length comes from the reply and is not checked
            ' against Top here.
            Return CType(results(0),SD_Aplicaciones())
        End Function
        
        Public Overloads Sub SD_ObtieneAplicacionesAsync(ByVal NoCliente As Integer, ByVal Top As Integer)
            Me.SD_ObtieneAplicacionesAsync(NoCliente, Top, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same client number and Top as the blocking call, plus a state object.
        ''' </summary>
        Public Overloads Sub SD_ObtieneAplicacionesAsync(ByVal NoCliente As Integer, ByVal Top As Integer, ByVal userState As Object)
            If (Me.SD_ObtieneAplicacionesOperationCompleted Is Nothing) Then
                Me.SD_ObtieneAplicacionesOperationCompleted = AddressOf Me.OnSD_ObtieneAplicacionesOperationCompleted
            End If
            ' Queues the request. The SD_Aplicaciones array arrives through the handler below.
            Me.InvokeAsync("SD_ObtieneAplicaciones", New Object() {NoCliente, Top}, Me.SD_ObtieneAplicacionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneAplicacionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneAplicacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps entry 0 of Results, the SD_Aplicaciones array, in the typed arguments
                ' together with the completion status.
                RaiseEvent SD_ObtieneAplicacionesCompleted(Me, New SD_ObtieneAplicacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two Boolean flags follow the two Integer keys. Swapping Todas and NoAutorizadas is
        ''' not detected on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneEstacionesAutorizadas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneEstacionesAutorizadas(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer, ByVal Todas As Boolean, ByVal NoAutorizadas As Boolean) As SD_EstacionesAutorizadas()
            ' Four values in order: client, vehicle, Todas, then NoAutorizadas. How the two flags
            ' combine is decided by the service.
            Dim results() As Object = Me.Invoke("SD_ObtieneEstacionesAutorizadas", New Object() {NoCliente, NoVehiculo, Todas, NoAutorizadas})
            Return CType(results(0),SD_EstacionesAutorizadas())
        End Function
        
        Public Overloads Sub SD_ObtieneEstacionesAutorizadasAsync(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer, ByVal Todas As Boolean, ByVal NoAutorizadas As Boolean)
            Me.SD_ObtieneEstacionesAutorizadasAsync(NoCliente, NoVehiculo, Todas, NoAutorizadas, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same four values in the same order as the blocking call, followed by the state object.
        ''' </summary>
        Public Overloads Sub SD_ObtieneEstacionesAutorizadasAsync(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer, ByVal Todas As Boolean, ByVal NoAutorizadas As Boolean, ByVal userState As Object)
            If (Me.SD_ObtieneEstacionesAutorizadasOperationCompleted Is Nothing) Then
                Me.SD_ObtieneEstacionesAutorizadasOperationCompleted = AddressOf Me.OnSD_ObtieneEstacionesAutorizadasOperationCompleted
            End If
            ' Queues the request. The SD_EstacionesAutorizadas array comes back later through
            ' Results.
            Me.InvokeAsync("SD_ObtieneEstacionesAutorizadas", New Object() {NoCliente, NoVehiculo, Todas, NoAutorizadas}, Me.SD_ObtieneEstacionesAutorizadasOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneEstacionesAutorizadasOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneEstacionesAutorizadasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the SD_EstacionesAutorizadas array from entry 0 of Results to the typed
                ' arguments.
                RaiseEvent SD_ObtieneEstacionesAutorizadasCompleted(Me, New SD_ObtieneEstacionesAutorizadasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All station keys travel as one Claves string. How that string is split into keys is up
        ''' to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ActualizaEstacionesAutorizadas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SD_ActualizaEstacionesAutorizadas(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer, ByVal Claves As String)
            ' Three values: two xs:int keys and the Claves string. Claves is passed through with
            ' no splitting, trimming or validation on this side.
            Me.Invoke("SD_ActualizaEstacionesAutorizadas", New Object() {NoCliente, NoVehiculo, Claves})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state. The update is known to have succeeded only when
        ''' SD_ActualizaEstacionesAutorizadasCompleted fires with no Error.
        ''' </summary>
        Public Overloads Sub SD_ActualizaEstacionesAutorizadasAsync(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer, ByVal Claves As String)
            Me.SD_ActualizaEstacionesAutorizadasAsync(NoCliente, NoVehiculo, Claves, Nothing)
        End Sub
        
        Public Overloads Sub SD_ActualizaEstacionesAutorizadasAsync(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer, ByVal Claves As String, ByVal userState As Object)
            If (Me.SD_ActualizaEstacionesAutorizadasOperationCompleted Is Nothing) Then
                Me.SD_ActualizaEstacionesAutorizadasOperationCompleted = AddressOf Me.OnSD_ActualizaEstacionesAutorizadasOperationCompleted
            End If
            ' Queues the update with the cached callback. There is no result to wait for, only the
            ' completion status.
            Me.InvokeAsync("SD_ActualizaEstacionesAutorizadas", New Object() {NoCliente, NoVehiculo, Claves}, Me.SD_ActualizaEstacionesAutorizadasOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ActualizaEstacionesAutorizadasOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ActualizaEstacionesAutorizadasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' AsyncCompletedEventArgs carries no result, matching the Sub above. Results from
                ' the base class is not read.
                RaiseEvent SD_ActualizaEstacionesAutorizadasCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one client number and returns an SD_ReporteVehiculos array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ReporteVehiculos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ReporteVehiculos(ByVal NoCliente As Integer) As SD_ReporteVehiculos()
            ' Sends the client number as xs:int. The report comes back in one response with no
            ' paging on this side, so a large report holds a blocking caller until it has fully
            ' arrived.
            Dim results() As Object = Me.Invoke("SD_ReporteVehiculos", New Object() {NoCliente})
            ' The return type shares its name with the method. In the CType target, VB reads the
            ' name as the element type, not as the function's return variable.
            Return CType(results(0),SD_ReporteVehiculos())
        End Function
        
        Public Overloads Sub SD_ReporteVehiculosAsync(ByVal NoCliente As Integer)
            Me.SD_ReporteVehiculosAsync(NoCliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same client number as the blocking call, plus the state echoed in
        ''' SD_ReporteVehiculosCompleted.
        ''' </summary>
        Public Overloads Sub SD_ReporteVehiculosAsync(ByVal NoCliente As Integer, ByVal userState As Object)
            If (Me.SD_ReporteVehiculosOperationCompleted Is Nothing) Then
                Me.SD_ReporteVehiculosOperationCompleted = AddressOf Me.OnSD_ReporteVehiculosOperationCompleted
            End If
            ' Queues the report request. The UI is not blocked while the report is transferred.
            Me.InvokeAsync("SD_ReporteVehiculos", New Object() {NoCliente}, Me.SD_ReporteVehiculosOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ReporteVehiculosOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ReporteVehiculosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Entry 0 of Results, the report array, goes to the typed arguments with Error,
                ' Cancelled and UserState.
                RaiseEvent SD_ReporteVehiculosCompleted(Me, New SD_ReporteVehiculosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The method and operation name SD_ObtieneEstacioneIUG must be used exactly as spelled
        ''' here, because both the SOAPAction and the reflection lookup depend on it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneEstacioneIUG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneEstacioneIUG(ByVal NoEstacion As Integer) As SD_EstacionesAfiliadasIUG()
            ' NoEstacion is an Integer here, while SD_ObtieneEstacionesMapa, which returns the
            ' same SD_EstacionesAfiliadasIUG type, takes it as a String.
            Dim results() As Object = Me.Invoke("SD_ObtieneEstacioneIUG", New Object() {NoEstacion})
            ' Cast to SD_EstacionesAfiliadasIUG(), the same array type SD_ObtieneEstacionesMapa
            ' returns, so both results can be handled by the same code.
            Return CType(results(0),SD_EstacionesAfiliadasIUG())
        End Function
        
        Public Overloads Sub SD_ObtieneEstacioneIUGAsync(ByVal NoEstacion As Integer)
            Me.SD_ObtieneEstacioneIUGAsync(NoEstacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same station number as the blocking call, plus a state object.
        ''' </summary>
        Public Overloads Sub SD_ObtieneEstacioneIUGAsync(ByVal NoEstacion As Integer, ByVal userState As Object)
            If (Me.SD_ObtieneEstacioneIUGOperationCompleted Is Nothing) Then
                Me.SD_ObtieneEstacioneIUGOperationCompleted = AddressOf Me.OnSD_ObtieneEstacioneIUGOperationCompleted
            End If
            ' Queues the lookup. The operation name string must keep the exact spelling of the
            ' method.
            Me.InvokeAsync("SD_ObtieneEstacioneIUG", New Object() {NoEstacion}, Me.SD_ObtieneEstacioneIUGOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneEstacioneIUGOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneEstacioneIUGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the SD_EstacionesAfiliadasIUG array from entry 0 of Results to the typed
                ' arguments.
                RaiseEvent SD_ObtieneEstacioneIUGCompleted(Me, New SD_ObtieneEstacioneIUGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the station number followed by seven strings. Six of them sit next to each other
        ''' as name, mail and phone for two roles, so a misordered call compiles and is accepted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ActualizaEstacionIUG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SD_ActualizaEstacionIUG(ByVal Estacion As Integer, ByVal ContactoNombre As String, ByVal ContactoCorreo As String, ByVal ContactoTel As String, ByVal EncargadoNombre As String, ByVal EncargadoCorreo As String, ByVal EncargadoTel As String, ByVal Usuario As String)
            ' Eight values in signature order: the Integer station, three contact strings, three
            ' strings for the second role, and Usuario last.
            Me.Invoke("SD_ActualizaEstacionIUG", New Object() {Estacion, ContactoNombre, ContactoCorreo, ContactoTel, EncargadoNombre, EncargadoCorreo, EncargadoTel, Usuario})
        End Sub
        
        ''' <summary>
        ''' Forwards all eight values with a Nothing state. Each string is passed as given,
        ''' including empty ones.
        ''' </summary>
        Public Overloads Sub SD_ActualizaEstacionIUGAsync(ByVal Estacion As Integer, ByVal ContactoNombre As String, ByVal ContactoCorreo As String, ByVal ContactoTel As String, ByVal EncargadoNombre As String, ByVal EncargadoCorreo As String, ByVal EncargadoTel As String, ByVal Usuario As String)
            Me.SD_ActualizaEstacionIUGAsync(Estacion, ContactoNombre, ContactoCorreo, ContactoTel, EncargadoNombre, EncargadoCorreo, EncargadoTel, Usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same eight values in the same order as the blocking call, followed by the state object.
        ''' </summary>
        Public Overloads Sub SD_ActualizaEstacionIUGAsync(ByVal Estacion As Integer, ByVal ContactoNombre As String, ByVal ContactoCorreo As String, ByVal ContactoTel As String, ByVal EncargadoNombre As String, ByVal EncargadoCorreo As String, ByVal EncargadoTel As String, ByVal Usuario As String, ByVal userState As Object)
            If (Me.SD_ActualizaEstacionIUGOperationCompleted Is Nothing) Then
                Me.SD_ActualizaEstacionIUGOperationCompleted = AddressOf Me.OnSD_ActualizaEstacionIUGOperationCompleted
            End If
            ' Queues the update. Only Error, Cancelled and UserState come back.
            Me.InvokeAsync("SD_ActualizaEstacionIUG", New Object() {Estacion, ContactoNombre, ContactoCorreo, ContactoTel, EncargadoNombre, EncargadoCorreo, EncargadoTel, Usuario}, Me.SD_ActualizaEstacionIUGOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ActualizaEstacionIUGOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ActualizaEstacionIUGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result exists for this Sub, so the plain completion arguments are enough.
                RaiseEvent SD_ActualizaEstacionIUGCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one SD_ObservacionesEstaciones object. This is the same type
        ''' SD_ObtieneObservacionesEstaciones returns, so a fetched entry can be sent back as it is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_InsertaObservaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SD_InsertaObservaciones(ByVal Observacion As SD_ObservacionesEstaciones)
            ' The Observacion reference is serialized as one element. No identifier for the new
            ' entry is returned, so code that needs it has to read the list back through
            ' SD_ObtieneObservacionesEstaciones.
            Me.Invoke("SD_InsertaObservaciones", New Object() {Observacion})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state. A failed insert started this way is reported only if a
        ''' handler is attached.
        ''' </summary>
        Public Overloads Sub SD_InsertaObservacionesAsync(ByVal Observacion As SD_ObservacionesEstaciones)
            Me.SD_InsertaObservacionesAsync(Observacion, Nothing)
        End Sub
        
        Public Overloads Sub SD_InsertaObservacionesAsync(ByVal Observacion As SD_ObservacionesEstaciones, ByVal userState As Object)
            If (Me.SD_InsertaObservacionesOperationCompleted Is Nothing) Then
                Me.SD_InsertaObservacionesOperationCompleted = AddressOf Me.OnSD_InsertaObservacionesOperationCompleted
            End If
            ' Queues the insert. The Observacion object stays referenced until the call completes.
            Me.InvokeAsync("SD_InsertaObservaciones", New Object() {Observacion}, Me.SD_InsertaObservacionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_InsertaObservacionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_InsertaObservacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Reports only the completion status, because the insert returns nothing.
                RaiseEvent SD_InsertaObservacionesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one station number and returns an SD_ObservacionesEstaciones array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneObservacionesEstaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneObservacionesEstaciones(ByVal NoEstacion As Integer) As SD_ObservacionesEstaciones()
            ' Sends the station number as xs:int. Every entry for that station comes back in one
            ' array.
            Dim results() As Object = Me.Invoke("SD_ObtieneObservacionesEstaciones", New Object() {NoEstacion})
            ' Each entry is an SD_ObservacionesEstaciones. Removing one goes through
            ' SD_EliminaObservacionesEstaciones, which takes an Id and the station number
            ' separately.
            Return CType(results(0),SD_ObservacionesEstaciones())
        End Function
        
        Public Overloads Sub SD_ObtieneObservacionesEstacionesAsync(ByVal NoEstacion As Integer)
            Me.SD_ObtieneObservacionesEstacionesAsync(NoEstacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same station number as the blocking call, plus a state object.
        ''' </summary>
        Public Overloads Sub SD_ObtieneObservacionesEstacionesAsync(ByVal NoEstacion As Integer, ByVal userState As Object)
            If (Me.SD_ObtieneObservacionesEstacionesOperationCompleted Is Nothing) Then
                Me.SD_ObtieneObservacionesEstacionesOperationCompleted = AddressOf Me.OnSD_ObtieneObservacionesEstacionesOperationCompleted
            End If
            ' Queues the lookup. The array arrives through
            ' SD_ObtieneObservacionesEstacionesCompleted.
            Me.InvokeAsync("SD_ObtieneObservacionesEstaciones", New Object() {NoEstacion}, Me.SD_ObtieneObservacionesEstacionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneObservacionesEstacionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneObservacionesEstacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps entry 0 of Results in the typed arguments with the completion status.
                RaiseEvent SD_ObtieneObservacionesEstacionesCompleted(Me, New SD_ObtieneObservacionesEstacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Date values are written as xs:dateTime, including the time of day. A Local value carries
        ''' the machine's UTC offset, a Utc value carries Z, and an Unspecified value carries no
        ''' offset, so the same Date can reach the service as different instants depending on how it
        ''' was built.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneOperaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneOperaciones(ByVal Fecha As Date, ByVal PorFecha As Boolean, ByVal Operacion As Integer) As SD_Operaciones()
            ' Fecha, PorFecha and Operacion go in that order. The Date is written with its
            ' DateTimeKind, so build it with the kind the service expects.
            Dim results() As Object = Me.Invoke("SD_ObtieneOperaciones", New Object() {Fecha, PorFecha, Operacion})
            ' Cast to SD_Operaciones(). How PorFecha narrows the list is decided by the service.
            Return CType(results(0),SD_Operaciones())
        End Function
        
        Public Overloads Sub SD_ObtieneOperacionesAsync(ByVal Fecha As Date, ByVal PorFecha As Boolean, ByVal Operacion As Integer)
            Me.SD_ObtieneOperacionesAsync(Fecha, PorFecha, Operacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three values as the blocking call, plus the state object. Fecha is a value type, so
        ''' later changes to the caller's variable do not reach the queued request.
        ''' </summary>
        Public Overloads Sub SD_ObtieneOperacionesAsync(ByVal Fecha As Date, ByVal PorFecha As Boolean, ByVal Operacion As Integer, ByVal userState As Object)
            If (Me.SD_ObtieneOperacionesOperationCompleted Is Nothing) Then
                Me.SD_ObtieneOperacionesOperationCompleted = AddressOf Me.OnSD_ObtieneOperacionesOperationCompleted
            End If
            ' Queues the request. The SD_Operaciones array comes back through Results.
            Me.InvokeAsync("SD_ObtieneOperaciones", New Object() {Fecha, PorFecha, Operacion}, Me.SD_ObtieneOperacionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneOperacionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneOperacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the SD_Operaciones array from entry 0 of Results to the typed arguments.
                RaiseEvent SD_ObtieneOperacionesCompleted(Me, New SD_ObtieneOperacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns the SD_TiposOperacion array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneTipoOperaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneTipoOperaciones() As SD_TiposOperacion()
            ' The empty argument array matches the parameterless signature. Adding a parameter
            ' would require changing this array and the one in the Async overload together.
            Dim results() As Object = Me.Invoke("SD_ObtieneTipoOperaciones", New Object(-1) {})
            ' The SD_TiposOperacion list is fetched on every call. Nothing here caches it between
            ' calls.
            Return CType(results(0),SD_TiposOperacion())
        End Function
        
        Public Overloads Sub SD_ObtieneTipoOperacionesAsync()
            Me.SD_ObtieneTipoOperacionesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Only a state object is needed, because the operation takes no arguments.
        ''' </summary>
        Public Overloads Sub SD_ObtieneTipoOperacionesAsync(ByVal userState As Object)
            If (Me.SD_ObtieneTipoOperacionesOperationCompleted Is Nothing) Then
                Me.SD_ObtieneTipoOperacionesOperationCompleted = AddressOf Me.OnSD_ObtieneTipoOperacionesOperationCompleted
            End If
            ' Queues the request with an empty argument array, as the blocking form does.
            Me.InvokeAsync("SD_ObtieneTipoOperaciones", New Object(-1) {}, Me.SD_ObtieneTipoOperacionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneTipoOperacionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneTipoOperacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the SD_TiposOperacion array from entry 0 of Results to the typed
                ' arguments.
                RaiseEvent SD_ObtieneTipoOperacionesCompleted(Me, New SD_ObtieneTipoOperacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The whole array travels in one request, so an empty array still makes a round trip.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_InsertaBitacoraVehiculo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SD_InsertaBitacoraVehiculo(ByVal Bitacora() As SD_BitacoraVehiculo)
            ' Bitacora is one argument, so this Object array has a single slot that holds the
            ' whole SD_BitacoraVehiculo array, not its individual entries.
            Me.Invoke("SD_InsertaBitacoraVehiculo", New Object() {Bitacora})
        End Sub
        
        ''' <summary>
        ''' Forwards the array with a Nothing state. Without a handler, a failed insert is never
        ''' reported.
        ''' </summary>
        Public Overloads Sub SD_InsertaBitacoraVehiculoAsync(ByVal Bitacora() As SD_BitacoraVehiculo)
            Me.SD_InsertaBitacoraVehiculoAsync(Bitacora, Nothing)
        End Sub
        
        Public Overloads Sub SD_InsertaBitacoraVehiculoAsync(ByVal Bitacora() As SD_BitacoraVehiculo, ByVal userState As Object)
            If (Me.SD_InsertaBitacoraVehiculoOperationCompleted Is Nothing) Then
                Me.SD_InsertaBitacoraVehiculoOperationCompleted = AddressOf Me.OnSD_InsertaBitacoraVehiculoOperationCompleted
            End If
            ' Queues the insert. The caller's array stays referenced, so changing its entries
            ' before completion may change what is sent.
            Me.InvokeAsync("SD_InsertaBitacoraVehiculo", New Object() {Bitacora}, Me.SD_InsertaBitacoraVehiculoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_InsertaBitacoraVehiculoOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_InsertaBitacoraVehiculoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion status is the only outcome, because the insert returns nothing.
                RaiseEvent SD_InsertaBitacoraVehiculoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole SD_Vehiculos object, so every serialized field is sent whether or not the
        ''' caller changed it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ModificaVehiculo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SD_ModificaVehiculo(ByVal Vehiculo As SD_Vehiculos)
            ' The SD_Vehiculos object is written as a single element, and the returned array is
            ' ignored.
            Me.Invoke("SD_ModificaVehiculo", New Object() {Vehiculo})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state. Success is known only from an
        ''' SD_ModificaVehiculoCompleted event with no Error.
        ''' </summary>
        Public Overloads Sub SD_ModificaVehiculoAsync(ByVal Vehiculo As SD_Vehiculos)
            Me.SD_ModificaVehiculoAsync(Vehiculo, Nothing)
        End Sub
        
        Public Overloads Sub SD_ModificaVehiculoAsync(ByVal Vehiculo As SD_Vehiculos, ByVal userState As Object)
            If (Me.SD_ModificaVehiculoOperationCompleted Is Nothing) Then
                Me.SD_ModificaVehiculoOperationCompleted = AddressOf Me.OnSD_ModificaVehiculoOperationCompleted
            End If
            ' Queues the update. The Vehiculo object stays referenced until the call completes.
            Me.InvokeAsync("SD_ModificaVehiculo", New Object() {Vehiculo}, Me.SD_ModificaVehiculoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ModificaVehiculoOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ModificaVehiculoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is passed on, because the update returns nothing.
                RaiseEvent SD_ModificaVehiculoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both Date bounds follow the xs:dateTime rules described for SD_ObtieneOperaciones, time
        ''' of day included. A FechaFinal built at midnight therefore ends at the start of that day.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneBitacoraVehiculo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneBitacoraVehiculo(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer, ByVal FechaInicio As Date, ByVal FechaFinal As Date) As SD_BitacoraVehiculo()
            ' Four values: two Integer keys, then the two Dates. Worked case: FechaInicio at 00:00
            ' and FechaFinal at 23:59:59 of the same day cover that day, while both at midnight
            ' span a single instant.
            Dim results() As Object = Me.Invoke("SD_ObtieneBitacoraVehiculo", New Object() {NoCliente, NoVehiculo, FechaInicio, FechaFinal})
            ' The returned SD_BitacoraVehiculo entries are of the same type that
            ' SD_InsertaBitacoraVehiculo sends.
            Return CType(results(0),SD_BitacoraVehiculo())
        End Function
        
        Public Overloads Sub SD_ObtieneBitacoraVehiculoAsync(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer, ByVal FechaInicio As Date, ByVal FechaFinal As Date)
            Me.SD_ObtieneBitacoraVehiculoAsync(NoCliente, NoVehiculo, FechaInicio, FechaFinal, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same four values in the same order as the blocking call, followed by the state object.
        ''' </summary>
        Public Overloads Sub SD_ObtieneBitacoraVehiculoAsync(ByVal NoCliente As Integer, ByVal NoVehiculo As Integer, ByVal FechaInicio As Date, ByVal FechaFinal As Date, ByVal userState As Object)
            If (Me.SD_ObtieneBitacoraVehiculoOperationCompleted Is Nothing) Then
                Me.SD_ObtieneBitacoraVehiculoOperationCompleted = AddressOf Me.OnSD_ObtieneBitacoraVehiculoOperationCompleted
            End If
            ' Queues the request. The SD_BitacoraVehiculo array comes back through Results.
            Me.InvokeAsync("SD_ObtieneBitacoraVehiculo", New Object() {NoCliente, NoVehiculo, FechaInicio, FechaFinal}, Me.SD_ObtieneBitacoraVehiculoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneBitacoraVehiculoOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneBitacoraVehiculoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps entry 0 of Results in the typed arguments with the completion status.
                RaiseEvent SD_ObtieneBitacoraVehiculoCompleted(Me, New SD_ObtieneBitacoraVehiculoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the Integer the service assigns to the session. This cast would turn a missing
        ''' value into 0 only if the response lacked the element, so 0 can mean either that or a
        ''' real value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_RegistraSesion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_RegistraSesion(ByVal Sesion As SD_Sesion) As Integer
            ' The SD_Sesion object goes out as a single element. The reply carries one Integer in
            ' entry 0.
            Dim results() As Object = Me.Invoke("SD_RegistraSesion", New Object() {Sesion})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub SD_RegistraSesionAsync(ByVal Sesion As SD_Sesion)
            Me.SD_RegistraSesionAsync(Sesion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same SD_Sesion argument as the blocking call, plus a state object.
        ''' </summary>
        Public Overloads Sub SD_RegistraSesionAsync(ByVal Sesion As SD_Sesion, ByVal userState As Object)
            If (Me.SD_RegistraSesionOperationCompleted Is Nothing) Then
                Me.SD_RegistraSesionOperationCompleted = AddressOf Me.OnSD_RegistraSesionOperationCompleted
            End If
            ' Queues the registration. The Integer arrives through SD_RegistraSesionCompleted.
            Me.InvokeAsync("SD_RegistraSesion", New Object() {Sesion}, Me.SD_RegistraSesionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_RegistraSesionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_RegistraSesionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the boxed Integer from entry 0 of Results to the typed arguments.
                RaiseEvent SD_RegistraSesionCompleted(Me, New SD_RegistraSesionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one TransaccEliminaParam object. The String result's content is defined entirely
        ''' by the service; an empty string is not proof that the deletion succeeded.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_EliminaTransaccion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_EliminaTransaccion(ByVal Param As TransaccEliminaParam) As String
            ' The TransaccEliminaParam object is written as a single element, and entry 0 of the
            ' reply holds one string.
            Dim results() As Object = Me.Invoke("SD_EliminaTransaccion", New Object() {Param})
            ' CType to String does not turn Nothing into an empty string, so callers that compare
            ' the result should allow for Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SD_EliminaTransaccionAsync(ByVal Param As TransaccEliminaParam)
            Me.SD_EliminaTransaccionAsync(Param, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same TransaccEliminaParam argument as the blocking call, plus a state object.
        ''' </summary>
        Public Overloads Sub SD_EliminaTransaccionAsync(ByVal Param As TransaccEliminaParam, ByVal userState As Object)
            If (Me.SD_EliminaTransaccionOperationCompleted Is Nothing) Then
                Me.SD_EliminaTransaccionOperationCompleted = AddressOf Me.OnSD_EliminaTransaccionOperationCompleted
            End If
            ' Queues the deletion. The service's string answer arrives through
            ' SD_EliminaTransaccionCompleted.
            Me.InvokeAsync("SD_EliminaTransaccion", New Object() {Param}, Me.SD_EliminaTransaccionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_EliminaTransaccionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_EliminaTransaccionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the string from entry 0 of Results to the typed arguments, along with
                ' Error and Cancelled.
                RaiseEvent SD_EliminaTransaccionCompleted(Me, New SD_EliminaTransaccionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The folio argument is an Integer and Fecha a Date, sent as xs:int and xs:dateTime. The
        ''' String result is the service's own message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ValidaCapturaTransaccionEstacio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ValidaCapturaTransaccionEstacio(ByVal FolioPemex As Integer, ByVal Fecha As Date) As String
            ' The folio Integer and the Date are sent in that order. The Date includes its time of
            ' day, so pass a value whose time part the service expects.
            Dim results() As Object = Me.Invoke("SD_ValidaCapturaTransaccionEstacio", New Object() {FolioPemex, Fecha})
            ' The service's message is returned as it arrives. A Nothing result stays Nothing
            ' after this cast.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SD_ValidaCapturaTransaccionEstacioAsync(ByVal FolioPemex As Integer, ByVal Fecha As Date)
            Me.SD_ValidaCapturaTransaccionEstacioAsync(FolioPemex, Fecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same Integer and Date as the blocking call, plus the state object.
        ''' </summary>
        Public Overloads Sub SD_ValidaCapturaTransaccionEstacioAsync(ByVal FolioPemex As Integer, ByVal Fecha As Date, ByVal userState As Object)
            If (Me.SD_ValidaCapturaTransaccionEstacioOperationCompleted Is Nothing) Then
                Me.SD_ValidaCapturaTransaccionEstacioOperationCompleted = AddressOf Me.OnSD_ValidaCapturaTransaccionEstacioOperationCompleted
            End If
            ' Queues the validation. The message comes back through the typed result.
            Me.InvokeAsync("SD_ValidaCapturaTransaccionEstacio", New Object() {FolioPemex, Fecha}, Me.SD_ValidaCapturaTransaccionEstacioOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ValidaCapturaTransaccionEstacioOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ValidaCapturaTransaccionEstacioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the string result from entry 0 of Results in the typed arguments.
                RaiseEvent SD_ValidaCapturaTransaccionEstacioCompleted(Me, New SD_ValidaCapturaTransaccionEstacioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one station number and returns an SD_Incidencias array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneIncidencias", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneIncidencias(ByVal NoEstacion As Integer) As SD_Incidencias()
            ' Sends the station number as xs:int. All matching entries come back in one array.
            Dim results() As Object = Me.Invoke("SD_ObtieneIncidencias", New Object() {NoEstacion})
            ' Cast to SD_Incidencias(). Handle Nothing and zero length before indexing.
            Return CType(results(0),SD_Incidencias())
        End Function
        
        Public Overloads Sub SD_ObtieneIncidenciasAsync(ByVal NoEstacion As Integer)
            Me.SD_ObtieneIncidenciasAsync(NoEstacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same station number as the blocking call, plus a state object.
        ''' </summary>
        Public Overloads Sub SD_ObtieneIncidenciasAsync(ByVal NoEstacion As Integer, ByVal userState As Object)
            If (Me.SD_ObtieneIncidenciasOperationCompleted Is Nothing) Then
                Me.SD_ObtieneIncidenciasOperationCompleted = AddressOf Me.OnSD_ObtieneIncidenciasOperationCompleted
            End If
            ' Queues the lookup. The SD_Incidencias array arrives through the handler below.
            Me.InvokeAsync("SD_ObtieneIncidencias", New Object() {NoEstacion}, Me.SD_ObtieneIncidenciasOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneIncidenciasOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneIncidenciasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes entry 0 of Results, the SD_Incidencias array, to the typed arguments.
                RaiseEvent SD_ObtieneIncidenciasCompleted(Me, New SD_ObtieneIncidenciasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Anio and Mes are plain Integers, and no range is checked on this side. Whether Mes
        ''' starts at 1 or 0 is decided by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_EstadoCtaDebito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_EstadoCtaDebito(ByVal NoCliente As Integer, ByVal Anio As Integer, ByVal Mes As Integer) As SD_EstadoCtaDebito()
            ' Three xs:int values: client, year, month. Worked case: a month of 13 or a year of 0
            ' is sent as it is, and only the service can reject it.
            Dim results() As Object = Me.Invoke("SD_EstadoCtaDebito", New Object() {NoCliente, Anio, Mes})
            ' The return type shares the method's name. This cast targets the SD_EstadoCtaDebito
            ' element type, not the function's return variable.
            Return CType(results(0),SD_EstadoCtaDebito())
        End Function
        
        Public Overloads Sub SD_EstadoCtaDebitoAsync(ByVal NoCliente As Integer, ByVal Anio As Integer, ByVal Mes As Integer)
            Me.SD_EstadoCtaDebitoAsync(NoCliente, Anio, Mes, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three Integers in the same order as the blocking call, followed by the state
        ''' object.
        ''' </summary>
        Public Overloads Sub SD_EstadoCtaDebitoAsync(ByVal NoCliente As Integer, ByVal Anio As Integer, ByVal Mes As Integer, ByVal userState As Object)
            If (Me.SD_EstadoCtaDebitoOperationCompleted Is Nothing) Then
                Me.SD_EstadoCtaDebitoOperationCompleted = AddressOf Me.OnSD_EstadoCtaDebitoOperationCompleted
            End If
            ' Queues the request. The SD_EstadoCtaDebito array comes back through Results.
            Me.InvokeAsync("SD_EstadoCtaDebito", New Object() {NoCliente, Anio, Mes}, Me.SD_EstadoCtaDebitoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_EstadoCtaDebitoOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_EstadoCtaDebitoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps entry 0 of Results in the typed arguments with the completion status.
                RaiseEvent SD_EstadoCtaDebitoCompleted(Me, New SD_EstadoCtaDebitoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other station lookups, NoEstacion is a String here. Lat and Lon are sent as
        ''' xs:decimal, always with a period as the separator, whatever the Windows regional
        ''' settings are.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneEstacionesMapa", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneEstacionesMapa(ByVal NoEstacion As String, ByVal Nombre As String, ByVal Direccion As String, ByVal TipoRed As Integer, ByVal Lat As Decimal, ByVal Lon As Decimal) As SD_EstacionesAfiliadasIUG()
            ' Six values in order: three strings, the Integer network type, then Lat and Lon.
            ' Worked case: Lat 19.4326 is written as 19.4326, even on a machine whose regional
            ' settings display 19,4326.
            Dim results() As Object = Me.Invoke("SD_ObtieneEstacionesMapa", New Object() {NoEstacion, Nombre, Direccion, TipoRed, Lat, Lon})
            ' Returns the same SD_EstacionesAfiliadasIUG type as SD_ObtieneEstacioneIUG, so map
            ' results and single-station results share one element type.
            Return CType(results(0),SD_EstacionesAfiliadasIUG())
        End Function
        
        Public Overloads Sub SD_ObtieneEstacionesMapaAsync(ByVal NoEstacion As String, ByVal Nombre As String, ByVal Direccion As String, ByVal TipoRed As Integer, ByVal Lat As Decimal, ByVal Lon As Decimal)
            Me.SD_ObtieneEstacionesMapaAsync(NoEstacion, Nombre, Direccion, TipoRed, Lat, Lon, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same six values as the blocking call, plus the state object. Decimal keeps every digit
        ''' given, so precision is set by the caller.
        ''' </summary>
        Public Overloads Sub SD_ObtieneEstacionesMapaAsync(ByVal NoEstacion As String, ByVal Nombre As String, ByVal Direccion As String, ByVal TipoRed As Integer, ByVal Lat As Decimal, ByVal Lon As Decimal, ByVal userState As Object)
            If (Me.SD_ObtieneEstacionesMapaOperationCompleted Is Nothing) Then
                Me.SD_ObtieneEstacionesMapaOperationCompleted = AddressOf Me.OnSD_ObtieneEstacionesMapaOperationCompleted
            End If
            ' Queues the search. The station array arrives through
            ' SD_ObtieneEstacionesMapaCompleted.
            Me.InvokeAsync("SD_ObtieneEstacionesMapa", New Object() {NoEstacion, Nombre, Direccion, TipoRed, Lat, Lon}, Me.SD_ObtieneEstacionesMapaOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneEstacionesMapaOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneEstacionesMapaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the SD_EstacionesAfiliadasIUG array from entry 0 of Results to the typed
                ' arguments.
                RaiseEvent SD_ObtieneEstacionesMapaCompleted(Me, New SD_ObtieneEstacionesMapaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the entry Id first and the station number second, both as Integers, so a swap
        ''' compiles and is accepted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_EliminaObservacionesEstaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SD_EliminaObservacionesEstaciones(ByVal Id As Integer, ByVal NoEstacion As Integer)
            ' Writes Id, then NoEstacion, as xs:int. The returned array is ignored because the
            ' operation returns nothing.
            Me.Invoke("SD_EliminaObservacionesEstaciones", New Object() {Id, NoEstacion})
        End Sub
        
        ''' <summary>
        ''' Forwards both Integers with a Nothing state. A failed deletion started this way is
        ''' reported only if a handler is attached.
        ''' </summary>
        Public Overloads Sub SD_EliminaObservacionesEstacionesAsync(ByVal Id As Integer, ByVal NoEstacion As Integer)
            Me.SD_EliminaObservacionesEstacionesAsync(Id, NoEstacion, Nothing)
        End Sub
        
        Public Overloads Sub SD_EliminaObservacionesEstacionesAsync(ByVal Id As Integer, ByVal NoEstacion As Integer, ByVal userState As Object)
            If (Me.SD_EliminaObservacionesEstacionesOperationCompleted Is Nothing) Then
                Me.SD_EliminaObservacionesEstacionesOperationCompleted = AddressOf Me.OnSD_EliminaObservacionesEstacionesOperationCompleted
            End If
            ' Queues the deletion in the same Id-then-station order as the blocking call.
            Me.InvokeAsync("SD_EliminaObservacionesEstaciones", New Object() {Id, NoEstacion}, Me.SD_EliminaObservacionesEstacionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_EliminaObservacionesEstacionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_EliminaObservacionesEstacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState are reported, because the deletion returns
                ' nothing.
                RaiseEvent SD_EliminaObservacionesEstacionesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns an SD_ProductosAutorizados array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneProductosAutorizados", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneProductosAutorizados() As SD_ProductosAutorizados()
            ' No arguments are sent. The whole authorized product list comes back on every call,
            ' since nothing here caches it.
            Dim results() As Object = Me.Invoke("SD_ObtieneProductosAutorizados", New Object(-1) {})
            ' Cast to SD_ProductosAutorizados(), a different element type from the
            ' station-specific list returned by SD_ObtieneProductos.
            Return CType(results(0),SD_ProductosAutorizados())
        End Function
        
        Public Overloads Sub SD_ObtieneProductosAutorizadosAsync()
            Me.SD_ObtieneProductosAutorizadosAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Only a state object is needed, because the operation takes no arguments.
        ''' </summary>
        Public Overloads Sub SD_ObtieneProductosAutorizadosAsync(ByVal userState As Object)
            If (Me.SD_ObtieneProductosAutorizadosOperationCompleted Is Nothing) Then
                Me.SD_ObtieneProductosAutorizadosOperationCompleted = AddressOf Me.OnSD_ObtieneProductosAutorizadosOperationCompleted
            End If
            ' Queues the request with an empty argument array, matching the blocking form.
            Me.InvokeAsync("SD_ObtieneProductosAutorizados", New Object(-1) {}, Me.SD_ObtieneProductosAutorizadosOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneProductosAutorizadosOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneProductosAutorizadosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps entry 0 of Results in the typed arguments with the completion status.
                RaiseEvent SD_ObtieneProductosAutorizadosCompleted(Me, New SD_ObtieneProductosAutorizadosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both the method and its element type are named qrySIO8_ReporteTransacciones. The
        ''' parameter object uses the matching _Param type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_ReporteTransacciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_ReporteTransacciones(ByVal Param As qrySIO8_ReporteTransacciones_Param) As qrySIO8_ReporteTransacciones()
            ' The _Param object is sent as a single complex element. Its members are not checked
            ' on this side.
            Dim results() As Object = Me.Invoke("qrySIO8_ReporteTransacciones", New Object() {Param})
            ' Inside this function the name qrySIO8_ReporteTransacciones also denotes the return
            ' variable, but as the CType target it is read as the element type.
            Return CType(results(0),qrySIO8_ReporteTransacciones())
        End Function
        
        Public Overloads Sub qrySIO8_ReporteTransaccionesAsync(ByVal Param As qrySIO8_ReporteTransacciones_Param)
            Me.qrySIO8_ReporteTransaccionesAsync(Param, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same _Param object as the blocking call, plus a state object. The object stays
        ''' referenced until completion.
        ''' </summary>
        Public Overloads Sub qrySIO8_ReporteTransaccionesAsync(ByVal Param As qrySIO8_ReporteTransacciones_Param, ByVal userState As Object)
            If (Me.qrySIO8_ReporteTransaccionesOperationCompleted Is Nothing) Then
                Me.qrySIO8_ReporteTransaccionesOperationCompleted = AddressOf Me.OnqrySIO8_ReporteTransaccionesOperationCompleted
            End If
            ' Queues the report request. The array arrives through
            ' qrySIO8_ReporteTransaccionesCompleted.
            Me.InvokeAsync("qrySIO8_ReporteTransacciones", New Object() {Param}, Me.qrySIO8_ReporteTransaccionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO8_ReporteTransaccionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO8_ReporteTransaccionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes entry 0 of Results, the report array, to the typed arguments.
                RaiseEvent qrySIO8_ReporteTransaccionesCompleted(Me, New qrySIO8_ReporteTransaccionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one tblBitacoraLiberacionVales object and returns the service's String message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LiberaVale", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LiberaVale(ByVal Param As tblBitacoraLiberacionVales) As String
            ' A tblBitacoraLiberacionVales object is sent as the single argument, and the reply
            ' holds one string.
            Dim results() As Object = Me.Invoke("LiberaVale", New Object() {Param})
            ' The string comes back as the service wrote it. A Nothing result stays Nothing after
            ' this cast.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LiberaValeAsync(ByVal Param As tblBitacoraLiberacionVales)
            Me.LiberaValeAsync(Param, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same argument as the blocking call, plus the state echoed back in LiberaValeCompleted.
        ''' </summary>
        Public Overloads Sub LiberaValeAsync(ByVal Param As tblBitacoraLiberacionVales, ByVal userState As Object)
            If (Me.LiberaValeOperationCompleted Is Nothing) Then
                Me.LiberaValeOperationCompleted = AddressOf Me.OnLiberaValeOperationCompleted
            End If
            ' Queues the request. The service's message arrives later through the typed result.
            Me.InvokeAsync("LiberaVale", New Object() {Param}, Me.LiberaValeOperationCompleted, userState)
        End Sub
        
        Private Sub OnLiberaValeOperationCompleted(ByVal arg As Object)
            If (Not (Me.LiberaValeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the string from entry 0 of Results in the typed arguments.
                RaiseEvent LiberaValeCompleted(Me, New LiberaValeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends three Integers in station, sequence, dispenser order and returns a
        ''' tblValesRecibidos array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneValesALiberar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneValesALiberar(ByVal intEstacion As Integer, ByVal intSecuencia As Integer, ByVal intDispensario As Integer) As tblValesRecibidos()
            ' The three Integers share one type, so the order in this array is the only thing
            ' keeping station, sequence and dispenser apart.
            Dim results() As Object = Me.Invoke("ObtieneValesALiberar", New Object() {intEstacion, intSecuencia, intDispensario})
            ' Cast to tblValesRecibidos(). Its entries are a different type from the
            ' tblBitacoraLiberacionVales that LiberaVale takes, so building that argument needs
            ' its own mapping code.
            Return CType(results(0),tblValesRecibidos())
        End Function
        
        Public Overloads Sub ObtieneValesALiberarAsync(ByVal intEstacion As Integer, ByVal intSecuencia As Integer, ByVal intDispensario As Integer)
            Me.ObtieneValesALiberarAsync(intEstacion, intSecuencia, intDispensario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three Integers in the same order as the blocking call, followed by the state
        ''' object.
        ''' </summary>
        Public Overloads Sub ObtieneValesALiberarAsync(ByVal intEstacion As Integer, ByVal intSecuencia As Integer, ByVal intDispensario As Integer, ByVal userState As Object)
            If (Me.ObtieneValesALiberarOperationCompleted Is Nothing) Then
                Me.ObtieneValesALiberarOperationCompleted = AddressOf Me.OnObtieneValesALiberarOperationCompleted
            End If
            ' Queues the lookup. The tblValesRecibidos array comes back through Results.
            Me.InvokeAsync("ObtieneValesALiberar", New Object() {intEstacion, intSecuencia, intDispensario}, Me.ObtieneValesALiberarOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneValesALiberarOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneValesALiberarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes entry 0 of Results to the typed arguments with the completion status.
                RaiseEvent ObtieneValesALiberarCompleted(Me, New ObtieneValesALiberarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole SD_Vehiculos object, the same type SD_ModificaVehiculo takes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_InsertaVehiculo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SD_InsertaVehiculo(ByVal Vehiculo As SD_Vehiculos)
            ' The SD_Vehiculos object goes out as a single element. No key or result comes back,
            ' because the operation returns nothing.
            Me.Invoke("SD_InsertaVehiculo", New Object() {Vehiculo})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state. A failed insert started this way is reported only if a
        ''' handler is attached.
        ''' </summary>
        Public Overloads Sub SD_InsertaVehiculoAsync(ByVal Vehiculo As SD_Vehiculos)
            Me.SD_InsertaVehiculoAsync(Vehiculo, Nothing)
        End Sub
        
        Public Overloads Sub SD_InsertaVehiculoAsync(ByVal Vehiculo As SD_Vehiculos, ByVal userState As Object)
            If (Me.SD_InsertaVehiculoOperationCompleted Is Nothing) Then
                Me.SD_InsertaVehiculoOperationCompleted = AddressOf Me.OnSD_InsertaVehiculoOperationCompleted
            End If
            ' Queues the insert. The Vehiculo object stays referenced until the call completes.
            Me.InvokeAsync("SD_InsertaVehiculo", New Object() {Vehiculo}, Me.SD_InsertaVehiculoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_InsertaVehiculoOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_InsertaVehiculoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion status is the only outcome, because the insert returns nothing.
                RaiseEvent SD_InsertaVehiculoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the client number followed by the vehicle Clave. Both are Integers, so their order
        ''' must follow the signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_BorraVehiculo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SD_BorraVehiculo(ByVal NoCliente As Integer, ByVal Clave As Integer)
            ' Writes NoCliente, then Clave, as xs:int. The returned array is ignored.
            Me.Invoke("SD_BorraVehiculo", New Object() {NoCliente, Clave})
        End Sub
        
        ''' <summary>
        ''' Forwards both Integers with a Nothing state, in client-then-Clave order.
        ''' </summary>
        Public Overloads Sub SD_BorraVehiculoAsync(ByVal NoCliente As Integer, ByVal Clave As Integer)
            Me.SD_BorraVehiculoAsync(NoCliente, Clave, Nothing)
        End Sub
        
        Public Overloads Sub SD_BorraVehiculoAsync(ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal userState As Object)
            If (Me.SD_BorraVehiculoOperationCompleted Is Nothing) Then
                Me.SD_BorraVehiculoOperationCompleted = AddressOf Me.OnSD_BorraVehiculoOperationCompleted
            End If
            ' Queues the deletion in the same order as the blocking call.
            Me.InvokeAsync("SD_BorraVehiculo", New Object() {NoCliente, Clave}, Me.SD_BorraVehiculoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_BorraVehiculoOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_BorraVehiculoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState are reported, because the deletion returns
                ' nothing.
                RaiseEvent SD_BorraVehiculoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks restrictions up by Integer Clave. The sibling method below looks them up by name
        ''' and returns the same SD_Restricciones type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneRestriccionesXClave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneRestriccionesXClave(ByVal Clave As Integer) As SD_Restricciones()
            ' Sends Clave as xs:int. Whether one Clave matches one entry or several is decided by
            ' the service, so the reply is handled as an array.
            Dim results() As Object = Me.Invoke("SD_ObtieneRestriccionesXClave", New Object() {Clave})
            ' Cast to SD_Restricciones(), the same type SD_ObtieneRestriccionesXNombre returns.
            Return CType(results(0),SD_Restricciones())
        End Function
        
        Public Overloads Sub SD_ObtieneRestriccionesXClaveAsync(ByVal Clave As Integer)
            Me.SD_ObtieneRestriccionesXClaveAsync(Clave, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same Clave as the blocking call, plus a state object.
        ''' </summary>
        Public Overloads Sub SD_ObtieneRestriccionesXClaveAsync(ByVal Clave As Integer, ByVal userState As Object)
            If (Me.SD_ObtieneRestriccionesXClaveOperationCompleted Is Nothing) Then
                Me.SD_ObtieneRestriccionesXClaveOperationCompleted = AddressOf Me.OnSD_ObtieneRestriccionesXClaveOperationCompleted
            End If
            ' Queues the lookup. The array arrives through SD_ObtieneRestriccionesXClaveCompleted.
            Me.InvokeAsync("SD_ObtieneRestriccionesXClave", New Object() {Clave}, Me.SD_ObtieneRestriccionesXClaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneRestriccionesXClaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneRestriccionesXClaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes entry 0 of Results to the typed arguments.
                RaiseEvent SD_ObtieneRestriccionesXClaveCompleted(Me, New SD_ObtieneRestriccionesXClaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The name travels as a string exactly as given, with no trimming or case change on this
        ''' side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneRestriccionesXNombre", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneRestriccionesXNombre(ByVal Nombre As String) As SD_Restricciones()
            ' Nombre is the only argument. How it is matched, whether exactly or partly, is
            ' decided by the service.
            Dim results() As Object = Me.Invoke("SD_ObtieneRestriccionesXNombre", New Object() {Nombre})
            ' Cast to SD_Restricciones(), so results from both lookups can be handled by the same
            ' code.
            Return CType(results(0),SD_Restricciones())
        End Function
        
        Public Overloads Sub SD_ObtieneRestriccionesXNombreAsync(ByVal Nombre As String)
            Me.SD_ObtieneRestriccionesXNombreAsync(Nombre, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same name string as the blocking call, plus a state object.
        ''' </summary>
        Public Overloads Sub SD_ObtieneRestriccionesXNombreAsync(ByVal Nombre As String, ByVal userState As Object)
            If (Me.SD_ObtieneRestriccionesXNombreOperationCompleted Is Nothing) Then
                Me.SD_ObtieneRestriccionesXNombreOperationCompleted = AddressOf Me.OnSD_ObtieneRestriccionesXNombreOperationCompleted
            End If
            ' Queues the lookup with the cached callback.
            Me.InvokeAsync("SD_ObtieneRestriccionesXNombre", New Object() {Nombre}, Me.SD_ObtieneRestriccionesXNombreOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneRestriccionesXNombreOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneRestriccionesXNombreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the SD_Restricciones array from entry 0 of Results to the typed
                ' arguments.
                RaiseEvent SD_ObtieneRestriccionesXNombreCompleted(Me, New SD_ObtieneRestriccionesXNombreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks departments up by Integer Clave. The sibling method below does the same by name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneDepartamentosXClave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneDepartamentosXClave(ByVal Clave As Integer) As SD_Departamentos()
            ' Sends Clave as xs:int. The reply is an array even for a single key.
            Dim results() As Object = Me.Invoke("SD_ObtieneDepartamentosXClave", New Object() {Clave})
            ' Cast to SD_Departamentos(), the same type the lookup by name returns.
            Return CType(results(0),SD_Departamentos())
        End Function
        
        Public Overloads Sub SD_ObtieneDepartamentosXClaveAsync(ByVal Clave As Integer)
            Me.SD_ObtieneDepartamentosXClaveAsync(Clave, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same Clave as the blocking call, plus a state object.
        ''' </summary>
        Public Overloads Sub SD_ObtieneDepartamentosXClaveAsync(ByVal Clave As Integer, ByVal userState As Object)
            If (Me.SD_ObtieneDepartamentosXClaveOperationCompleted Is Nothing) Then
                Me.SD_ObtieneDepartamentosXClaveOperationCompleted = AddressOf Me.OnSD_ObtieneDepartamentosXClaveOperationCompleted
            End If
            ' Queues the lookup. The array comes back through Results.
            Me.InvokeAsync("SD_ObtieneDepartamentosXClave", New Object() {Clave}, Me.SD_ObtieneDepartamentosXClaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneDepartamentosXClaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneDepartamentosXClaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps entry 0 of Results in the typed arguments with the completion status.
                RaiseEvent SD_ObtieneDepartamentosXClaveCompleted(Me, New SD_ObtieneDepartamentosXClaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The name travels as a string exactly as given, with no trimming or case change on this
        ''' side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneDepartamentosXNombre", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneDepartamentosXNombre(ByVal Nombre As String) As SD_Departamentos()
            ' Nombre is the only argument. How the service matches it is not decided here.
            Dim results() As Object = Me.Invoke("SD_ObtieneDepartamentosXNombre", New Object() {Nombre})
            ' Cast to SD_Departamentos(), so both department lookups return one shared type.
            Return CType(results(0),SD_Departamentos())
        End Function
        
        Public Overloads Sub SD_ObtieneDepartamentosXNombreAsync(ByVal Nombre As String)
            Me.SD_ObtieneDepartamentosXNombreAsync(Nombre, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same name string as the blocking call, plus a state object.
        ''' </summary>
        Public Overloads Sub SD_ObtieneDepartamentosXNombreAsync(ByVal Nombre As String, ByVal userState As Object)
            If (Me.SD_ObtieneDepartamentosXNombreOperationCompleted Is Nothing) Then
                Me.SD_ObtieneDepartamentosXNombreOperationCompleted = AddressOf Me.OnSD_ObtieneDepartamentosXNombreOperationCompleted
            End If
            ' Queues the lookup with the cached callback.
            Me.InvokeAsync("SD_ObtieneDepartamentosXNombre", New Object() {Nombre}, Me.SD_ObtieneDepartamentosXNombreOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneDepartamentosXNombreOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneDepartamentosXNombreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the SD_Departamentos array from entry 0 of Results to the typed
                ' arguments.
                RaiseEvent SD_ObtieneDepartamentosXNombreCompleted(Me, New SD_ObtieneDepartamentosXNombreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns one Integer produced by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_ObtieneFolioDepto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SD_ObtieneFolioDepto() As Integer
            ' No arguments are sent. Each call asks the service again, so two calls can return
            ' different Integers.
            Dim results() As Object = Me.Invoke("SD_ObtieneFolioDepto", New Object(-1) {})
            ' With Option Strict Off, CType from Object turns a Nothing entry into 0, so a 0 here
            ' cannot be told apart from a missing value.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub SD_ObtieneFolioDeptoAsync()
            Me.SD_ObtieneFolioDeptoAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Only a state object is needed, because the operation takes no arguments.
        ''' </summary>
        Public Overloads Sub SD_ObtieneFolioDeptoAsync(ByVal userState As Object)
            If (Me.SD_ObtieneFolioDeptoOperationCompleted Is Nothing) Then
                Me.SD_ObtieneFolioDeptoOperationCompleted = AddressOf Me.OnSD_ObtieneFolioDeptoOperationCompleted
            End If
            ' Queues the request. The Integer arrives through SD_ObtieneFolioDeptoCompleted.
            Me.InvokeAsync("SD_ObtieneFolioDepto", New Object(-1) {}, Me.SD_ObtieneFolioDeptoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_ObtieneFolioDeptoOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_ObtieneFolioDeptoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the boxed Integer from entry 0 of Results to the typed arguments.
                RaiseEvent SD_ObtieneFolioDeptoCompleted(Me, New SD_ObtieneFolioDeptoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the Integer Clave first and the name second.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SD_InsertaDeptos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SD_InsertaDeptos(ByVal Clave As Integer, ByVal Nombre As String)
            ' Writes Clave as xs:int and Nombre as a string, in that order. The returned array is
            ' ignored.
            Me.Invoke("SD_InsertaDeptos", New Object() {Clave, Nombre})
        End Sub
        
        ''' <summary>
        ''' Forwards both values with a Nothing state. A failed insert started this way is reported
        ''' only if a handler is attached.
        ''' </summary>
        Public Overloads Sub SD_InsertaDeptosAsync(ByVal Clave As Integer, ByVal Nombre As String)
            Me.SD_InsertaDeptosAsync(Clave, Nombre, Nothing)
        End Sub
        
        Public Overloads Sub SD_InsertaDeptosAsync(ByVal Clave As Integer, ByVal Nombre As String, ByVal userState As Object)
            If (Me.SD_InsertaDeptosOperationCompleted Is Nothing) Then
                Me.SD_InsertaDeptosOperationCompleted = AddressOf Me.OnSD_InsertaDeptosOperationCompleted
            End If
            ' Queues the insert in the same Clave-then-name order.
            Me.InvokeAsync("SD_InsertaDeptos", New Object() {Clave, Nombre}, Me.SD_InsertaDeptosOperationCompleted, userState)
        End Sub
        
        Private Sub OnSD_InsertaDeptosOperationCompleted(ByVal arg As Object)
            If (Not (Me.SD_InsertaDeptosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the completion status is reported, because the insert returns nothing.
                RaiseEvent SD_InsertaDeptosCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike SD_ObtieneEstacionesMapa, both NoEstacion and TipoRed are Strings here; only
        ''' Origen is an Integer. Lat and Lon follow the same xs:decimal formatting.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActualizaField", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActualizaField(ByVal NoEstacion As String, ByVal Nombre As String, ByVal Direccion As String, ByVal TipoRed As String, ByVal Lat As Decimal, ByVal Lon As Decimal, ByVal Origen As Integer) As String
            ' Seven values in signature order: four strings, Lat, Lon, then the Integer Origen.
            ' The four adjacent strings can be misordered without any compile error.
            Dim results() As Object = Me.Invoke("ActualizaField", New Object() {NoEstacion, Nombre, Direccion, TipoRed, Lat, Lon, Origen})
            ' The service's string answer is returned as it arrives. A Nothing result stays
            ' Nothing after this cast.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ActualizaFieldAsync(ByVal NoEstacion As String, ByVal Nombre As String, ByVal Direccion As String, ByVal TipoRed As String, ByVal Lat As Decimal, ByVal Lon As Decimal, ByVal Origen As Integer)
            Me.ActualizaFieldAsync(NoEstacion, Nombre, Direccion, TipoRed, Lat, Lon, Origen, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same seven values as the blocking call, plus the state object.
        ''' </summary>
        Public Overloads Sub ActualizaFieldAsync(ByVal NoEstacion As String, ByVal Nombre As String, ByVal Direccion As String, ByVal TipoRed As String, ByVal Lat As Decimal, ByVal Lon As Decimal, ByVal Origen As Integer, ByVal userState As Object)
            If (Me.ActualizaFieldOperationCompleted Is Nothing) Then
                Me.ActualizaFieldOperationCompleted = AddressOf Me.OnActualizaFieldOperationCompleted
            End If
            ' Queues the update. The string answer comes back through ActualizaFieldCompleted.
            Me.InvokeAsync("ActualizaField", New Object() {NoEstacion, Nombre, Direccion, TipoRed, Lat, Lon, Origen}, Me.ActualizaFieldOperationCompleted, userState)
        End Sub
        
        Private Sub OnActualizaFieldOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActualizaFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the string from entry 0 of Results in the typed arguments.
                RaiseEvent ActualizaFieldCompleted(Me, New ActualizaFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends three Integers in station, value, folio order and returns one ResultadoInfo
        ''' object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerInfoCentral", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerInfoCentral(ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer) As ResultadoInfo
            ' Three xs:int values in station, value, folio order. Swapping any two still produces
            ' a valid request.
            Dim results() As Object = Me.Invoke("ObtenerInfoCentral", New Object() {EstacionOrig, Valor, Folio})
            ' Returns one ResultadoInfo, not an array. ObtenerInfoZonas and ObtenerInfoConsumos
            ' return the same type.
            Return CType(results(0),ResultadoInfo)
        End Function
        
        Public Overloads Sub ObtenerInfoCentralAsync(ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer)
            Me.ObtenerInfoCentralAsync(EstacionOrig, Valor, Folio, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three Integers as the blocking call, followed by the state object.
        ''' </summary>
        Public Overloads Sub ObtenerInfoCentralAsync(ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer, ByVal userState As Object)
            If (Me.ObtenerInfoCentralOperationCompleted Is Nothing) Then
                Me.ObtenerInfoCentralOperationCompleted = AddressOf Me.OnObtenerInfoCentralOperationCompleted
            End If
            ' Queues the request. The ResultadoInfo arrives through ObtenerInfoCentralCompleted.
            Me.InvokeAsync("ObtenerInfoCentral", New Object() {EstacionOrig, Valor, Folio}, Me.ObtenerInfoCentralOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerInfoCentralOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerInfoCentralCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes entry 0 of Results, a single ResultadoInfo, to the typed arguments.
                RaiseEvent ObtenerInfoCentralCompleted(Me, New ObtenerInfoCentralCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three Integers as ObtenerInfoCentral, preceded by the BDZona string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerInfoZonas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerInfoZonas(ByVal BDZona As String, ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer) As ResultadoInfo
            ' BDZona goes first as a string, then the three Integers in the same order
            ' ObtenerInfoCentral uses.
            Dim results() As Object = Me.Invoke("ObtenerInfoZonas", New Object() {BDZona, EstacionOrig, Valor, Folio})
            ' Cast to ResultadoInfo, the same single-object result the central lookup gives.
            Return CType(results(0),ResultadoInfo)
        End Function
        
        Public Overloads Sub ObtenerInfoZonasAsync(ByVal BDZona As String, ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer)
            Me.ObtenerInfoZonasAsync(BDZona, EstacionOrig, Valor, Folio, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same four values as the blocking call, plus a state object.
        ''' </summary>
        Public Overloads Sub ObtenerInfoZonasAsync(ByVal BDZona As String, ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer, ByVal userState As Object)
            If (Me.ObtenerInfoZonasOperationCompleted Is Nothing) Then
                Me.ObtenerInfoZonasOperationCompleted = AddressOf Me.OnObtenerInfoZonasOperationCompleted
            End If
            ' Queues the request with the cached callback.
            Me.InvokeAsync("ObtenerInfoZonas", New Object() {BDZona, EstacionOrig, Valor, Folio}, Me.ObtenerInfoZonasOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerInfoZonasOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerInfoZonasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the ResultadoInfo from entry 0 of Results to the typed arguments.
                RaiseEvent ObtenerInfoZonasCompleted(Me, New ObtenerInfoZonasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three Integers as ObtenerInfoCentral, preceded by the BDEstacion string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerInfoConsumos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerInfoConsumos(ByVal BDEstacion As String, ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer) As ResultadoInfo
            ' BDEstacion goes first as a string, then the three Integers in the same order as the
            ' other two info lookups.
            Dim results() As Object = Me.Invoke("ObtenerInfoConsumos", New Object() {BDEstacion, EstacionOrig, Valor, Folio})
            ' Cast to ResultadoInfo, so all three info lookups can be handled by the same code.
            Return CType(results(0),ResultadoInfo)
        End Function
        
        Public Overloads Sub ObtenerInfoConsumosAsync(ByVal BDEstacion As String, ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer)
            Me.ObtenerInfoConsumosAsync(BDEstacion, EstacionOrig, Valor, Folio, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same four values as the blocking call, plus a state object.
        ''' </summary>
        Public Overloads Sub ObtenerInfoConsumosAsync(ByVal BDEstacion As String, ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer, ByVal userState As Object)
            If (Me.ObtenerInfoConsumosOperationCompleted Is Nothing) Then
                Me.ObtenerInfoConsumosOperationCompleted = AddressOf Me.OnObtenerInfoConsumosOperationCompleted
            End If
            ' Queues the request with the cached callback.
            Me.InvokeAsync("ObtenerInfoConsumos", New Object() {BDEstacion, EstacionOrig, Valor, Folio}, Me.ObtenerInfoConsumosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerInfoConsumosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerInfoConsumosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the ResultadoInfo from entry 0 of Results to the typed arguments.
                RaiseEvent ObtenerInfoConsumosCompleted(Me, New ObtenerInfoConsumosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fecha is sent as xs:dateTime with its time of day and DateTimeKind. Returns a
        ''' ResultadoVales array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerValesDia", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerValesDia(ByVal Estacion As Integer, ByVal Fecha As Date) As ResultadoVales()
            ' The station Integer comes first, then Fecha. Worked case: a Date taken from Now
            ' includes the current time, while Today gives midnight, so the two can reach the
            ' service as different instants.
            Dim results() As Object = Me.Invoke("ObtenerValesDia", New Object() {Estacion, Fecha})
            ' Cast to ResultadoVales(). Handle Nothing and zero length before indexing.
            Return CType(results(0),ResultadoVales())
        End Function
        
        Public Overloads Sub ObtenerValesDiaAsync(ByVal Estacion As Integer, ByVal Fecha As Date)
            Me.ObtenerValesDiaAsync(Estacion, Fecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same Integer and Date as the blocking call, plus the state object.
        ''' </summary>
        Public Overloads Sub ObtenerValesDiaAsync(ByVal Estacion As Integer, ByVal Fecha As Date, ByVal userState As Object)
            If (Me.ObtenerValesDiaOperationCompleted Is Nothing) Then
                Me.ObtenerValesDiaOperationCompleted = AddressOf Me.OnObtenerValesDiaOperationCompleted
            End If
            ' Queues the request. The ResultadoVales array comes back through Results.
            Me.InvokeAsync("ObtenerValesDia", New Object() {Estacion, Fecha}, Me.ObtenerValesDiaOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerValesDiaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerValesDiaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps entry 0 of Results in the typed arguments with the completion status.
                RaiseEvent ObtenerValesDiaCompleted(Me, New ObtenerValesDiaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends eight values in the order of the signature: one Integer, five strings, a Date and
        ''' a final string. The five adjacent strings can be misordered without any compile error.
        ''' Returns an Integer from the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardarBitacoraEnc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardarBitacoraEnc(ByVal intCantVales As Integer, ByVal strTipoLiberacion As String, ByVal strMotivo As String, ByVal strUsuarioAutoriza As String, ByVal strAtendidoPor As String, ByVal strDatoAtencion As String, ByVal datDia As Date, ByVal strEstacion As String) As Integer
            ' Builds the eight-element array in signature order. datDia is written as xs:dateTime
            ' with its time of day, while strEstacion is sent as a string, unlike the Integer
            ' station numbers elsewhere.
            Dim results() As Object = Me.Invoke("GuardarBitacoraEnc", New Object() {intCantVales, strTipoLiberacion, strMotivo, strUsuarioAutoriza, strAtendidoPor, strDatoAtencion, datDia, strEstacion})
            ' The Integer from entry 0 is unboxed. With Option Strict Off, a Nothing entry would
            ' become 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GuardarBitacoraEncAsync(ByVal intCantVales As Integer, ByVal strTipoLiberacion As String, ByVal strMotivo As String, ByVal strUsuarioAutoriza As String, ByVal strAtendidoPor As String, ByVal strDatoAtencion As String, ByVal datDia As Date, ByVal strEstacion As String)
            Me.GuardarBitacoraEncAsync(intCantVales, strTipoLiberacion, strMotivo, strUsuarioAutoriza, strAtendidoPor, strDatoAtencion, datDia, strEstacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same eight values in the same order as the blocking call, followed by the state object.
        ''' </summary>
        Public Overloads Sub GuardarBitacoraEncAsync(ByVal intCantVales As Integer, ByVal strTipoLiberacion As String, ByVal strMotivo As String, ByVal strUsuarioAutoriza As String, ByVal strAtendidoPor As String, ByVal strDatoAtencion As String, ByVal datDia As Date, ByVal strEstacion As String, ByVal userState As Object)
            If (Me.GuardarBitacoraEncOperationCompleted Is Nothing) Then
                Me.GuardarBitacoraEncOperationCompleted = AddressOf Me.OnGuardarBitacoraEncOperationCompleted
            End If
            ' Queues the request. The Integer arrives later through GuardarBitacoraEncCompleted.
            Me.InvokeAsync("GuardarBitacoraEnc", New Object() {intCantVales, strTipoLiberacion, strMotivo, strUsuarioAutoriza, strAtendidoPor, strDatoAtencion, datDia, strEstacion}, Me.GuardarBitacoraEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardarBitacoraEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardarBitacoraEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the boxed Integer from entry 0 of Results to the typed arguments.
                RaiseEvent GuardarBitacoraEncCompleted(Me, New GuardarBitacoraEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends four Integers, and intID comes first. All four share one type, so their order is
        ''' checked by nothing on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardarBitacoraDet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GuardarBitacoraDet(ByVal intID As Integer, ByVal intEstacionOrig As Integer, ByVal intValor As Integer, ByVal intFolio As Integer)
            ' Writes the four Integers in signature order. The returned array is ignored, because
            ' the operation returns nothing.
            Me.Invoke("GuardarBitacoraDet", New Object() {intID, intEstacionOrig, intValor, intFolio})
        End Sub
        
        ''' <summary>
        ''' Forwards all four Integers with a Nothing state. A failed call started this way is
        ''' reported only if a handler is attached.
        ''' </summary>
        Public Overloads Sub GuardarBitacoraDetAsync(ByVal intID As Integer, ByVal intEstacionOrig As Integer, ByVal intValor As Integer, ByVal intFolio As Integer)
            Me.GuardarBitacoraDetAsync(intID, intEstacionOrig, intValor, intFolio, Nothing)
        End Sub
        
        Public Overloads Sub GuardarBitacoraDetAsync(ByVal intID As Integer, ByVal intEstacionOrig As Integer, ByVal intValor As Integer, ByVal intFolio As Integer, ByVal userState As Object)
            If (Me.GuardarBitacoraDetOperationCompleted Is Nothing) Then
                Me.GuardarBitacoraDetOperationCompleted = AddressOf Me.OnGuardarBitacoraDetOperationCompleted
            End If
            ' Queues the request in the same order as the blocking call.
            Me.InvokeAsync("GuardarBitacoraDet", New Object() {intID, intEstacionOrig, intValor, intFolio}, Me.GuardarBitacoraDetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardarBitacoraDetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardarBitacoraDetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState are reported.
                RaiseEvent GuardarBitacoraDetCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns nothing. The three Integers share the order used by ObtenerInfoCentral.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LiberaValeCentral", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LiberaValeCentral(ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer)
            ' Writes the three Integers as xs:int and ignores the returned array.
            Me.Invoke("LiberaValeCentral", New Object() {EstacionOrig, Valor, Folio})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state. Success is known only from a Completed event with no
        ''' Error.
        ''' </summary>
        Public Overloads Sub LiberaValeCentralAsync(ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer)
            Me.LiberaValeCentralAsync(EstacionOrig, Valor, Folio, Nothing)
        End Sub
        
        Public Overloads Sub LiberaValeCentralAsync(ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer, ByVal userState As Object)
            If (Me.LiberaValeCentralOperationCompleted Is Nothing) Then
                Me.LiberaValeCentralOperationCompleted = AddressOf Me.OnLiberaValeCentralOperationCompleted
            End If
            ' Queues the request in the same station, value, folio order.
            Me.InvokeAsync("LiberaValeCentral", New Object() {EstacionOrig, Valor, Folio}, Me.LiberaValeCentralOperationCompleted, userState)
        End Sub
        
        Private Sub OnLiberaValeCentralOperationCompleted(ByVal arg As Object)
            If (Not (Me.LiberaValeCentralCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion status is the only outcome, because the call returns nothing.
                RaiseEvent LiberaValeCentralCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns nothing. The argument order matches ObtenerInfoZonas.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LiberarValeZonas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LiberarValeZonas(ByVal BDZona As String, ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer)
            ' BDZona first, then the three Integers. The returned array is ignored.
            Me.Invoke("LiberarValeZonas", New Object() {BDZona, EstacionOrig, Valor, Folio})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state. A failure is reported only if a handler is attached.
        ''' </summary>
        Public Overloads Sub LiberarValeZonasAsync(ByVal BDZona As String, ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer)
            Me.LiberarValeZonasAsync(BDZona, EstacionOrig, Valor, Folio, Nothing)
        End Sub
        
        Public Overloads Sub LiberarValeZonasAsync(ByVal BDZona As String, ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer, ByVal userState As Object)
            If (Me.LiberarValeZonasOperationCompleted Is Nothing) Then
                Me.LiberarValeZonasOperationCompleted = AddressOf Me.OnLiberarValeZonasOperationCompleted
            End If
            ' Queues the request in the same order as the blocking call.
            Me.InvokeAsync("LiberarValeZonas", New Object() {BDZona, EstacionOrig, Valor, Folio}, Me.LiberarValeZonasOperationCompleted, userState)
        End Sub
        
        Private Sub OnLiberarValeZonasOperationCompleted(ByVal arg As Object)
            If (Not (Me.LiberarValeZonasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState are reported.
                RaiseEvent LiberarValeZonasCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns nothing. The argument order matches ObtenerInfoConsumos.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LiberaValeConsumos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LiberaValeConsumos(ByVal BDEstacion As String, ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer)
            ' BDEstacion first, then the three Integers. The returned array is ignored.
            Me.Invoke("LiberaValeConsumos", New Object() {BDEstacion, EstacionOrig, Valor, Folio})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state. A failure is reported only if a handler is attached.
        ''' </summary>
        Public Overloads Sub LiberaValeConsumosAsync(ByVal BDEstacion As String, ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer)
            Me.LiberaValeConsumosAsync(BDEstacion, EstacionOrig, Valor, Folio, Nothing)
        End Sub
        
        Public Overloads Sub LiberaValeConsumosAsync(ByVal BDEstacion As String, ByVal EstacionOrig As Integer, ByVal Valor As Integer, ByVal Folio As Integer, ByVal userState As Object)
            If (Me.LiberaValeConsumosOperationCompleted Is Nothing) Then
                Me.LiberaValeConsumosOperationCompleted = AddressOf Me.OnLiberaValeConsumosOperationCompleted
            End If
            ' Queues the request in the same order as the blocking call.
            Me.InvokeAsync("LiberaValeConsumos", New Object() {BDEstacion, EstacionOrig, Valor, Folio}, Me.LiberaValeConsumosOperationCompleted, userState)
        End Sub
        
        Private Sub OnLiberaValeConsumosOperationCompleted(ByVal arg As Object)
            If (Not (Me.LiberaValeConsumosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState are reported.
                RaiseEvent LiberaValeConsumosCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class, which cancels the outstanding call started with this same
        ''' userState. That call's Completed event still fires, with Cancelled set to True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows only matters for calls made through a Service1 reference. A base-class
            ' reference reaches the same base method, so the behaviour is identical either way.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' A service counts as local only when its address names the host localhost and uses a port
        ''' of 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False here without parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Returning False here, instead of parsing, keeps a Nothing address from throwing
                ' in the Uri constructor.
                Return false
            End If
            ' Any other value must be an absolute URI. A relative path or malformed text throws
            ' UriFormatException, which propagates out of the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Uri.Port gives the scheme's default when no port is written, so an http address on
            ' localhost without a port gets 80 and is not local, while the same host with port
            ' 8080 is. Only the host name localhost, in any letter case, matches. A numeric
            ' loopback address or the machine's own name does not.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Reached for any remote host, or for localhost on a port below 1024.
            Return false
        End Function
    End Class
    
End Namespace
