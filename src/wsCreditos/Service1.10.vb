' Client proxy for a SOAP web service, built on SoapHttpClientProtocol, where each remote
' operation is exposed three ways: a blocking function, an async overload without user state, and
' an async overload with user state. The blocking function hands the operation name and a
' positional argument array to Invoke and casts the first result. The async overloads create a
' per-operation completion delegate once, cache it in a field and pass it to InvokeAsync. The base
' class later calls that delegate, which converts the generic completion arguments into an
' operation-specific event. With Option Strict Off, implicit narrowing is allowed, but every
' result here is still converted with an explicit CType.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Document/literal, wrapped: the request body is one element named after the operation,
        ''' with a child element per parameter named after the VB parameter, so renaming a parameter
        ''' changes the XML on the wire. The first attribute argument becomes the SOAPAction header,
        ''' and both namespaces must match the server's declared ones or the server will not
        ''' recognise the elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_PolizasCapturadas_Conciliacion_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_PolizasCapturadas_Conciliacion_V2(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date) As clsPolizasCapturadas()
            ' Invoke finds this method by the name string and uses its signature and attributes to
            ' serialize the array, so the string must stay equal to the method name and the array
            ' order must match the parameter order. For example, swapping Fecha_inicial and
            ' Fecha_final here would send the dates under each other's element names. Network,
            ' HTTP and SOAP faults surface as exceptions from this call.
            Dim results() As Object = Me.Invoke("Consulta_PolizasCapturadas_Conciliacion_V2", New Object() {strEstacion, Poliza, Fecha_inicial, Fecha_final})
            ' Element 0 holds the deserialized return value; ByRef parameters would follow it, and
            ' there are none. An absent or nil result becomes Nothing rather than an empty array,
            ' so callers must check for both.
            Return CType(results(0),clsPolizasCapturadas())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state, so the caller cannot tell overlapping calls of this
        ''' operation apart in the completed event or cancel one of them by key.
        ''' </summary>
        Public Overloads Sub Consulta_PolizasCapturadas_Conciliacion_V2Async(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date)
            Me.Consulta_PolizasCapturadas_Conciliacion_V2Async(strEstacion, Poliza, Fecha_inicial, Fecha_final, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once. The result arrives through the completed event,
        ''' which the base class raises on the synchronization context captured at call time, such
        ''' as the UI thread in a forms application.
        ''' </summary>
        Public Overloads Sub Consulta_PolizasCapturadas_Conciliacion_V2Async(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal userState As Object)
            ' The delegate is created on the first async call and reused afterwards, so repeated
            ' calls allocate no new callback. The Is Nothing check is not locked, but two racing
            ' assignments would store equivalent delegates.
            If (Me.Consulta_PolizasCapturadas_Conciliacion_V2OperationCompleted Is Nothing) Then
                Me.Consulta_PolizasCapturadas_Conciliacion_V2OperationCompleted = AddressOf Me.OnConsulta_PolizasCapturadas_Conciliacion_V2OperationCompleted
            End If
            ' The base class keeps pending calls keyed by userState, and it rejects a non-Nothing
            ' userState that is still pending from an earlier call. Use a distinct object per
            ' concurrent request.
            Me.InvokeAsync("Consulta_PolizasCapturadas_Conciliacion_V2", New Object() {strEstacion, Poliza, Fecha_inicial, Fecha_final}, Me.Consulta_PolizasCapturadas_Conciliacion_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback given to InvokeAsync. The base class passes an InvokeCompletedEventArgs typed
        ''' as Object, which is why the cast below is needed.
        ''' </summary>
        Private Sub OnConsulta_PolizasCapturadas_Conciliacion_V2OperationCompleted(ByVal arg As Object)
            ' Tests the compiler-generated backing field of the event, so with no subscribers the
            ' results, including any error, are dropped without notice.
            If (Not (Me.Consulta_PolizasCapturadas_Conciliacion_V2CompletedEvent) Is Nothing) Then
                ' The argument carries Results, Error, Cancelled and UserState. When Error is set
                ' or Cancelled is True, Results should not be relied on.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are passed to the typed args, so subscribers must check Error
                ' and Cancelled before reading the result.
                RaiseEvent Consulta_PolizasCapturadas_Conciliacion_V2Completed(Me, New Consulta_PolizasCapturadas_Conciliacion_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as the previous query, with the same element type, plus a trailing integer
        ''' intzona that travels as a fifth child element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_PolizaVales_Microsip", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_PolizaVales_Microsip(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal intzona As Integer) As clsPolizasCapturadas()
            ' The array has five entries in signature order. Placing intzona anywhere but last
            ' would make serialization pair values with the wrong parameter types.
            Dim results() As Object = Me.Invoke("Consulta_PolizaVales_Microsip", New Object() {strEstacion, Poliza, Fecha_inicial, Fecha_final, intzona})
            ' The cast to clsPolizasCapturadas() succeeds only if the service's response element
            ' deserializes to that array type, which the method's return type controls.
            Return CType(results(0),clsPolizasCapturadas())
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards Nothing as user state.
        ''' </summary>
        Public Overloads Sub Consulta_PolizaVales_MicrosipAsync(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal intzona As Integer)
            Me.Consulta_PolizaVales_MicrosipAsync(strEstacion, Poliza, Fecha_inicial, Fecha_final, intzona, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the completion delegate and starts the call with intzona included. The
        ''' pattern matches the other operations.
        ''' </summary>
        Public Overloads Sub Consulta_PolizaVales_MicrosipAsync(ByVal strEstacion As String, ByVal Poliza As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal intzona As Integer, ByVal userState As Object)
            ' Each operation owns a separate delegate field, so completions of different
            ' operations never share a callback.
            If (Me.Consulta_PolizaVales_MicrosipOperationCompleted Is Nothing) Then
                Me.Consulta_PolizaVales_MicrosipOperationCompleted = AddressOf Me.OnConsulta_PolizaVales_MicrosipOperationCompleted
            End If
            ' The argument array must match the synchronous call, because the base class resolves
            ' this call by the same method name.
            Me.InvokeAsync("Consulta_PolizaVales_Microsip", New Object() {strEstacion, Poliza, Fecha_inicial, Fecha_final, intzona}, Me.Consulta_PolizaVales_MicrosipOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the base-class completion into the Consulta_PolizaVales_Microsip completed
        ''' event.
        ''' </summary>
        Private Sub OnConsulta_PolizaVales_MicrosipOperationCompleted(ByVal arg As Object)
            ' Without subscribers, nothing is raised and the async result is lost.
            If (Not (Me.Consulta_PolizaVales_MicrosipCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed back unchanged, so the caller can match the event to the
                ' request that started it.
                RaiseEvent Consulta_PolizaVales_MicrosipCompleted(Me, New Consulta_PolizaVales_MicrosipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven parameters of mixed types. transaccion is a Decimal and is written as an xsd
        ''' decimal, so no binary rounding occurs on the wire. Fecha is a Date and is serialized as
        ''' an XML dateTime.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Transaccion_SD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Transaccion_SD(ByVal strEstacion As String, ByVal Fecha As Date, ByVal transaccion As Decimal, ByVal accion As Integer, ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal Tarjeta As Integer) As clsTransacciones()
            ' Order is strEstacion, Fecha, transaccion, accion, NoCliente, Clave, Tarjeta,
            ' matching the signature. The three trailing Integers share a type, so a misordering
            ' would still serialize without error and send wrong values silently.
            Dim results() As Object = Me.Invoke("Consulta_Transaccion_SD", New Object() {strEstacion, Fecha, transaccion, accion, NoCliente, Clave, Tarjeta})
            ' The result is cast to clsTransacciones(), the array type declared as this method's
            ' return type.
            Return CType(results(0),clsTransacciones())
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub Consulta_Transaccion_SDAsync(ByVal strEstacion As String, ByVal Fecha As Date, ByVal transaccion As Decimal, ByVal accion As Integer, ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal Tarjeta As Integer)
            Me.Consulta_Transaccion_SDAsync(strEstacion, Fecha, transaccion, accion, NoCliente, Clave, Tarjeta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the transaction query, taking an extra user state.
        ''' </summary>
        Public Overloads Sub Consulta_Transaccion_SDAsync(ByVal strEstacion As String, ByVal Fecha As Date, ByVal transaccion As Decimal, ByVal accion As Integer, ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal Tarjeta As Integer, ByVal userState As Object)
            ' The delegate field for this operation is filled only on the first use.
            If (Me.Consulta_Transaccion_SDOperationCompleted Is Nothing) Then
                Me.Consulta_Transaccion_SDOperationCompleted = AddressOf Me.OnConsulta_Transaccion_SDOperationCompleted
            End If
            ' Argument order must remain identical to the synchronous Invoke call above.
            Me.InvokeAsync("Consulta_Transaccion_SD", New Object() {strEstacion, Fecha, transaccion, accion, NoCliente, Clave, Tarjeta}, Me.Consulta_Transaccion_SDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback that raises Consulta_Transaccion_SDCompleted.
        ''' </summary>
        Private Sub OnConsulta_Transaccion_SDOperationCompleted(ByVal arg As Object)
            ' Raising is skipped entirely when no handler is attached.
            If (Not (Me.Consulta_Transaccion_SDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw Results array. Any error from the call is carried in
                ' Error, not thrown here.
                RaiseEvent Consulta_Transaccion_SDCompleted(Me, New Consulta_Transaccion_SDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' First of the operations whose first three parameters are Ip, Contraseña and usuario.
        ''' These travel as ordinary body elements of the SOAP request, not as HTTP authentication
        ''' or SOAP headers, so they are visible to anything that can read the request body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketConsumo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketConsumo(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer) As clsTicketDatos()
            ' ticket is the fourth and last positional argument.
            Dim results() As Object = Me.Invoke("TicketConsumo", New Object() {Ip, Contraseña, usuario, ticket})
            ' The response is cast to clsTicketDatos(). A missing result gives Nothing.
            Return CType(results(0),clsTicketDatos())
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub TicketConsumoAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer)
            Me.TicketConsumoAsync(Ip, Contraseña, usuario, ticket, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of TicketConsumo, with the credential values passed in the same
        ''' positions as the blocking call.
        ''' </summary>
        Public Overloads Sub TicketConsumoAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer, ByVal userState As Object)
            ' Caches the TicketConsumo completion delegate on first use.
            If (Me.TicketConsumoOperationCompleted Is Nothing) Then
                Me.TicketConsumoOperationCompleted = AddressOf Me.OnTicketConsumoOperationCompleted
            End If
            ' The base class keys this pending call by userState, so a non-Nothing value may be
            ' reused only after its earlier call has completed.
            Me.InvokeAsync("TicketConsumo", New Object() {Ip, Contraseña, usuario, ticket}, Me.TicketConsumoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base-class completion into TicketConsumoCompleted.
        ''' </summary>
        Private Sub OnTicketConsumoOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.TicketConsumoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive results, error, cancellation flag and user state exactly as
                ' the base class reported them.
                RaiseEvent TicketConsumoCompleted(Me, New TicketConsumoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes fecha as a Date, serialized as XML dateTime, and turno as free text, and returns
        ''' clsDespachadoresFaltantes().
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Despachadores_Colectas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Despachadores_Colectas(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal fecha As Date, ByVal turno As String) As clsDespachadoresFaltantes()
            ' Five positional values, with fecha and turno following the three credential values.
            Dim results() As Object = Me.Invoke("Despachadores_Colectas", New Object() {Ip, Contraseña, usuario, fecha, turno})
            ' The result shares its element type with Folios_Liquidaciones, so both calls return
            ' clsDespachadoresFaltantes arrays.
            Return CType(results(0),clsDespachadoresFaltantes())
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub Despachadores_ColectasAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal fecha As Date, ByVal turno As String)
            Me.Despachadores_ColectasAsync(Ip, Contraseña, usuario, fecha, turno, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of Despachadores_Colectas.
        ''' </summary>
        Public Overloads Sub Despachadores_ColectasAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal fecha As Date, ByVal turno As String, ByVal userState As Object)
            ' Caches the completion delegate so later calls reuse it.
            If (Me.Despachadores_ColectasOperationCompleted Is Nothing) Then
                Me.Despachadores_ColectasOperationCompleted = AddressOf Me.OnDespachadores_ColectasOperationCompleted
            End If
            ' The argument array mirrors the synchronous call.
            Me.InvokeAsync("Despachadores_Colectas", New Object() {Ip, Contraseña, usuario, fecha, turno}, Me.Despachadores_ColectasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Despachadores_ColectasCompleted with the outcome of the call.
        ''' </summary>
        Private Sub OnDespachadores_ColectasOperationCompleted(ByVal arg As Object)
            ' Returns without effect when nothing is subscribed.
            If (Not (Me.Despachadores_ColectasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps all four completion values into the operation's typed args.
                RaiseEvent Despachadores_ColectasCompleted(Me, New Despachadores_ColectasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike Despachadores_Colectas, fecha is a String here and is sent verbatim. Its format
        ''' is therefore up to the caller and is not normalised by the serializer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Folios_Liquidaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Folios_Liquidaciones(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal fecha As String) As clsDespachadoresFaltantes()
            ' Four positional values, with the date text last.
            Dim results() As Object = Me.Invoke("Folios_Liquidaciones", New Object() {Ip, Contraseña, usuario, fecha})
            ' Cast to the same clsDespachadoresFaltantes() type as Despachadores_Colectas.
            Return CType(results(0),clsDespachadoresFaltantes())
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub Folios_LiquidacionesAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal fecha As String)
            Me.Folios_LiquidacionesAsync(Ip, Contraseña, usuario, fecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of Folios_Liquidaciones.
        ''' </summary>
        Public Overloads Sub Folios_LiquidacionesAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal fecha As String, ByVal userState As Object)
            ' Creates the completion delegate only once per proxy instance.
            If (Me.Folios_LiquidacionesOperationCompleted Is Nothing) Then
                Me.Folios_LiquidacionesOperationCompleted = AddressOf Me.OnFolios_LiquidacionesOperationCompleted
            End If
            ' The date is still sent as the caller-supplied string.
            Me.InvokeAsync("Folios_Liquidaciones", New Object() {Ip, Contraseña, usuario, fecha}, Me.Folios_LiquidacionesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Folios_LiquidacionesCompleted with the call outcome.
        ''' </summary>
        Private Sub OnFolios_LiquidacionesOperationCompleted(ByVal arg As Object)
            ' Results are discarded when no handler is attached.
            If (Not (Me.Folios_LiquidacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState on unchanged.
                RaiseEvent Folios_LiquidacionesCompleted(Me, New Folios_LiquidacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the three credential values and returns a String, so any status the service
        ''' reports arrives as text for the caller to interpret.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_InsertaTransaccJob_UGSQL_APP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_InsertaTransaccJob_UGSQL_APP(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String) As String
            ' Invoke resolves this operation by its exact name. The similarly named
            ' sp_InsertaTransaccJob_APP_UGSQL below is a separate operation, so confusing the two
            ' strings would call the other one.
            Dim results() As Object = Me.Invoke("sp_InsertaTransaccJob_UGSQL_APP", New Object() {Ip, Contraseña, usuario})
            ' The String cast yields Nothing if the response carries no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub sp_InsertaTransaccJob_UGSQL_APPAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String)
            Me.sp_InsertaTransaccJob_UGSQL_APPAsync(Ip, Contraseña, usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form, using the same three credential values.
        ''' </summary>
        Public Overloads Sub sp_InsertaTransaccJob_UGSQL_APPAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal userState As Object)
            ' Caches this operation's own completion delegate.
            If (Me.sp_InsertaTransaccJob_UGSQL_APPOperationCompleted Is Nothing) Then
                Me.sp_InsertaTransaccJob_UGSQL_APPOperationCompleted = AddressOf Me.Onsp_InsertaTransaccJob_UGSQL_APPOperationCompleted
            End If
            ' The operation name must match the method name exactly, or Invoke cannot resolve it.
            Me.InvokeAsync("sp_InsertaTransaccJob_UGSQL_APP", New Object() {Ip, Contraseña, usuario}, Me.sp_InsertaTransaccJob_UGSQL_APPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises sp_InsertaTransaccJob_UGSQL_APPCompleted.
        ''' </summary>
        Private Sub Onsp_InsertaTransaccJob_UGSQL_APPOperationCompleted(ByVal arg As Object)
            ' Skipped when there are no subscribers.
            If (Not (Me.sp_InsertaTransaccJob_UGSQL_APPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args expose the string result together with error and cancellation
                ' information.
                RaiseEvent sp_InsertaTransaccJob_UGSQL_APPCompleted(Me, New sp_InsertaTransaccJob_UGSQL_APPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirror of the previous operation with the name segments swapped. It has the same three
        ''' credential parameters and a String result but is a distinct remote operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_InsertaTransaccJob_APP_UGSQL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_InsertaTransaccJob_APP_UGSQL(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String) As String
            ' Three positional credential values, invoked by this method's exact name.
            Dim results() As Object = Me.Invoke("sp_InsertaTransaccJob_APP_UGSQL", New Object() {Ip, Contraseña, usuario})
            ' The service's string reply is returned as is.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub sp_InsertaTransaccJob_APP_UGSQLAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String)
            Me.sp_InsertaTransaccJob_APP_UGSQLAsync(Ip, Contraseña, usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of sp_InsertaTransaccJob_APP_UGSQL.
        ''' </summary>
        Public Overloads Sub sp_InsertaTransaccJob_APP_UGSQLAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal userState As Object)
            ' The delegate is assigned only when the field is still Nothing.
            If (Me.sp_InsertaTransaccJob_APP_UGSQLOperationCompleted Is Nothing) Then
                Me.sp_InsertaTransaccJob_APP_UGSQLOperationCompleted = AddressOf Me.Onsp_InsertaTransaccJob_APP_UGSQLOperationCompleted
            End If
            ' Uses this operation's own delegate field, so its completion never triggers the
            ' UGSQL_APP event.
            Me.InvokeAsync("sp_InsertaTransaccJob_APP_UGSQL", New Object() {Ip, Contraseña, usuario}, Me.sp_InsertaTransaccJob_APP_UGSQLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises sp_InsertaTransaccJob_APP_UGSQLCompleted.
        ''' </summary>
        Private Sub Onsp_InsertaTransaccJob_APP_UGSQLOperationCompleted(ByVal arg As Object)
            ' Has no effect without handlers.
            If (Not (Me.sp_InsertaTransaccJob_APP_UGSQLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values to subscribers.
                RaiseEvent sp_InsertaTransaccJob_APP_UGSQLCompleted(Me, New sp_InsertaTransaccJob_APP_UGSQLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up by ticket number and returns clsTransaccion(), which is a different element
        ''' type from the clsTransacciones() returned by Consulta_Transaccion_SD.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Busca_Transaccion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Busca_Transaccion(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer) As clsTransaccion()
            ' ticket follows the credentials as the fourth value.
            Dim results() As Object = Me.Invoke("Busca_Transaccion", New Object() {Ip, Contraseña, usuario, ticket})
            ' The cast targets clsTransaccion(), matching the declared return type.
            Return CType(results(0),clsTransaccion())
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub Busca_TransaccionAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer)
            Me.Busca_TransaccionAsync(Ip, Contraseña, usuario, ticket, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of Busca_Transaccion.
        ''' </summary>
        Public Overloads Sub Busca_TransaccionAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer, ByVal userState As Object)
            ' The delegate is created on first use.
            If (Me.Busca_TransaccionOperationCompleted Is Nothing) Then
                Me.Busca_TransaccionOperationCompleted = AddressOf Me.OnBusca_TransaccionOperationCompleted
            End If
            ' Argument order matches the blocking call.
            Me.InvokeAsync("Busca_Transaccion", New Object() {Ip, Contraseña, usuario, ticket}, Me.Busca_TransaccionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Busca_TransaccionCompleted.
        ''' </summary>
        Private Sub OnBusca_TransaccionOperationCompleted(ByVal arg As Object)
            ' Returns early if nothing listens.
            If (Not (Me.Busca_TransaccionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers must check Error before using the results.
                RaiseEvent Busca_TransaccionCompleted(Me, New Busca_TransaccionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a foliocorte string and an integer no_folios and returns a String. Any numeric
        ''' total must therefore be parsed by the caller, and a Nothing result must be handled
        ''' before parsing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Obtiene_Total_Foliocorte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Obtiene_Total_Foliocorte(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal foliocorte As String, ByVal no_folios As Integer) As String
            ' Five positional values, with foliocorte before no_folios as in the signature.
            Dim results() As Object = Me.Invoke("Obtiene_Total_Foliocorte", New Object() {Ip, Contraseña, usuario, foliocorte, no_folios})
            ' The reply is returned as text without conversion.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub Obtiene_Total_FoliocorteAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal foliocorte As String, ByVal no_folios As Integer)
            Me.Obtiene_Total_FoliocorteAsync(Ip, Contraseña, usuario, foliocorte, no_folios, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of Obtiene_Total_Foliocorte.
        ''' </summary>
        Public Overloads Sub Obtiene_Total_FoliocorteAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal foliocorte As String, ByVal no_folios As Integer, ByVal userState As Object)
            ' Caches the completion delegate for reuse.
            If (Me.Obtiene_Total_FoliocorteOperationCompleted Is Nothing) Then
                Me.Obtiene_Total_FoliocorteOperationCompleted = AddressOf Me.OnObtiene_Total_FoliocorteOperationCompleted
            End If
            ' The argument array mirrors the synchronous call.
            Me.InvokeAsync("Obtiene_Total_Foliocorte", New Object() {Ip, Contraseña, usuario, foliocorte, no_folios}, Me.Obtiene_Total_FoliocorteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Obtiene_Total_FoliocorteCompleted.
        ''' </summary>
        Private Sub OnObtiene_Total_FoliocorteOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is registered.
            If (Not (Me.Obtiene_Total_FoliocorteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the string result and completion status into the typed args.
                RaiseEvent Obtiene_Total_FoliocorteCompleted(Me, New Obtiene_Total_FoliocorteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the credentials and a Date and returns the service's reply as a String. Fecha is
        ''' serialized as XML dateTime, so the time portion of the Date is sent as well.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_InsertaTransaccionesPerdidas_APP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_InsertaTransaccionesPerdidas_APP(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date) As String
            ' Fecha is the fourth positional value.
            Dim results() As Object = Me.Invoke("sp_InsertaTransaccionesPerdidas_APP", New Object() {Ip, Contraseña, usuario, Fecha})
            ' Returns the reply text, or Nothing when the response carries no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub sp_InsertaTransaccionesPerdidas_APPAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date)
            Me.sp_InsertaTransaccionesPerdidas_APPAsync(Ip, Contraseña, usuario, Fecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of sp_InsertaTransaccionesPerdidas_APP.
        ''' </summary>
        Public Overloads Sub sp_InsertaTransaccionesPerdidas_APPAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date, ByVal userState As Object)
            ' The delegate is assigned once and then reused.
            If (Me.sp_InsertaTransaccionesPerdidas_APPOperationCompleted Is Nothing) Then
                Me.sp_InsertaTransaccionesPerdidas_APPOperationCompleted = AddressOf Me.Onsp_InsertaTransaccionesPerdidas_APPOperationCompleted
            End If
            ' Uses the same name and argument order as the blocking call.
            Me.InvokeAsync("sp_InsertaTransaccionesPerdidas_APP", New Object() {Ip, Contraseña, usuario, Fecha}, Me.sp_InsertaTransaccionesPerdidas_APPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises sp_InsertaTransaccionesPerdidas_APPCompleted.
        ''' </summary>
        Private Sub Onsp_InsertaTransaccionesPerdidas_APPOperationCompleted(ByVal arg As Object)
            ' Does nothing when the event has no subscribers.
            If (Not (Me.sp_InsertaTransaccionesPerdidas_APPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion values through unchanged.
                RaiseEvent sp_InsertaTransaccionesPerdidas_APPCompleted(Me, New sp_InsertaTransaccionesPerdidas_APPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same signature as sp_InsertaTransaccionesPerdidas_APP (credentials plus a Date,
        ''' returning a String) but invokes a different remote operation by name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_TransaccionesPendientes_UPDATE", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_TransaccionesPendientes_UPDATE(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date) As String
            ' The operation name string selects this method's serialization metadata, so it must
            ' match exactly.
            Dim results() As Object = Me.Invoke("sp_TransaccionesPendientes_UPDATE", New Object() {Ip, Contraseña, usuario, Fecha})
            ' The string reply is returned directly.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub sp_TransaccionesPendientes_UPDATEAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date)
            Me.sp_TransaccionesPendientes_UPDATEAsync(Ip, Contraseña, usuario, Fecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of sp_TransaccionesPendientes_UPDATE.
        ''' </summary>
        Public Overloads Sub sp_TransaccionesPendientes_UPDATEAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date, ByVal userState As Object)
            ' The completion delegate field is filled on the first call.
            If (Me.sp_TransaccionesPendientes_UPDATEOperationCompleted Is Nothing) Then
                ' Binds Onsp_TransaccionesPendientes_UPDATEOperationCompleted as this operation's
                ' callback.
                Me.sp_TransaccionesPendientes_UPDATEOperationCompleted = AddressOf Me.Onsp_TransaccionesPendientes_UPDATEOperationCompleted
            End If
            ' Returns immediately, and the reply is delivered later through the delegate bound
            ' above.
            Me.InvokeAsync("sp_TransaccionesPendientes_UPDATE", New Object() {Ip, Contraseña, usuario, Fecha}, Me.sp_TransaccionesPendientes_UPDATEOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
