' Client-side calls to a SOAP web service, offered in a blocking form and a callback form on top
' of SoapHttpClientProtocol. The blocking form puts its arguments into an object array in
' signature order and passes it to Invoke under the operation's name. The base class serialises
' that array as a wrapped document/literal request, using the SoapDocumentMethodAttribute on the
' method of that name, and returns an object array whose first element is cast to the result array
' type. The callback form creates one completion delegate per operation on first use, caches it in
' a field and hands it to InvokeAsync with the caller's userState. When the call ends, the
' matching private handler copies the InvokeCompletedEventArgs into an operation-specific args
' object and raises that operation's Completed event, but only when something is subscribed.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub ClientesAreasV2Async(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal descripcion As String, ByVal userState As Object)
            ' The completion delegate is built on the first async call and cached, so every later
            ' call reuses the same delegate instance instead of allocating a new one.
            If (Me.ClientesAreasV2OperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler to this instance, so completion is reported
                ' to this proxy's own event.
                Me.ClientesAreasV2OperationCompleted = AddressOf Me.OnClientesAreasV2OperationCompleted
            End If
            ' InvokeAsync starts the request and returns at once. The arguments must keep the
            ' order dallavio, intCliente, descripcion, and userState comes back unchanged in the
            ' completed args.
            Me.InvokeAsync("ClientesAreasV2", New Object() {dallavio, intCliente, descripcion}, Me.ClientesAreasV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when a ClientesAreasV2 async call finishes. It receives Object
        ''' because it is used as a SendOrPostCallback.
        ''' </summary>
        Private Sub OnClientesAreasV2OperationCompleted(ByVal arg As Object)
            ' ClientesAreasV2CompletedEvent is the hidden field Visual Basic creates for the
            ' event. It is Nothing while no handler is attached, and then the result is dropped
            ' without building an args object.
            If (Not (Me.ClientesAreasV2CompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs here. An argument of any other
                ' type would make this CType throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as they are. A failed call
                ' therefore reaches the subscriber through Error and is not thrown from this
                ' handler.
                RaiseEvent ClientesAreasV2Completed(Me, New ClientesAreasV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesAreasV3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesAreasV3(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal descripcion As String) As ClientesAreas()
            ' Invoke matches these values to this method's parameters by position. The array order
            ' must therefore follow the signature: dallavio, intCliente, descripcion.
            Dim results() As Object = Me.Invoke("ClientesAreasV3", New Object() {dallavio, intCliente, descripcion})
            ' Invoke puts the return value at index 0 of its result array. CType throws if that
            ' element is another type, and passes Nothing through unchanged, so callers must allow
            ' for a Nothing result as well as an empty array.
            Return CType(results(0),ClientesAreas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ClientesAreasV3Async(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal descripcion As String)
            ' This overload passes Nothing as userState, so the subscriber receives UserState =
            ' Nothing and cannot use it to tell overlapping V3 calls apart.
            Me.ClientesAreasV3Async(dallavio, intCliente, descripcion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ClientesAreasV3Async(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal descripcion As String, ByVal userState As Object)
            ' V3 keeps its own cached delegate, separate from V2's, so V3 completions are routed
            ' only to the V3 handler and event.
            If (Me.ClientesAreasV3OperationCompleted Is Nothing) Then
                Me.ClientesAreasV3OperationCompleted = AddressOf Me.OnClientesAreasV3OperationCompleted
            End If
            ' The string "ClientesAreasV3" selects the metadata of the blocking method of that
            ' name, including its SOAPAction. The string and the method name must therefore match
            ' exactly.
            Me.InvokeAsync("ClientesAreasV3", New Object() {dallavio, intCliente, descripcion}, Me.ClientesAreasV3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same completion path as V2, but it builds ClientesAreasV3CompletedEventArgs and raises
        ''' ClientesAreasV3Completed.
        ''' </summary>
        Private Sub OnClientesAreasV3OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the finished V3 result is discarded here.
            If (Not (Me.ClientesAreasV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are passed in the order the args constructor expects: Results,
                ' Error, Cancelled, UserState.
                RaiseEvent ClientesAreasV3Completed(Me, New ClientesAreasV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesAreasV4", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesAreasV4(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal descripcion As String) As ClientesAreas()
            ' V4 has the same parameters as V3 but is a separate operation. Only this name string
            ' and the method's attribute decide which server action runs.
            Dim results() As Object = Me.Invoke("ClientesAreasV4", New Object() {dallavio, intCliente, descripcion})
            ' The same ClientesAreas() cast as V3, so both versions give callers an array of the
            ' same element type.
            Return CType(results(0),ClientesAreas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ClientesAreasV4Async(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal descripcion As String)
            ' Forwards with userState = Nothing.
            Me.ClientesAreasV4Async(dallavio, intCliente, descripcion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ClientesAreasV4Async(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal descripcion As String, ByVal userState As Object)
            ' V4's delegate is created lazily, just as in the other operations.
            If (Me.ClientesAreasV4OperationCompleted Is Nothing) Then
                Me.ClientesAreasV4OperationCompleted = AddressOf Me.OnClientesAreasV4OperationCompleted
            End If
            ' The argument order is the same as in the blocking V4 call, so the async request
            ' serialises identically.
            Me.InvokeAsync("ClientesAreasV4", New Object() {dallavio, intCliente, descripcion}, Me.ClientesAreasV4OperationCompleted, userState)
        End Sub
        
        Private Sub OnClientesAreasV4OperationCompleted(ByVal arg As Object)
            ' A subscriber added after the call started but before it completes still receives the
            ' result, because this field is read only at completion time.
            If (Not (Me.ClientesAreasV4CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base-class results in ClientesAreasV4CompletedEventArgs before raising
                ' the event.
                RaiseEvent ClientesAreasV4Completed(Me, New ClientesAreasV4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Facturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Facturas(ByVal dallavio As Integer, ByVal intcliente As Integer) As Facturas()
            ' The two values are matched by position to dallavio and intcliente.
            Dim results() As Object = Me.Invoke("Facturas", New Object() {dallavio, intcliente})
            ' The result is cast to an array of Facturas. The element type and the method have the
            ' same name, and the array suffix in the CType distinguishes them.
            Return CType(results(0),Facturas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FacturasAsync(ByVal dallavio As Integer, ByVal intcliente As Integer)
            ' This two-argument overload forwards with a Nothing userState.
            Me.FacturasAsync(dallavio, intcliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FacturasAsync(ByVal dallavio As Integer, ByVal intcliente As Integer, ByVal userState As Object)
            ' Facturas has its own cached completion delegate.
            If (Me.FacturasOperationCompleted Is Nothing) Then
                Me.FacturasOperationCompleted = AddressOf Me.OnFacturasOperationCompleted
            End If
            ' Only dallavio and intcliente are sent, in that order. A third element would not
            ' match the blocking method's two parameters.
            Me.InvokeAsync("Facturas", New Object() {dallavio, intcliente}, Me.FacturasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on completion of a Facturas async call. The base class posts it through the async
        ''' operation created when the call began, so in a UI application it runs on the calling
        ''' thread's context.
        ''' </summary>
        Private Sub OnFacturasOperationCompleted(ByVal arg As Object)
            If (Not (Me.FacturasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises FacturasCompleted with the raw results, the error, the cancelled flag and
                ' the caller's state.
                RaiseEvent FacturasCompleted(Me, New FacturasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Posiciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Posiciones(ByVal dallavio As Integer, ByVal descripcion As String) As Posiciones()
            ' Parameter order is dallavio then descripcion; swapping them changes the serialised
            ' request.
            Dim results() As Object = Me.Invoke("Posiciones", New Object() {dallavio, descripcion})
            ' A returned Nothing passes through this cast unchanged. Any other type in results(0)
            ' fails with InvalidCastException.
            Return CType(results(0),Posiciones())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PosicionesAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            ' Forwards with userState = Nothing.
            Me.PosicionesAsync(dallavio, descripcion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PosicionesAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            ' The delegate is cached after the first PosicionesAsync call.
            If (Me.PosicionesOperationCompleted Is Nothing) Then
                Me.PosicionesOperationCompleted = AddressOf Me.OnPosicionesOperationCompleted
            End If
            ' Arguments are dallavio, descripcion, matching the order used by the blocking call.
            Me.InvokeAsync("Posiciones", New Object() {dallavio, descripcion}, Me.PosicionesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion for Posiciones only. Each operation has its own handler, delegate
        ''' field and event.
        ''' </summary>
        Private Sub OnPosicionesOperationCompleted(ByVal arg As Object)
            ' Skips all work when PosicionesCompleted has no handlers.
            If (Not (Me.PosicionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set here instead of thrown when the Posiciones request fails.
                RaiseEvent PosicionesCompleted(Me, New PosicionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PersonalMantenimtieno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PersonalMantenimtieno(ByVal dallavio As Integer, ByVal descripcion As String) As PersonalMantenimiento()
            ' The operation name is spelled the same way in this string, in the method name and in
            ' the attribute's action. All three must stay identical, or Invoke cannot find the
            ' method metadata or the server action will differ.
            Dim results() As Object = Me.Invoke("PersonalMantenimtieno", New Object() {dallavio, descripcion})
            ' The result type PersonalMantenimiento is spelled differently from the operation
            ' name. The cast follows the type name, not the operation string.
            Return CType(results(0),PersonalMantenimiento())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PersonalMantenimtienoAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            ' Forwards with a Nothing userState.
            Me.PersonalMantenimtienoAsync(dallavio, descripcion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PersonalMantenimtienoAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            ' The cached delegate for PersonalMantenimtieno is created once per proxy instance.
            If (Me.PersonalMantenimtienoOperationCompleted Is Nothing) Then
                Me.PersonalMantenimtienoOperationCompleted = AddressOf Me.OnPersonalMantenimtienoOperationCompleted
            End If
            ' The same misspelt name string is needed here, because InvokeAsync looks up the
            ' blocking method by this name.
            Me.InvokeAsync("PersonalMantenimtieno", New Object() {dallavio, descripcion}, Me.PersonalMantenimtienoOperationCompleted, userState)
        End Sub
        
        Private Sub OnPersonalMantenimtienoOperationCompleted(ByVal arg As Object)
            ' No subscriber means no args object is built and the result is dropped.
            If (Not (Me.PersonalMantenimtienoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds PersonalMantenimtienoCompletedEventArgs from the four base-class values.
                RaiseEvent PersonalMantenimtienoCompleted(Me, New PersonalMantenimtienoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Usuarios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Usuarios(ByVal dallavio As Integer, ByVal descripcion As String) As Usuarios()
            ' Values are bound by position: dallavio, then descripcion.
            Dim results() As Object = Me.Invoke("Usuarios", New Object() {dallavio, descripcion})
            ' Casts the first result element to Usuarios(). Nothing passes through unchanged.
            Return CType(results(0),Usuarios())
        End Function
        
        '''<remarks/>
        Public Overloads Sub UsuariosAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            ' Forwards with userState = Nothing.
            Me.UsuariosAsync(dallavio, descripcion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UsuariosAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            ' Creates the Usuarios completion delegate on first use only.
            If (Me.UsuariosOperationCompleted Is Nothing) Then
                Me.UsuariosOperationCompleted = AddressOf Me.OnUsuariosOperationCompleted
            End If
            ' Async arguments follow the blocking call's order.
            Me.InvokeAsync("Usuarios", New Object() {dallavio, descripcion}, Me.UsuariosOperationCompleted, userState)
        End Sub
        
        Private Sub OnUsuariosOperationCompleted(ByVal arg As Object)
            ' The check reads the event's hidden backing field, so it is true only while at least
            ' one handler is subscribed.
            If (Not (Me.UsuariosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UsuariosCompleted, passing this proxy as sender.
                RaiseEvent UsuariosCompleted(Me, New UsuariosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/validacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function validacion(ByVal usuario As String, ByVal contrasena As String) As Login()
            ' Both values are strings, sent in the order usuario, contrasena. Swapping them
            ' changes which request element each value fills.
            Dim results() As Object = Me.Invoke("validacion", New Object() {usuario, contrasena})
            ' The result is a Login() array, cast from index 0 of the response.
            Return CType(results(0),Login())
        End Function
        
        '''<remarks/>
        Public Overloads Sub validacionAsync(ByVal usuario As String, ByVal contrasena As String)
            ' Forwards with userState = Nothing.
            Me.validacionAsync(usuario, contrasena, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub validacionAsync(ByVal usuario As String, ByVal contrasena As String, ByVal userState As Object)
            ' validacion has its own cached delegate, separate from validacion_sio8's.
            If (Me.validacionOperationCompleted Is Nothing) Then
                Me.validacionOperationCompleted = AddressOf Me.OnvalidacionOperationCompleted
            End If
            ' The credentials array keeps the same order as in the blocking call.
            Me.InvokeAsync("validacion", New Object() {usuario, contrasena}, Me.validacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalidacionOperationCompleted(ByVal arg As Object)
            ' Skips building args when validacionCompleted has no handler.
            If (Not (Me.validacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results and error into validacionCompletedEventArgs.
                RaiseEvent validacionCompleted(Me, New validacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/validacion_sio8", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function validacion_sio8(ByVal usuario As String, ByVal contrasena As String) As Login()
            ' A separate operation with the same parameters and the same Login() result as
            ' validacion. Only this name string and the method's attribute choose which server
            ' action runs.
            Dim results() As Object = Me.Invoke("validacion_sio8", New Object() {usuario, contrasena})
            ' The cast is the same as validacion's, so callers can handle both results with one
            ' code path.
            Return CType(results(0),Login())
        End Function
        
        '''<remarks/>
        Public Overloads Sub validacion_sio8Async(ByVal usuario As String, ByVal contrasena As String)
            ' Forwards with userState = Nothing.
            Me.validacion_sio8Async(usuario, contrasena, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub validacion_sio8Async(ByVal usuario As String, ByVal contrasena As String, ByVal userState As Object)
            ' validacion_sio8's delegate is created lazily and cached.
            If (Me.validacion_sio8OperationCompleted Is Nothing) Then
                Me.validacion_sio8OperationCompleted = AddressOf Me.Onvalidacion_sio8OperationCompleted
            End If
            ' The name string must match the blocking method validacion_sio8 exactly, underscore
            ' included.
            Me.InvokeAsync("validacion_sio8", New Object() {usuario, contrasena}, Me.validacion_sio8OperationCompleted, userState)
        End Sub
        
        Private Sub Onvalidacion_sio8OperationCompleted(ByVal arg As Object)
            ' A missing subscriber means the result is discarded.
            If (Not (Me.validacion_sio8CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises validacion_sio8Completed with the wrapped results.
                RaiseEvent validacion_sio8Completed(Me, New validacion_sio8CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Llantas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Llantas(ByVal dallavio As Integer, ByVal descripcion As String) As Llantas()
            ' Values are bound by position: dallavio, then descripcion.
            Dim results() As Object = Me.Invoke("Llantas", New Object() {dallavio, descripcion})
            ' The Llantas() cast follows the same rule as the other lookups: InvalidCastException
            ' on a type mismatch, and Nothing passes through.
            Return CType(results(0),Llantas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LlantasAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            ' Forwards with userState = Nothing.
            Me.LlantasAsync(dallavio, descripcion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LlantasAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            ' Llantas' delegate is created on first use and reused afterwards.
            If (Me.LlantasOperationCompleted Is Nothing) Then
                Me.LlantasOperationCompleted = AddressOf Me.OnLlantasOperationCompleted
            End If
            ' Arguments are dallavio then descripcion, as in the blocking call.
            Me.InvokeAsync("Llantas", New Object() {dallavio, descripcion}, Me.LlantasOperationCompleted, userState)
        End Sub
        
        Private Sub OnLlantasOperationCompleted(ByVal arg As Object)
            ' Result handling is skipped when LlantasCompleted has no handlers.
            If (Not (Me.LlantasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds LlantasCompletedEventArgs from the base-class completion values.
                RaiseEvent LlantasCompleted(Me, New LlantasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Estructura_Precio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Estructura_Precio(ByVal factura As Integer, ByVal serie As String) As EstructuraPrecio()
            ' Unlike the other lookups, this one takes no dallavio. The request is keyed only by
            ' factura and serie, in that order.
            Dim results() As Object = Me.Invoke("Estructura_Precio", New Object() {factura, serie})
            ' The element type is EstructuraPrecio, while the operation is Estructura_Precio. The
            ' cast uses the type name without the underscore.
            Return CType(results(0),EstructuraPrecio())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Estructura_PrecioAsync(ByVal factura As Integer, ByVal serie As String)
            ' Forwards with userState = Nothing.
            Me.Estructura_PrecioAsync(factura, serie, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Estructura_PrecioAsync(ByVal factura As Integer, ByVal serie As String, ByVal userState As Object)
            ' Estructura_Precio gets its own cached delegate.
            If (Me.Estructura_PrecioOperationCompleted Is Nothing) Then
                Me.Estructura_PrecioOperationCompleted = AddressOf Me.OnEstructura_PrecioOperationCompleted
            End If
            ' Only factura and serie are sent here too, with no dallavio, matching the blocking
            ' call.
            Me.InvokeAsync("Estructura_Precio", New Object() {factura, serie}, Me.Estructura_PrecioOperationCompleted, userState)
        End Sub
        
        Private Sub OnEstructura_PrecioOperationCompleted(ByVal arg As Object)
            ' No subscriber means the finished call is dropped.
            If (Not (Me.Estructura_PrecioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Estructura_PrecioCompleted with results, error, cancelled flag and state.
                RaiseEvent Estructura_PrecioCompleted(Me, New Estructura_PrecioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LlantasAsignadasXUnidad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LlantasAsignadasXUnidad(ByVal dallavio As Integer, ByVal intVehiculo As String, ByVal posicion As Integer) As ConsultaLlantaXUnidad()
            ' intVehiculo is typed String, so it is serialised as text while posicion goes as an
            ' integer. The array order must stay dallavio, intVehiculo, posicion.
            Dim results() As Object = Me.Invoke("LlantasAsignadasXUnidad", New Object() {dallavio, intVehiculo, posicion})
            ' The response element is cast to ConsultaLlantaXUnidad(), a type whose name differs
            ' from the operation name.
            Return CType(results(0),ConsultaLlantaXUnidad())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LlantasAsignadasXUnidadAsync(ByVal dallavio As Integer, ByVal intVehiculo As String, ByVal posicion As Integer)
            ' Forwards all three values plus a Nothing userState.
            Me.LlantasAsignadasXUnidadAsync(dallavio, intVehiculo, posicion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LlantasAsignadasXUnidadAsync(ByVal dallavio As Integer, ByVal intVehiculo As String, ByVal posicion As Integer, ByVal userState As Object)
            ' The LlantasAsignadasXUnidad delegate is cached after its first use.
            If (Me.LlantasAsignadasXUnidadOperationCompleted Is Nothing) Then
                Me.LlantasAsignadasXUnidadOperationCompleted = AddressOf Me.OnLlantasAsignadasXUnidadOperationCompleted
            End If
            ' The async array repeats the blocking call's order and types, so intVehiculo is still
            ' sent as text.
            Me.InvokeAsync("LlantasAsignadasXUnidad", New Object() {dallavio, intVehiculo, posicion}, Me.LlantasAsignadasXUnidadOperationCompleted, userState)
        End Sub
        
        Private Sub OnLlantasAsignadasXUnidadOperationCompleted(ByVal arg As Object)
            ' Result handling is skipped when no handler is attached.
            If (Not (Me.LlantasAsignadasXUnidadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion values in LlantasAsignadasXUnidadCompletedEventArgs.
                RaiseEvent LlantasAsignadasXUnidadCompleted(Me, New LlantasAsignadasXUnidadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstatusLlantas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstatusLlantas(ByVal dallavio As Integer) As EstatusLlantas()
            ' The array holds the single dallavio value.
            Dim results() As Object = Me.Invoke("EstatusLlantas", New Object() {dallavio})
            ' The EstatusLlantas() cast uses the same rules: a mismatched type throws, and Nothing
            ' passes through.
            Return CType(results(0),EstatusLlantas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub EstatusLlantasAsync(ByVal dallavio As Integer)
            ' The only async overload argument besides dallavio is userState, forwarded here as
            ' Nothing.
            Me.EstatusLlantasAsync(dallavio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EstatusLlantasAsync(ByVal dallavio As Integer, ByVal userState As Object)
            ' The EstatusLlantas delegate is created lazily.
            If (Me.EstatusLlantasOperationCompleted Is Nothing) Then
                Me.EstatusLlantasOperationCompleted = AddressOf Me.OnEstatusLlantasOperationCompleted
            End If
            ' The one-element array matches the blocking call's single parameter.
            Me.InvokeAsync("EstatusLlantas", New Object() {dallavio}, Me.EstatusLlantasOperationCompleted, userState)
        End Sub
        
        Private Sub OnEstatusLlantasOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result is ignored.
            If (Not (Me.EstatusLlantasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises EstatusLlantasCompleted.
                RaiseEvent EstatusLlantasCompleted(Me, New EstatusLlantasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstatusRemisiones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstatusRemisiones() As EstatusRemision()
            ' New Object(-1) {} has upper bound -1, so its length is 0. The request carries no
            ' parameters, but Invoke still needs a non-Nothing array.
            Dim results() As Object = Me.Invoke("EstatusRemisiones", New Object(-1) {})
            ' The response array is cast to EstatusRemision(). Its singular type name differs from
            ' the operation EstatusRemisiones.
            Return CType(results(0),EstatusRemision())
        End Function
        
        '''<remarks/>
        Public Overloads Sub EstatusRemisionesAsync()
            ' With no operation arguments, the only value left to forward is a Nothing userState.
            Me.EstatusRemisionesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EstatusRemisionesAsync(ByVal userState As Object)
            ' EstatusRemisiones caches its own delegate.
            If (Me.EstatusRemisionesOperationCompleted Is Nothing) Then
                Me.EstatusRemisionesOperationCompleted = AddressOf Me.OnEstatusRemisionesOperationCompleted
            End If
            ' The async call also sends a zero-length argument array.
            Me.InvokeAsync("EstatusRemisiones", New Object(-1) {}, Me.EstatusRemisionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnEstatusRemisionesOperationCompleted(ByVal arg As Object)
            ' Skips the work when EstatusRemisionesCompleted has no handler.
            If (Not (Me.EstatusRemisionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises EstatusRemisionesCompleted with the wrapped values.
                RaiseEvent EstatusRemisionesCompleted(Me, New EstatusRemisionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiposFacturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiposFacturas() As CatalogoSimple()
            ' Another parameterless call. The zero-length array has upper bound -1.
            Dim results() As Object = Me.Invoke("TiposFacturas", New Object(-1) {})
            ' TiposFacturas and EstatusFacturas both return CatalogoSimple(). Only the operation
            ' name tells the two catalogues apart.
            Return CType(results(0),CatalogoSimple())
        End Function
        
        '''<remarks/>
        Public Overloads Sub TiposFacturasAsync()
            ' Forwards with userState = Nothing.
            Me.TiposFacturasAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TiposFacturasAsync(ByVal userState As Object)
            ' TiposFacturas has its own delegate field, so its completions are never confused with
            ' EstatusFacturas ones.
            If (Me.TiposFacturasOperationCompleted Is Nothing) Then
                Me.TiposFacturasOperationCompleted = AddressOf Me.OnTiposFacturasOperationCompleted
            End If
            ' Sends an empty argument array.
            Me.InvokeAsync("TiposFacturas", New Object(-1) {}, Me.TiposFacturasOperationCompleted, userState)
        End Sub
        
        Private Sub OnTiposFacturasOperationCompleted(ByVal arg As Object)
            ' No handler means nothing is raised.
            If (Not (Me.TiposFacturasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises TiposFacturasCompleted.
                RaiseEvent TiposFacturasCompleted(Me, New TiposFacturasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstatusFacturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstatusFacturas() As CatalogoSimple()
            ' Same shape as TiposFacturas: no parameters and a CatalogoSimple() result, but a
            ' different action name.
            Dim results() As Object = Me.Invoke("EstatusFacturas", New Object(-1) {})
            ' Index 0 holds the catalogue array. A returned Nothing is passed through as Nothing.
            Return CType(results(0),CatalogoSimple())
        End Function
        
        '''<remarks/>
        Public Overloads Sub EstatusFacturasAsync()
            ' Forwards with userState = Nothing.
            Me.EstatusFacturasAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EstatusFacturasAsync(ByVal userState As Object)
            ' EstatusFacturas' delegate is created on first use.
            If (Me.EstatusFacturasOperationCompleted Is Nothing) Then
                Me.EstatusFacturasOperationCompleted = AddressOf Me.OnEstatusFacturasOperationCompleted
            End If
            ' The empty array and the cached delegate start the call, and userState is returned
            ' with the result.
            Me.InvokeAsync("EstatusFacturas", New Object(-1) {}, Me.EstatusFacturasOperationCompleted, userState)
        End Sub
        
        Private Sub OnEstatusFacturasOperationCompleted(ByVal arg As Object)
            ' Skips building args when EstatusFacturasCompleted has no subscribers.
            If (Not (Me.EstatusFacturasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises EstatusFacturasCompleted with results, error, cancelled flag and the
                ' caller's state.
                RaiseEvent EstatusFacturasCompleted(Me, New EstatusFacturasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
