' Calls remote SOAP operations over HTTP for reports and catalog lookups, each one offered as a
' blocking function plus two event-based asynchronous overloads. A blocking call packs its
' arguments into an Object array in declaration order, passes it to the inherited Invoke, and
' casts the first reply element to the operation's array type. An asynchronous call stores a
' completion delegate in a per-operation field the first time it is needed, then starts
' InvokeAsync with it. When the call ends, the matching On...OperationCompleted handler wraps the
' InvokeCompletedEventArgs in the operation's own event-args type and raises that operation's
' Completed event. The operation-name string and the order of the Object array must stay in step
' with the attributed method's name and parameter list, because the base class finds the SOAP
' metadata by that name and serializes the array by position.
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
        ''' Completion handler for the Reporte_ListadoCobranza operation. InvokeAsync passes it an
        ''' InvokeCompletedEventArgs typed as Object, so it must keep a single Object parameter to
        ''' fit the SendOrPostCallback delegate.
        ''' </summary>
        Private Sub OnReporte_ListadoCobranzaOperationCompleted(ByVal arg As Object)
            ' Reporte_ListadoCobranzaCompletedEvent is the backing field VB creates for the event.
            ' When no handler is attached, the reply is dropped here without building event args,
            ' so subscribers must attach before the call finishes or the result is lost.
            If (Not (Me.Reporte_ListadoCobranzaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. A failed or
                ' cancelled call still raises the event, and the fault travels in Error instead of
                ' being thrown.
                RaiseEvent Reporte_ListadoCobranzaCompleted(Me, New Reporte_ListadoCobranzaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped: the request body is one element named after the operation, in
        ''' the namespace given here, whose children take the parameter names below. Renaming a
        ''' parameter, even just the casing of datfechafinal, changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reporte_ListadoCobranzaMes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reporte_ListadoCobranzaMes(ByVal dallavio As Integer, ByVal datFechaInicial As Date, ByVal datfechafinal As Date, ByVal intcliente As Integer, ByVal intClientefinal As Integer, ByVal intTipo As Integer) As ReporteListadoCobranza_Mes()
            ' Worked example: a call with (1, start, end, 10, 20, 3) sends six child elements in
            ' this order. The serializer pairs array slots with parameters by position, so
            ' swapping datFechaInicial and datfechafinal here would put the end date under the
            ' start-date element, with no compile or run-time error.
            Dim results() As Object = Me.Invoke("Reporte_ListadoCobranzaMes", New Object() {dallavio, datFechaInicial, datfechafinal, intcliente, intClientefinal, intTipo})
            ' In the wrapped style with no ByRef parameters, the reply carries only the return
            ' value, so results(0) is the whole answer. A missing return element deserializes to
            ' Nothing rather than an empty array.
            Return CType(results(0),ReporteListadoCobranza_Mes())
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state. A call started this way
        ''' cannot be singled out later through CancelAsync, which matches pending calls by their
        ''' state object.
        ''' </summary>
        Public Overloads Sub Reporte_ListadoCobranzaMesAsync(ByVal dallavio As Integer, ByVal datFechaInicial As Date, ByVal datfechafinal As Date, ByVal intcliente As Integer, ByVal intClientefinal As Integer, ByVal intTipo As Integer)
            Me.Reporte_ListadoCobranzaMesAsync(dallavio, datFechaInicial, datfechafinal, intcliente, intClientefinal, intTipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request without blocking. The outcome arrives only through the
        ''' Reporte_ListadoCobranzaMesCompleted event, never as a return value.
        ''' </summary>
        Public Overloads Sub Reporte_ListadoCobranzaMesAsync(ByVal dallavio As Integer, ByVal datFechaInicial As Date, ByVal datfechafinal As Date, ByVal intcliente As Integer, ByVal intClientefinal As Integer, ByVal intTipo As Integer, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and reused for every later
            ' one, so this field is a lazily filled cache shared by all calls on this instance.
            If (Me.Reporte_ListadoCobranzaMesOperationCompleted Is Nothing) Then
                Me.Reporte_ListadoCobranzaMesOperationCompleted = AddressOf Me.OnReporte_ListadoCobranzaMesOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so a call started on a UI
            ' thread gets its completion handler back on that thread. The argument array follows
            ' the same positional rule as the blocking call.
            Me.InvokeAsync("Reporte_ListadoCobranzaMes", New Object() {dallavio, datFechaInicial, datfechafinal, intcliente, intClientefinal, intTipo}, Me.Reporte_ListadoCobranzaMesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a Reporte_ListadoCobranzaMes call finishes, whether it succeeded, faulted or
        ''' was cancelled, and turns the generic completion data into the operation-specific event.
        ''' </summary>
        Private Sub OnReporte_ListadoCobranzaMesOperationCompleted(ByVal arg As Object)
            ' The same guard as the other handlers: with no subscriber, the result is discarded
            ' without the cast or any allocation.
            If (Not (Me.Reporte_ListadoCobranzaMesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Reporte_ListadoCobranzaMesCompleted(Me, New Reporte_ListadoCobranzaMesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the shared leading integer and a description string, and returns an array of
        ''' Combustibles. Under the wrapped literal contract, the names dallavio and strDescripcion
        ''' are part of the wire format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportesCombustibles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportesCombustibles(ByVal dallavio As Integer, ByVal strDescripcion As String) As Combustibles()
            ' Slot 0 carries dallavio and slot 1 carries strDescripcion. A Nothing description
            ' goes to the serializer as is, since nothing here checks it.
            Dim results() As Object = Me.Invoke("ReportesCombustibles", New Object() {dallavio, strDescripcion})
            Return CType(results(0),Combustibles())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, like every other no-state overload in this class.
        ''' </summary>
        Public Overloads Sub ReportesCombustiblesAsync(ByVal dallavio As Integer, ByVal strDescripcion As String)
            Me.ReportesCombustiblesAsync(dallavio, strDescripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches OnReportesCombustiblesOperationCompleted on first use, then starts the call. Each
        ''' operation has its own delegate field, so completions of different operations never reach
        ''' the wrong handler.
        ''' </summary>
        Public Overloads Sub ReportesCombustiblesAsync(ByVal dallavio As Integer, ByVal strDescripcion As String, ByVal userState As Object)
            If (Me.ReportesCombustiblesOperationCompleted Is Nothing) Then
                Me.ReportesCombustiblesOperationCompleted = AddressOf Me.OnReportesCombustiblesOperationCompleted
            End If
            ' Invoke and InvokeAsync share the operation name, so the string here must match the
            ' synchronous method's name for the base class to find its SOAP metadata.
            Me.InvokeAsync("ReportesCombustibles", New Object() {dallavio, strDescripcion}, Me.ReportesCombustiblesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReportesCombustiblesCompleted only when someone has subscribed. Any error or
        ''' cancellation is carried inside the args instead of being thrown.
        ''' </summary>
        Private Sub OnReportesCombustiblesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReportesCombustiblesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReportesCombustiblesCompleted(Me, New ReportesCombustiblesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two integers and returns an array of HistoricoLlanta. The second parameter's name,
        ''' intllanta, is the element name the request carries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaLlantaHistorico", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultaLlantaHistorico(ByVal dallavio As Integer, ByVal intllanta As Integer) As HistoricoLlanta()
            ' Invoke blocks until the HTTP response is read or the inherited Timeout expires. A
            ' SOAP fault surfaces here as an exception rather than as a return value.
            Dim results() As Object = Me.Invoke("ConsultaLlantaHistorico", New Object() {dallavio, intllanta})
            Return CType(results(0),HistoricoLlanta())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ConsultaLlantaHistoricoAsync(ByVal dallavio As Integer, ByVal intllanta As Integer)
            Me.ConsultaLlantaHistoricoAsync(dallavio, intllanta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the ConsultaLlantaHistorico delegate field once, then starts the call. Later calls
        ''' skip the assignment and reuse the same delegate.
        ''' </summary>
        Public Overloads Sub ConsultaLlantaHistoricoAsync(ByVal dallavio As Integer, ByVal intllanta As Integer, ByVal userState As Object)
            If (Me.ConsultaLlantaHistoricoOperationCompleted Is Nothing) Then
                Me.ConsultaLlantaHistoricoOperationCompleted = AddressOf Me.OnConsultaLlantaHistoricoOperationCompleted
            End If
            ' The two-slot array matches the (dallavio, intllanta) parameter order of the blocking
            ' method.
            Me.InvokeAsync("ConsultaLlantaHistorico", New Object() {dallavio, intllanta}, Me.ConsultaLlantaHistoricoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ConsultaLlantaHistoricoCompleted when subscribed, passing error, cancellation and
        ''' user state through unchanged.
        ''' </summary>
        Private Sub OnConsultaLlantaHistoricoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultaLlantaHistoricoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConsultaLlantaHistoricoCompleted(Me, New ConsultaLlantaHistoricoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares its name with the type of the array it returns. The method name also appears in
        ''' the action URI and in the Invoke string, so all three must change together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Operadores", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Operadores(ByVal dallavio As Integer, ByVal descripcion As String) As Operadores()
            ' Sends dallavio and descripcion in that order and waits for the array of operators.
            Dim results() As Object = Me.Invoke("Operadores", New Object() {dallavio, descripcion})
            Return CType(results(0),Operadores())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub OperadoresAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.OperadoresAsync(dallavio, descripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Operadores completion delegate on first use, then starts the call with the
        ''' caller's state object.
        ''' </summary>
        Public Overloads Sub OperadoresAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.OperadoresOperationCompleted Is Nothing) Then
                Me.OperadoresOperationCompleted = AddressOf Me.OnOperadoresOperationCompleted
            End If
            Me.InvokeAsync("Operadores", New Object() {dallavio, descripcion}, Me.OperadoresOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises OperadoresCompleted only if a handler is attached. Otherwise the completed call
        ''' leaves no trace.
        ''' </summary>
        Private Sub OnOperadoresOperationCompleted(ByVal arg As Object)
            If (Not (Me.OperadoresCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OperadoresCompleted(Me, New OperadoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as Operadores: an integer plus a description string, returning an array whose
        ''' type shares the method's name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Mantenimientos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Mantenimientos(ByVal dallavio As Integer, ByVal descripcion As String) As Mantenimientos()
            ' The positional array must keep dallavio before descripcion, as in the parameter
            ' list.
            Dim results() As Object = Me.Invoke("Mantenimientos", New Object() {dallavio, descripcion})
            Return CType(results(0),Mantenimientos())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub MantenimientosAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.MantenimientosAsync(dallavio, descripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Mantenimientos delegate once, then starts the call.
        ''' </summary>
        Public Overloads Sub MantenimientosAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.MantenimientosOperationCompleted Is Nothing) Then
                Me.MantenimientosOperationCompleted = AddressOf Me.OnMantenimientosOperationCompleted
            End If
            Me.InvokeAsync("Mantenimientos", New Object() {dallavio, descripcion}, Me.MantenimientosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards Results, Error, Cancelled and UserState into MantenimientosCompletedEventArgs
        ''' when someone is subscribed.
        ''' </summary>
        Private Sub OnMantenimientosOperationCompleted(ByVal arg As Object)
            If (Not (Me.MantenimientosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MantenimientosCompleted(Me, New MantenimientosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes seven arguments: the shared leading integer, a date range, a client number and
        ''' three strings. Each parameter name becomes a child element of the Notas_x_remision
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Notas_x_remision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Notas_x_remision(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal intcliente As Integer, ByVal estatus As String, ByVal maquina As String, ByVal usuario As String) As ReporteNotas_x_remision()
            ' Worked example: (1, d1, d2, 5, "A", m, u) becomes a seven-slot array in exactly this
            ' order. Dropping or reordering a slot misaligns every element after it.
            Dim results() As Object = Me.Invoke("Notas_x_remision", New Object() {dallavio, fecha_inicial, fecha_final, intcliente, estatus, maquina, usuario})
            Return CType(results(0),ReporteNotas_x_remision())
        End Function
        
        ''' <summary>
        ''' Forwards all seven arguments plus a Nothing user state.
        ''' </summary>
        Public Overloads Sub Notas_x_remisionAsync(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal intcliente As Integer, ByVal estatus As String, ByVal maquina As String, ByVal usuario As String)
            Me.Notas_x_remisionAsync(dallavio, fecha_inicial, fecha_final, intcliente, estatus, maquina, usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Notas_x_remision delegate on first use, then starts the call with the
        ''' caller's state.
        ''' </summary>
        Public Overloads Sub Notas_x_remisionAsync(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal intcliente As Integer, ByVal estatus As String, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            If (Me.Notas_x_remisionOperationCompleted Is Nothing) Then
                Me.Notas_x_remisionOperationCompleted = AddressOf Me.OnNotas_x_remisionOperationCompleted
            End If
            ' Same seven-slot order as the blocking call; the delegate field was filled just above
            ' if it was empty.
            Me.InvokeAsync("Notas_x_remision", New Object() {dallavio, fecha_inicial, fecha_final, intcliente, estatus, maquina, usuario}, Me.Notas_x_remisionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Notas_x_remisionCompleted when subscribed and leaves any fault inside Error.
        ''' </summary>
        Private Sub OnNotas_x_remisionOperationCompleted(ByVal arg As Object)
            If (Not (Me.Notas_x_remisionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Notas_x_remisionCompleted(Me, New Notas_x_remisionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same seven parameters as Notas_x_remision but names a different operation and
        ''' returns Pistoleos_x_Tanque elements. The two calls are told apart only by the operation
        ''' name and action URI.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Notas_x_tanque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Notas_x_tanque(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal intcliente As Integer, ByVal estatus As String, ByVal maquina As String, ByVal usuario As String) As Pistoleos_x_Tanque()
            ' Invoke sends the Notas_x_tanque operation name, which selects this method's metadata
            ' and return type. Copying the array line from Notas_x_remision without changing the
            ' name would deserialize the wrong type.
            Dim results() As Object = Me.Invoke("Notas_x_tanque", New Object() {dallavio, fecha_inicial, fecha_final, intcliente, estatus, maquina, usuario})
            Return CType(results(0),Pistoleos_x_Tanque())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Notas_x_tanqueAsync(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal intcliente As Integer, ByVal estatus As String, ByVal maquina As String, ByVal usuario As String)
            Me.Notas_x_tanqueAsync(dallavio, fecha_inicial, fecha_final, intcliente, estatus, maquina, usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Notas_x_tanque delegate once, then starts the call.
        ''' </summary>
        Public Overloads Sub Notas_x_tanqueAsync(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal intcliente As Integer, ByVal estatus As String, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            If (Me.Notas_x_tanqueOperationCompleted Is Nothing) Then
                Me.Notas_x_tanqueOperationCompleted = AddressOf Me.OnNotas_x_tanqueOperationCompleted
            End If
            ' Uses the same argument order as the blocking Notas_x_tanque.
            Me.InvokeAsync("Notas_x_tanque", New Object() {dallavio, fecha_inicial, fecha_final, intcliente, estatus, maquina, usuario}, Me.Notas_x_tanqueOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Notas_x_tanqueCompleted only when a handler exists.
        ''' </summary>
        Private Sub OnNotas_x_tanqueOperationCompleted(ByVal arg As Object)
            If (Not (Me.Notas_x_tanqueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Notas_x_tanqueCompleted(Me, New Notas_x_tanqueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of Clientes. Clientes_V2, Clientes_V3 and Clientes_WEB return the same
        ''' element type but are separate operations with their own action URIs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes(ByVal dallavio As Integer, ByVal descripcion As String) As Clientes()
            ' Sends dallavio and descripcion positionally, like the other description-filtered
            ' lookups.
            Dim results() As Object = Me.Invoke("Clientes", New Object() {dallavio, descripcion})
            Return CType(results(0),Clientes())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ClientesAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.ClientesAsync(dallavio, descripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Clientes delegate on first use, then starts the call.
        ''' </summary>
        Public Overloads Sub ClientesAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.ClientesOperationCompleted Is Nothing) Then
                Me.ClientesOperationCompleted = AddressOf Me.OnClientesOperationCompleted
            End If
            Me.InvokeAsync("Clientes", New Object() {dallavio, descripcion}, Me.ClientesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ClientesCompleted when subscribed. The Clientes_V2 and Clientes_V3 events have
        ''' their own handlers, so they never fire for this operation.
        ''' </summary>
        Private Sub OnClientesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClientesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ClientesCompleted(Me, New ClientesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same signature and return type as Clientes; only the operation name and action URI
        ''' differ, and they pick which server routine runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes_V2(ByVal dallavio As Integer, ByVal descripcion As String) As Clientes()
            ' The string must read Clientes_V2 to match this method. Sending Clientes here would
            ' silently call the other operation.
            Dim results() As Object = Me.Invoke("Clientes_V2", New Object() {dallavio, descripcion})
            Return CType(results(0),Clientes())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Clientes_V2Async(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.Clientes_V2Async(dallavio, descripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own Clientes_V2 delegate field, kept apart from the Clientes one so completions
        ''' route to the right event.
        ''' </summary>
        Public Overloads Sub Clientes_V2Async(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.Clientes_V2OperationCompleted Is Nothing) Then
                Me.Clientes_V2OperationCompleted = AddressOf Me.OnClientes_V2OperationCompleted
            End If
            Me.InvokeAsync("Clientes_V2", New Object() {dallavio, descripcion}, Me.Clientes_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Clientes_V2Completed when a handler is attached.
        ''' </summary>
        Private Sub OnClientes_V2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Clientes_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Clientes_V2Completed(Me, New Clientes_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A third variant with the same inputs and output as Clientes, sent under the Clientes_V3
        ''' action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes_V3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes_V3(ByVal dallavio As Integer, ByVal descripcion As String) As Clientes()
            ' Sends the two arguments under the Clientes_V3 name and casts the single reply
            ' element to Clientes().
            Dim results() As Object = Me.Invoke("Clientes_V3", New Object() {dallavio, descripcion})
            Return CType(results(0),Clientes())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Clientes_V3Async(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.Clientes_V3Async(dallavio, descripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Clientes_V3 delegate once, then starts the call.
        ''' </summary>
        Public Overloads Sub Clientes_V3Async(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.Clientes_V3OperationCompleted Is Nothing) Then
                Me.Clientes_V3OperationCompleted = AddressOf Me.OnClientes_V3OperationCompleted
            End If
            Me.InvokeAsync("Clientes_V3", New Object() {dallavio, descripcion}, Me.Clientes_V3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Clientes_V3Completed only if someone subscribed.
        ''' </summary>
        Private Sub OnClientes_V3OperationCompleted(ByVal arg As Object)
            If (Not (Me.Clientes_V3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Clientes_V3Completed(Me, New Clientes_V3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other Clientes operations, this one filters by three integers instead of a
        ''' description string. Its first parameter is named intDallavio rather than dallavio in the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes_WEB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes_WEB(ByVal intDallavio As Integer, ByVal Nocliente As Integer, ByVal intArea As Integer) As Clientes()
            ' Three integer slots in declaration order, matched by position to intDallavio,
            ' Nocliente and intArea.
            Dim results() As Object = Me.Invoke("Clientes_WEB", New Object() {intDallavio, Nocliente, intArea})
            Return CType(results(0),Clientes())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Clientes_WEBAsync(ByVal intDallavio As Integer, ByVal Nocliente As Integer, ByVal intArea As Integer)
            Me.Clientes_WEBAsync(intDallavio, Nocliente, intArea, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Clientes_WEB delegate once, then starts the call with the three integers.
        ''' </summary>
        Public Overloads Sub Clientes_WEBAsync(ByVal intDallavio As Integer, ByVal Nocliente As Integer, ByVal intArea As Integer, ByVal userState As Object)
            If (Me.Clientes_WEBOperationCompleted Is Nothing) Then
                Me.Clientes_WEBOperationCompleted = AddressOf Me.OnClientes_WEBOperationCompleted
            End If
            Me.InvokeAsync("Clientes_WEB", New Object() {intDallavio, Nocliente, intArea}, Me.Clientes_WEBOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Clientes_WEBCompleted when subscribed, forwarding error and cancellation
        ''' unchanged.
        ''' </summary>
        Private Sub OnClientes_WEBOperationCompleted(ByVal arg As Object)
            If (Not (Me.Clientes_WEBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Clientes_WEBCompleted(Me, New Clientes_WEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the shared leading integer and returns an array of ClienteEstatus.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesEstatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesEstatus(ByVal dallavio As Integer) As ClienteEstatus()
            ' A one-slot array; the wrapped request still has a single child element named
            ' dallavio.
            Dim results() As Object = Me.Invoke("ClientesEstatus", New Object() {dallavio})
            Return CType(results(0),ClienteEstatus())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ClientesEstatusAsync(ByVal dallavio As Integer)
            Me.ClientesEstatusAsync(dallavio, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the ClientesEstatus delegate on first use, then starts the call.
        ''' </summary>
        Public Overloads Sub ClientesEstatusAsync(ByVal dallavio As Integer, ByVal userState As Object)
            If (Me.ClientesEstatusOperationCompleted Is Nothing) Then
                Me.ClientesEstatusOperationCompleted = AddressOf Me.OnClientesEstatusOperationCompleted
            End If
            Me.InvokeAsync("ClientesEstatus", New Object() {dallavio}, Me.ClientesEstatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ClientesEstatusCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnClientesEstatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClientesEstatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ClientesEstatusCompleted(Me, New ClientesEstatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations here, this one takes no leading integer, only a single
        ''' string sent as strEstacion, and returns an array of Variables_EES.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Variable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Variable(ByVal strEstacion As String) As Variables_EES()
            ' The one-slot array holds the string unchanged; a Nothing value is passed straight to
            ' the serializer.
            Dim results() As Object = Me.Invoke("Consulta_Variable", New Object() {strEstacion})
            Return CType(results(0),Variables_EES())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Consulta_VariableAsync(ByVal strEstacion As String)
            Me.Consulta_VariableAsync(strEstacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Consulta_Variable delegate once, then starts the call.
        ''' </summary>
        Public Overloads Sub Consulta_VariableAsync(ByVal strEstacion As String, ByVal userState As Object)
            If (Me.Consulta_VariableOperationCompleted Is Nothing) Then
                Me.Consulta_VariableOperationCompleted = AddressOf Me.OnConsulta_VariableOperationCompleted
            End If
            Me.InvokeAsync("Consulta_Variable", New Object() {strEstacion}, Me.Consulta_VariableOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Consulta_VariableCompleted only when subscribed.
        ''' </summary>
        Private Sub OnConsulta_VariableOperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_VariableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Consulta_VariableCompleted(Me, New Consulta_VariableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the shared leading integer and returns an array of ClientesCondiciones, a type
        ''' that shares the method's name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesCondiciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesCondiciones(ByVal dallavio As Integer) As ClientesCondiciones()
            ' One-slot array; the single reply element is cast to ClientesCondiciones().
            Dim results() As Object = Me.Invoke("ClientesCondiciones", New Object() {dallavio})
            Return CType(results(0),ClientesCondiciones())
        End Function
        
        ''' <summary>
        ''' Forwards to the two-argument overload with Nothing as the user state, so this call
        ''' cannot be targeted by CancelAsync.
        ''' </summary>
        Public Overloads Sub ClientesCondicionesAsync(ByVal dallavio As Integer)
            Me.ClientesCondicionesAsync(dallavio, Nothing)
        End Sub
        
    End Class
    
End Namespace
