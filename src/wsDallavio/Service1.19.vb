' Lets callers run a set of remote SOAP operations through SoapHttpClientProtocol, either as
' blocking calls or as event-based asynchronous calls. Every operation follows one path. A
' synchronous function packs its arguments into an Object array in signature order and hands it to
' Invoke, which sends the request and returns the response values. One Async overload forwards
' with a Nothing userState, and the other lazily creates a completion delegate and passes it to
' InvokeAsync. When the call ends, a private handler wraps the base result in an
' operation-specific EventArgs and raises the matching Completed event, but only if some handler
' is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts GuardaModeloLlanta without blocking the caller. The six values are sent exactly
        ''' as a synchronous call would send them. userState comes back unchanged in the EventArgs,
        ''' so a caller with several calls outstanding on one client can tell the results apart, and
        ''' the same value passed to CancelAsync singles out this call.
        ''' </summary>
        Public Overloads Sub GuardaModeloLlantaAsync(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            ' The completion delegate is built on first use and kept in this per-instance field,
            ' so every later GuardaModeloLlanta call on the same object reuses that one delegate
            ' instead of allocating a new one.
            If (Me.GuardaModeloLlantaOperationCompleted Is Nothing) Then
                Me.GuardaModeloLlantaOperationCompleted = AddressOf Me.OnGuardaModeloLlantaOperationCompleted
            End If
            ' The array order must match the parameter order of the synchronous GuardaModeloLlanta
            ' method. The base class looks that method up by the name string and pairs array items
            ' with its parameters by position to serialize them. InvokeAsync returns at once, and
            ' the delegate runs later when a response, a fault or a cancellation arrives.
            Me.InvokeAsync("GuardaModeloLlanta", New Object() {id, descripcion, activo, dallavio, maquina, usuario}, Me.GuardaModeloLlantaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous GuardaModeloLlanta call ends. arg is the
        ''' InvokeCompletedEventArgs built by the base class, carrying the raw result array, any
        ''' exception, the cancellation flag and the caller's userState.
        ''' </summary>
        Private Sub OnGuardaModeloLlantaOperationCompleted(ByVal arg As Object)
            ' GuardaModeloLlantaCompletedEvent is the backing field Visual Basic creates for the
            ' GuardaModeloLlantaCompleted event. It is Nothing while no handler is attached, and
            ' in that case the outcome, including any error, is dropped without notice.
            If (Not (Me.GuardaModeloLlantaCompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback signature only promises Object, while
                ' the specific EventArgs needs the four values the base class packed in.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed on as the whole array, so the EventArgs type decides which
                ' element it exposes. Error and Cancelled are passed through even when set, which
                ' leaves handlers to check them before using a result.
                RaiseEvent GuardaModeloLlantaCompleted(Me, New GuardaModeloLlantaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped: the request body is one element named
        ''' qryGuardaLigarITLOGVSRemision in the request namespace, with one child element per
        ''' parameter, named exactly as the parameter. Renaming ID_REMISION or ID_TRANSACCION
        ''' therefore changes the XML the server receives. The first string is sent as the
        ''' SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryGuardaLigarITLOGVSRemision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryGuardaLigarITLOGVSRemision(ByVal ID_REMISION As Integer, ByVal ID_TRANSACCION As Integer) As Object
            ' Invoke blocks the calling thread until the reply arrives. A SOAP fault or a
            ' transport failure is thrown as an exception, so nothing is returned in those cases.
            ' On success the array holds the return value first, followed by any out values; this
            ' operation has none.
            Dim results() As Object = Me.Invoke("qryGuardaLigarITLOGVSRemision", New Object() {ID_REMISION, ID_TRANSACCION})
            ' The declared result type is Object, so this conversion changes nothing. Whatever the
            ' serializer produced for the return element, possibly Nothing, goes back to the
            ' caller as is.
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with userState Nothing. Handlers then see Nothing as
        ''' UserState, and the call cannot be told apart from other calls started this way.
        ''' </summary>
        Public Overloads Sub qryGuardaLigarITLOGVSRemisionAsync(ByVal ID_REMISION As Integer, ByVal ID_TRANSACCION As Integer)
            Me.qryGuardaLigarITLOGVSRemisionAsync(ID_REMISION, ID_TRANSACCION, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here is the only per-call data, besides the server's reply, that the
        ''' completion handler gets back.
        ''' </summary>
        Public Overloads Sub qryGuardaLigarITLOGVSRemisionAsync(ByVal ID_REMISION As Integer, ByVal ID_TRANSACCION As Integer, ByVal userState As Object)
            ' Each operation has its own delegate field and handler, so results of different
            ' operations never reach the wrong Completed event.
            If (Me.qryGuardaLigarITLOGVSRemisionOperationCompleted Is Nothing) Then
                Me.qryGuardaLigarITLOGVSRemisionOperationCompleted = AddressOf Me.OnqryGuardaLigarITLOGVSRemisionOperationCompleted
            End If
            ' This argument list repeats the one in the synchronous method. If one changes, the
            ' other must change with it, or the asynchronous path would send values under the
            ' wrong element names.
            Me.InvokeAsync("qryGuardaLigarITLOGVSRemision", New Object() {ID_REMISION, ID_TRANSACCION}, Me.qryGuardaLigarITLOGVSRemisionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback. The base class posts it to the synchronization context captured
        ''' when InvokeAsync was called, so in a Windows Forms application it runs on the thread
        ''' that started the call.
        ''' </summary>
        Private Sub OnqryGuardaLigarITLOGVSRemisionOperationCompleted(ByVal arg As Object)
            ' A handler must be attached to qryGuardaLigarITLOGVSRemisionCompleted before the call
            ' completes. A handler added afterwards does not see this result.
            If (Not (Me.qryGuardaLigarITLOGVSRemisionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qryGuardaLigarITLOGVSRemisionCompleted(Me, New qryGuardaLigarITLOGVSRemisionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI and both namespaces must match the service description exactly. A server
        ''' that dispatches on SOAPAction or on the wrapper element's namespace would not route a
        ''' request that differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Cancelacion_Factura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cancelacion_Factura(ByVal intdallavio As Integer, ByVal dblfactura As Integer, ByVal strletrafolio As String, ByVal strMaquina As String, ByVal strUsuario As String) As String
            ' dblfactura is declared Integer, so it goes out as an integer element. Example:
            ' intdallavio 3, dblfactura 1520 and strletrafolio "A" produce child elements
            ' intdallavio, dblfactura and strletrafolio holding those values, followed by
            ' strMaquina and strUsuario, all under the Cancelacion_Factura wrapper.
            Dim results() As Object = Me.Invoke("Cancelacion_Factura", New Object() {intdallavio, dblfactura, strletrafolio, strMaquina, strUsuario})
            ' Unlike the Object-typed operations, this reply is read as a String. CType of Nothing
            ' yields Nothing, so callers must allow for a Nothing result as well as for text.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState and shares the single completion path of the longer
        ''' overload.
        ''' </summary>
        Public Overloads Sub Cancelacion_FacturaAsync(ByVal intdallavio As Integer, ByVal dblfactura As Integer, ByVal strletrafolio As String, ByVal strMaquina As String, ByVal strUsuario As String)
            Me.Cancelacion_FacturaAsync(intdallavio, dblfactura, strletrafolio, strMaquina, strUsuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several Cancelacion_Factura calls can be outstanding at once on one client. They are
        ''' told apart in the Completed handler only by the userState passed here.
        ''' </summary>
        Public Overloads Sub Cancelacion_FacturaAsync(ByVal intdallavio As Integer, ByVal dblfactura As Integer, ByVal strletrafolio As String, ByVal strMaquina As String, ByVal strUsuario As String, ByVal userState As Object)
            If (Me.Cancelacion_FacturaOperationCompleted Is Nothing) Then
                Me.Cancelacion_FacturaOperationCompleted = AddressOf Me.OnCancelacion_FacturaOperationCompleted
            End If
            Me.InvokeAsync("Cancelacion_Factura", New Object() {intdallavio, dblfactura, strletrafolio, strMaquina, strUsuario}, Me.Cancelacion_FacturaOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelacion_FacturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Cancelacion_FacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Cancelacion_FacturaCompleted(Me, New Cancelacion_FacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The three parameters become three child elements, intPedido, strMotivo and strUsuario,
        ''' under a Cancelacion_Pedido wrapper in the request namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Cancelacion_Pedido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cancelacion_Pedido(ByVal intPedido As Integer, ByVal strMotivo As String, ByVal strUsuario As String) As Object
            ' Blocking call. A fault from the server surfaces as a SoapException thrown from this
            ' line, not as a return value.
            Dim results() As Object = Me.Invoke("Cancelacion_Pedido", New Object() {intPedido, strMotivo, strUsuario})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Shorter overload with userState Nothing, so every reply from calls made this way carries
        ''' the same Nothing state.
        ''' </summary>
        Public Overloads Sub Cancelacion_PedidoAsync(ByVal intPedido As Integer, ByVal strMotivo As String, ByVal strUsuario As String)
            Me.Cancelacion_PedidoAsync(intPedido, strMotivo, strUsuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Callers that need to match replies to requests, for instance one cancellation per order,
        ''' should use this overload and pass something such as intPedido as userState.
        ''' </summary>
        Public Overloads Sub Cancelacion_PedidoAsync(ByVal intPedido As Integer, ByVal strMotivo As String, ByVal strUsuario As String, ByVal userState As Object)
            If (Me.Cancelacion_PedidoOperationCompleted Is Nothing) Then
                Me.Cancelacion_PedidoOperationCompleted = AddressOf Me.OnCancelacion_PedidoOperationCompleted
            End If
            Me.InvokeAsync("Cancelacion_Pedido", New Object() {intPedido, strMotivo, strUsuario}, Me.Cancelacion_PedidoOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelacion_PedidoOperationCompleted(ByVal arg As Object)
            If (Not (Me.Cancelacion_PedidoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Cancelacion_PedidoCompleted(Me, New Cancelacion_PedidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same six parameters, in the same order, as GuardaModeloLlanta, but it is a
        ''' separate SOAP action with its own wrapper element. Which method is called is therefore
        ''' the only thing that decides how the server treats identical values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaMedidaLlanta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaMedidaLlanta(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String) As Object
            ' activo and dallavio are Integer, so they serialize as integers. A value such as
            ' activo = 1 is sent as the text 1 inside the activo element.
            Dim results() As Object = Me.Invoke("GuardaMedidaLlanta", New Object() {id, descripcion, activo, dallavio, maquina, usuario})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Forwards the six values with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GuardaMedidaLlantaAsync(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String)
            Me.GuardaMedidaLlantaAsync(id, descripcion, activo, dallavio, maquina, usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result of this operation arrives only through GuardaMedidaLlantaCompleted, never
        ''' through the return value of this Sub.
        ''' </summary>
        Public Overloads Sub GuardaMedidaLlantaAsync(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            If (Me.GuardaMedidaLlantaOperationCompleted Is Nothing) Then
                Me.GuardaMedidaLlantaOperationCompleted = AddressOf Me.OnGuardaMedidaLlantaOperationCompleted
            End If
            Me.InvokeAsync("GuardaMedidaLlanta", New Object() {id, descripcion, activo, dallavio, maquina, usuario}, Me.GuardaMedidaLlantaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handlers for GuardaMedidaLlantaCompleted receive the EventArgs built here. With none
        ''' attached, the call's result and any error are discarded.
        ''' </summary>
        Private Sub OnGuardaMedidaLlantaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaMedidaLlantaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaMedidaLlantaCompleted(Me, New GuardaMedidaLlantaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes seventeen parameters, each a child element of the GuardaVehiculo wrapper. km and
        ''' capacidad are Integer and capacidadtransporte is Double, so only capacidadtransporte can
        ''' carry a fractional value through this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaVehiculo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaVehiculo(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As Integer, ByVal ecnonomico As String, ByVal descripcion As String, ByVal modelo As String, ByVal marca As String, ByVal placas As String, ByVal activo As Integer, ByVal noserie As String, ByVal observacion As String, ByVal usuario As String, ByVal km As Integer, ByVal maquina As String, ByVal capacidad As Integer, ByVal Pemex As String, ByVal capacidadtransporte As Double) As Object
            ' Position matters here. Swapping ecnonomico and descripcion would send each value
            ' under the other's element name without any compile error, because both are String.
            Dim results() As Object = Me.Invoke("GuardaVehiculo", New Object() {id, dallavio, tipo, ecnonomico, descripcion, modelo, marca, placas, activo, noserie, observacion, usuario, km, maquina, capacidad, Pemex, capacidadtransporte})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Forwards all seventeen values plus a Nothing userState.
        ''' </summary>
        Public Overloads Sub GuardaVehiculoAsync(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As Integer, ByVal ecnonomico As String, ByVal descripcion As String, ByVal modelo As String, ByVal marca As String, ByVal placas As String, ByVal activo As Integer, ByVal noserie As String, ByVal observacion As String, ByVal usuario As String, ByVal km As Integer, ByVal maquina As String, ByVal capacidad As Integer, ByVal Pemex As String, ByVal capacidadtransporte As Double)
            Me.GuardaVehiculoAsync(id, dallavio, tipo, ecnonomico, descripcion, modelo, marca, placas, activo, noserie, observacion, usuario, km, maquina, capacidad, Pemex, capacidadtransporte, Nothing)
        End Sub
        
        ''' <summary>
        ''' This asynchronous parameter list must track the synchronous signature exactly. Compare
        ''' the two whenever a parameter is added or reordered.
        ''' </summary>
        Public Overloads Sub GuardaVehiculoAsync(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As Integer, ByVal ecnonomico As String, ByVal descripcion As String, ByVal modelo As String, ByVal marca As String, ByVal placas As String, ByVal activo As Integer, ByVal noserie As String, ByVal observacion As String, ByVal usuario As String, ByVal km As Integer, ByVal maquina As String, ByVal capacidad As Integer, ByVal Pemex As String, ByVal capacidadtransporte As Double, ByVal userState As Object)
            If (Me.GuardaVehiculoOperationCompleted Is Nothing) Then
                Me.GuardaVehiculoOperationCompleted = AddressOf Me.OnGuardaVehiculoOperationCompleted
            End If
            Me.InvokeAsync("GuardaVehiculo", New Object() {id, dallavio, tipo, ecnonomico, descripcion, modelo, marca, placas, activo, noserie, observacion, usuario, km, maquina, capacidad, Pemex, capacidadtransporte}, Me.GuardaVehiculoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GuardaVehiculoCompleted with the outcome, or does nothing when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OnGuardaVehiculoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaVehiculoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaVehiculoCompleted(Me, New GuardaVehiculoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Consists of GuardaVehiculo plus one trailing String, TipoServicio, for eighteen
        ''' parameters. It is a distinct SOAP action, so calling this method instead of
        ''' GuardaVehiculo is the only way TipoServicio gets sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaVehiculo2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaVehiculo2(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As Integer, ByVal ecnonomico As String, ByVal descripcion As String, ByVal modelo As String, ByVal marca As String, ByVal placas As String, ByVal activo As Integer, ByVal noserie As String, ByVal observacion As String, ByVal usuario As String, ByVal km As Integer, ByVal maquina As String, ByVal capacidad As Integer, ByVal Pemex As String, ByVal capacidadtransporte As Double, ByVal TipoServicio As String) As Object
            ' Eighteen-element array. TipoServicio is last, at index 17, matching its place in the
            ' signature.
            Dim results() As Object = Me.Invoke("GuardaVehiculo2", New Object() {id, dallavio, tipo, ecnonomico, descripcion, modelo, marca, placas, activo, noserie, observacion, usuario, km, maquina, capacidad, Pemex, capacidadtransporte, TipoServicio})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Forwards all eighteen values with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GuardaVehiculo2Async(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As Integer, ByVal ecnonomico As String, ByVal descripcion As String, ByVal modelo As String, ByVal marca As String, ByVal placas As String, ByVal activo As Integer, ByVal noserie As String, ByVal observacion As String, ByVal usuario As String, ByVal km As Integer, ByVal maquina As String, ByVal capacidad As Integer, ByVal Pemex As String, ByVal capacidadtransporte As Double, ByVal TipoServicio As String)
            Me.GuardaVehiculo2Async(id, dallavio, tipo, ecnonomico, descripcion, modelo, marca, placas, activo, noserie, observacion, usuario, km, maquina, capacidad, Pemex, capacidadtransporte, TipoServicio, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate creation and InvokeAsync call as the other operations, with this
        ''' operation's own field and handler.
        ''' </summary>
        Public Overloads Sub GuardaVehiculo2Async(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As Integer, ByVal ecnonomico As String, ByVal descripcion As String, ByVal modelo As String, ByVal marca As String, ByVal placas As String, ByVal activo As Integer, ByVal noserie As String, ByVal observacion As String, ByVal usuario As String, ByVal km As Integer, ByVal maquina As String, ByVal capacidad As Integer, ByVal Pemex As String, ByVal capacidadtransporte As Double, ByVal TipoServicio As String, ByVal userState As Object)
            If (Me.GuardaVehiculo2OperationCompleted Is Nothing) Then
                Me.GuardaVehiculo2OperationCompleted = AddressOf Me.OnGuardaVehiculo2OperationCompleted
            End If
            Me.InvokeAsync("GuardaVehiculo2", New Object() {id, dallavio, tipo, ecnonomico, descripcion, modelo, marca, placas, activo, noserie, observacion, usuario, km, maquina, capacidad, Pemex, capacidadtransporte, TipoServicio}, Me.GuardaVehiculo2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaVehiculo2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaVehiculo2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaVehiculo2Completed(Me, New GuardaVehiculo2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends GuardaVehiculo2 with IDITLOG, idtanque1 and idtanque2, all String, for
        ''' twenty-one parameters. The first eighteen keep the same names, types and order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaVehiculo3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaVehiculo3(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As Integer, ByVal ecnonomico As String, ByVal descripcion As String, ByVal modelo As String, ByVal marca As String, ByVal placas As String, ByVal activo As Integer, ByVal noserie As String, ByVal observacion As String, ByVal usuario As String, ByVal km As Integer, ByVal maquina As String, ByVal capacidad As Integer, ByVal Pemex As String, ByVal capacidadtransporte As Double, ByVal TipoServicio As String, ByVal IDITLOG As String, ByVal idtanque1 As String, ByVal idtanque2 As String) As Object
            ' Twenty-one values. IDITLOG, idtanque1 and idtanque2 occupy indexes 18 to 20, after
            ' TipoServicio at index 17.
            Dim results() As Object = Me.Invoke("GuardaVehiculo3", New Object() {id, dallavio, tipo, ecnonomico, descripcion, modelo, marca, placas, activo, noserie, observacion, usuario, km, maquina, capacidad, Pemex, capacidadtransporte, TipoServicio, IDITLOG, idtanque1, idtanque2})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Forwards all twenty-one values with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GuardaVehiculo3Async(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As Integer, ByVal ecnonomico As String, ByVal descripcion As String, ByVal modelo As String, ByVal marca As String, ByVal placas As String, ByVal activo As Integer, ByVal noserie As String, ByVal observacion As String, ByVal usuario As String, ByVal km As Integer, ByVal maquina As String, ByVal capacidad As Integer, ByVal Pemex As String, ByVal capacidadtransporte As Double, ByVal TipoServicio As String, ByVal IDITLOG As String, ByVal idtanque1 As String, ByVal idtanque2 As String)
            Me.GuardaVehiculo3Async(id, dallavio, tipo, ecnonomico, descripcion, modelo, marca, placas, activo, noserie, observacion, usuario, km, maquina, capacidad, Pemex, capacidadtransporte, TipoServicio, IDITLOG, idtanque1, idtanque2, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array passed to InvokeAsync below must list the same twenty-one values, in the same
        ''' order, as the synchronous GuardaVehiculo3.
        ''' </summary>
        Public Overloads Sub GuardaVehiculo3Async(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As Integer, ByVal ecnonomico As String, ByVal descripcion As String, ByVal modelo As String, ByVal marca As String, ByVal placas As String, ByVal activo As Integer, ByVal noserie As String, ByVal observacion As String, ByVal usuario As String, ByVal km As Integer, ByVal maquina As String, ByVal capacidad As Integer, ByVal Pemex As String, ByVal capacidadtransporte As Double, ByVal TipoServicio As String, ByVal IDITLOG As String, ByVal idtanque1 As String, ByVal idtanque2 As String, ByVal userState As Object)
            If (Me.GuardaVehiculo3OperationCompleted Is Nothing) Then
                Me.GuardaVehiculo3OperationCompleted = AddressOf Me.OnGuardaVehiculo3OperationCompleted
            End If
            Me.InvokeAsync("GuardaVehiculo3", New Object() {id, dallavio, tipo, ecnonomico, descripcion, modelo, marca, placas, activo, noserie, observacion, usuario, km, maquina, capacidad, Pemex, capacidadtransporte, TipoServicio, IDITLOG, idtanque1, idtanque2}, Me.GuardaVehiculo3OperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaVehiculo3OperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaVehiculo3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaVehiculo3Completed(Me, New GuardaVehiculo3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds rendimiento_vehiculo and litros_autorizados as Decimal, for twenty-three
        ''' parameters. Decimal keeps exact decimal digits, whereas capacidadtransporte, a Double,
        ''' holds the nearest binary value, which can differ from the decimal number that was typed
        ''' in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaVehiculo4", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaVehiculo4(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As Integer, ByVal ecnonomico As String, ByVal descripcion As String, ByVal modelo As String, ByVal marca As String, ByVal placas As String, ByVal activo As Integer, ByVal noserie As String, ByVal observacion As String, ByVal usuario As String, ByVal km As Integer, ByVal maquina As String, ByVal capacidad As Integer, ByVal Pemex As String, ByVal capacidadtransporte As Double, ByVal TipoServicio As String, ByVal IDITLOG As String, ByVal idtanque1 As String, ByVal idtanque2 As String, ByVal rendimiento_vehiculo As Decimal, ByVal litros_autorizados As Decimal) As Object
            ' Twenty-three values. The two Decimal values close the array at indexes 21 and 22.
            Dim results() As Object = Me.Invoke("GuardaVehiculo4", New Object() {id, dallavio, tipo, ecnonomico, descripcion, modelo, marca, placas, activo, noserie, observacion, usuario, km, maquina, capacidad, Pemex, capacidadtransporte, TipoServicio, IDITLOG, idtanque1, idtanque2, rendimiento_vehiculo, litros_autorizados})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Forwards all twenty-three values with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GuardaVehiculo4Async(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As Integer, ByVal ecnonomico As String, ByVal descripcion As String, ByVal modelo As String, ByVal marca As String, ByVal placas As String, ByVal activo As Integer, ByVal noserie As String, ByVal observacion As String, ByVal usuario As String, ByVal km As Integer, ByVal maquina As String, ByVal capacidad As Integer, ByVal Pemex As String, ByVal capacidadtransporte As Double, ByVal TipoServicio As String, ByVal IDITLOG As String, ByVal idtanque1 As String, ByVal idtanque2 As String, ByVal rendimiento_vehiculo As Decimal, ByVal litros_autorizados As Decimal)
            Me.GuardaVehiculo4Async(id, dallavio, tipo, ecnonomico, descripcion, modelo, marca, placas, activo, noserie, observacion, usuario, km, maquina, capacidad, Pemex, capacidadtransporte, TipoServicio, IDITLOG, idtanque1, idtanque2, rendimiento_vehiculo, litros_autorizados, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is specific to GuardaVehiculo4, so results from this call never reach
        ''' the handlers of the earlier GuardaVehiculo variants.
        ''' </summary>
        Public Overloads Sub GuardaVehiculo4Async(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As Integer, ByVal ecnonomico As String, ByVal descripcion As String, ByVal modelo As String, ByVal marca As String, ByVal placas As String, ByVal activo As Integer, ByVal noserie As String, ByVal observacion As String, ByVal usuario As String, ByVal km As Integer, ByVal maquina As String, ByVal capacidad As Integer, ByVal Pemex As String, ByVal capacidadtransporte As Double, ByVal TipoServicio As String, ByVal IDITLOG As String, ByVal idtanque1 As String, ByVal idtanque2 As String, ByVal rendimiento_vehiculo As Decimal, ByVal litros_autorizados As Decimal, ByVal userState As Object)
            If (Me.GuardaVehiculo4OperationCompleted Is Nothing) Then
                Me.GuardaVehiculo4OperationCompleted = AddressOf Me.OnGuardaVehiculo4OperationCompleted
            End If
            Me.InvokeAsync("GuardaVehiculo4", New Object() {id, dallavio, tipo, ecnonomico, descripcion, modelo, marca, placas, activo, noserie, observacion, usuario, km, maquina, capacidad, Pemex, capacidadtransporte, TipoServicio, IDITLOG, idtanque1, idtanque2, rendimiento_vehiculo, litros_autorizados}, Me.GuardaVehiculo4OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GuardaVehiculo4Completed only when a handler is attached; otherwise the reply is
        ''' dropped.
        ''' </summary>
        Private Sub OnGuardaVehiculo4OperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaVehiculo4CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaVehiculo4Completed(Me, New GuardaVehiculo4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of clsAutomatizacion rather than Object, so the serializer builds typed
        ''' objects from the response elements. How each element maps onto clsAutomatizacion members
        ''' is defined by that class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AccesoPlanta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccesoPlanta(ByVal CodigoPlanta As Integer, ByVal NombrePlanta As String, ByVal Identificador As String) As clsAutomatizacion()
            ' Three values are sent, in this order: CodigoPlanta, NombrePlanta, Identificador.
            Dim results() As Object = Me.Invoke("AccesoPlanta", New Object() {CodigoPlanta, NombrePlanta, Identificador})
            ' The cast accepts an array or Nothing, so callers should allow for Nothing as well as
            ' a zero-length array before iterating.
            Return CType(results(0),clsAutomatizacion())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub AccesoPlantaAsync(ByVal CodigoPlanta As Integer, ByVal NombrePlanta As String, ByVal Identificador As String)
            Me.AccesoPlantaAsync(CodigoPlanta, NombrePlanta, Identificador, Nothing)
        End Sub
        
        ''' <summary>
        ''' The typed array reaches handlers through AccesoPlantaCompletedEventArgs, built in the
        ''' handler below from the same result array Invoke would return.
        ''' </summary>
        Public Overloads Sub AccesoPlantaAsync(ByVal CodigoPlanta As Integer, ByVal NombrePlanta As String, ByVal Identificador As String, ByVal userState As Object)
            If (Me.AccesoPlantaOperationCompleted Is Nothing) Then
                Me.AccesoPlantaOperationCompleted = AddressOf Me.OnAccesoPlantaOperationCompleted
            End If
            Me.InvokeAsync("AccesoPlanta", New Object() {CodigoPlanta, NombrePlanta, Identificador}, Me.AccesoPlantaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base result for AccesoPlantaCompleted. Nothing is raised when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OnAccesoPlantaOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccesoPlantaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccesoPlantaCompleted(Me, New AccesoPlantaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same three-parameter shape and the same clsAutomatizacion() return type as
        ''' AccesoPlanta. It differs in its action, its wrapper element and its lower-case
        ''' nombrePlanta parameter, which is the element name that gets sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DepachoCombustible", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DepachoCombustible(ByVal CodigoPlanta As Integer, ByVal nombrePlanta As String, ByVal Identificador As String) As clsAutomatizacion()
            ' nombrePlanta is serialized under its lower-case name, so it is not interchangeable
            ' with the NombrePlanta element of AccesoPlanta.
            Dim results() As Object = Me.Invoke("DepachoCombustible", New Object() {CodigoPlanta, nombrePlanta, Identificador})
            ' Same conversion as in AccesoPlanta: the result may be Nothing or a typed array.
            Return CType(results(0),clsAutomatizacion())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState. The call returns immediately, and this method itself
        ''' returns no result.
        ''' </summary>
        Public Overloads Sub DepachoCombustibleAsync(ByVal CodigoPlanta As Integer, ByVal nombrePlanta As String, ByVal Identificador As String)
            Me.DepachoCombustibleAsync(CodigoPlanta, nombrePlanta, Identificador, Nothing)
        End Sub
        
    End Class
    
End Namespace
