' Calls the report and lookup operations of a SOAP web service through the SoapHttpClientProtocol
' base class. Each operation has a blocking function that passes its arguments to Invoke and casts
' the first returned element to a typed array. It also has Async overloads that hand the same
' arguments to InvokeAsync together with a cached callback delegate. When the reply arrives, that
' callback wraps the base class's InvokeCompletedEventArgs in an operation-specific args object
' and raises the matching Completed event, so callers must subscribe before starting the call or
' the result is dropped. The name string given to Invoke and InvokeAsync must equal the attributed
' function's name, because the base class finds the SOAP metadata by that name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Salidas_Reporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Salidas_Reporte(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer) As Salidas()
            ' Invoke writes the array in order as child elements of the wrapped request element,
            ' each named after this function's parameter, so renaming a parameter changes what the
            ' service receives. It blocks until the reply is parsed. A SOAP fault surfaces here as
            ' a SoapException, and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("Salidas_Reporte", New Object() {intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision})
            ' results(0) holds the return value, and later slots would hold ByRef parameters, of
            ' which there are none. If the deserialized value is Nothing, CType returns Nothing
            ' rather than an empty array, so callers should check before iterating.
            Return CType(results(0),Salidas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Salidas_ReporteAsync(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer)
            ' Passing Nothing as userState leaves UserState empty in the completion event, so two
            ' outstanding calls started this way cannot be told apart in the handler or cancelled
            ' one by one through CancelAsync.
            Me.Salidas_ReporteAsync(intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Salidas_ReporteAsync(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer, ByVal userState As Object)
            ' The callback delegate is built on first use and then kept in a field shared by every
            ' async call of this operation on this instance, so repeated calls do not allocate new
            ' delegates.
            If (Me.Salidas_ReporteOperationCompleted Is Nothing) Then
                ' The delegate points at the private handler below, which turns the base class's
                ' generic completion into this operation's typed event.
                Me.Salidas_ReporteOperationCompleted = AddressOf Me.OnSalidas_ReporteOperationCompleted
            End If
            ' InvokeAsync returns at once and runs the request in the background. The callback is
            ' posted through the synchronization context captured at this call, so in a UI
            ' application the Completed event runs on the thread that started the call.
            Me.InvokeAsync("Salidas_Reporte", New Object() {intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision}, Me.Salidas_ReporteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the state object the base class posts when the asynchronous request finishes,
        ''' whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnSalidas_ReporteOperationCompleted(ByVal arg As Object)
            ' VB backs the Salidas_ReporteCompleted event with the hidden
            ' Salidas_ReporteCompletedEvent field. Testing it for Nothing skips building the args
            ' object when no handler is attached, since RaiseEvent would do nothing in that case
            ' anyway.
            If (Not (Me.Salidas_ReporteCompletedEvent) Is Nothing) Then
                ' For callbacks registered through InvokeAsync, arg is an
                ' InvokeCompletedEventArgs. Any other object would make this CType throw
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged. When Error is set
                ' or Cancelled is True, the results are not a valid reply, so handlers should
                ' check those two first.
                RaiseEvent Salidas_ReporteCompleted(Me, New Salidas_ReporteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Salidas_consignacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Salidas_consignacion(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer) As Salidas()
            ' This sends the same nine arguments, in the same order, as Salidas_Reporte. Only the
            ' operation name differs, so which records match is decided by the service, not here.
            Dim results() As Object = Me.Invoke("Salidas_consignacion", New Object() {intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision})
            ' The reply shares the Salidas element type with the other three operations that take
            ' these nine filters, so one display routine can handle all four results.
            Return CType(results(0),Salidas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Salidas_consignacionAsync(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer)
            ' This forwards with a Nothing state, so results can only be matched to calls if at
            ' most one is outstanding at a time.
            Me.Salidas_consignacionAsync(intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Salidas_consignacionAsync(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer, ByVal userState As Object)
            ' The check-then-assign is not locked. If two threads make the first call at once,
            ' each may store its own delegate, and both target the same method.
            If (Me.Salidas_consignacionOperationCompleted Is Nothing) Then
                ' The delegate is bound to this instance, so completions are delivered to the
                ' object that started the call.
                Me.Salidas_consignacionOperationCompleted = AddressOf Me.OnSalidas_consignacionOperationCompleted
            End If
            ' The array must follow the function's parameter order, because the base class pairs
            ' values with parameter metadata by position, not by name.
            Me.InvokeAsync("Salidas_consignacion", New Object() {intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision}, Me.Salidas_consignacionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion handler for the consignment operation. It has the same shape as
        ''' the other handlers, differing only in the event and args type it uses.
        ''' </summary>
        Private Sub OnSalidas_consignacionOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the finished reply is discarded without being read.
            If (Not (Me.Salidas_consignacionCompletedEvent) Is Nothing) Then
                ' The cast relies on the callback having been registered only through InvokeAsync
                ' above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object receives the raw results array, so the cast to the Salidas
                ' array happens later in that class, not here.
                RaiseEvent Salidas_consignacionCompleted(Me, New Salidas_consignacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Salidas_Pistoleos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Salidas_Pistoleos(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer) As Salidas()
            ' This also uses the nine-filter signature. Integer filters such as tipocombustible or
            ' intoperador go to the service exactly as given, with no range check on the client
            ' side.
            Dim results() As Object = Me.Invoke("Salidas_Pistoleos", New Object() {intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision})
            ' The cast succeeds only if the service's reply element maps to a Salidas array. Any
            ' change in the reply schema shows up here as an InvalidCastException or as Nothing.
            Return CType(results(0),Salidas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Salidas_PistoleosAsync(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer)
            ' This is a convenience overload. Callers that need CancelAsync or need to match
            ' replies to calls should use the overload that takes userState.
            Me.Salidas_PistoleosAsync(intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Salidas_PistoleosAsync(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer, ByVal userState As Object)
            ' This delegate field is separate from those of the other operations, so registering
            ' one operation's callback never affects another's.
            If (Me.Salidas_PistoleosOperationCompleted Is Nothing) Then
                ' The handler named here must keep its signature of one Object parameter to fit
                ' the SendOrPostCallback delegate type.
                Me.Salidas_PistoleosOperationCompleted = AddressOf Me.OnSalidas_PistoleosOperationCompleted
            End If
            ' Several calls may be outstanding at once. Each completion raises the event
            ' separately, in the order the replies arrive, not the order of the calls.
            Me.InvokeAsync("Salidas_Pistoleos", New Object() {intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision}, Me.Salidas_PistoleosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion handler for the Pistoleos operation. It runs on the captured
        ''' synchronization context when there was one, and otherwise on a worker thread.
        ''' </summary>
        Private Sub OnSalidas_PistoleosOperationCompleted(ByVal arg As Object)
            ' The hidden event field is read once per completion, so a handler attached after the
            ' reply has arrived does not receive it.
            If (Not (Me.Salidas_PistoleosCompletedEvent) Is Nothing) Then
                ' Error, Cancelled and UserState come from this object whether or not the call
                ' succeeded.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler that throws here propagates on the posting context, not back to the
                ' code that started the call.
                RaiseEvent Salidas_PistoleosCompleted(Me, New Salidas_PistoleosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Autoconsumos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Autoconsumos(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer) As Salidas()
            ' Autoconsumos uses the same nine-filter signature and reply type as the Salidas
            ' operations, so the same filter values can be reused across them.
            Dim results() As Object = Me.Invoke("Autoconsumos", New Object() {intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision})
            ' If results(0) is Nothing because the service returned no array, the caller gets
            ' Nothing.
            Return CType(results(0),Salidas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub AutoconsumosAsync(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer)
            ' This passes Nothing as the state object.
            Me.AutoconsumosAsync(intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AutoconsumosAsync(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer, ByVal userState As Object)
            ' The lazy assignment happens on the caller's thread before the request is queued, so
            ' the field is set before the callback can run.
            If (Me.AutoconsumosOperationCompleted Is Nothing) Then
                ' After the first call, this field is only read.
                Me.AutoconsumosOperationCompleted = AddressOf Me.OnAutoconsumosOperationCompleted
            End If
            ' The operation name string must match the function Autoconsumos declared above. A
            ' mismatch makes the base class fail to find the method metadata.
            Me.InvokeAsync("Autoconsumos", New Object() {intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision}, Me.AutoconsumosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler converts the generic completion into AutoconsumosCompleted for subscribers.
        ''' </summary>
        Private Sub OnAutoconsumosOperationCompleted(ByVal arg As Object)
            ' Skipping the work when nobody listens also skips the allocation of the args object.
            If (Not (Me.AutoconsumosCompletedEvent) Is Nothing) Then
                ' CType here only converts the reference. It does not copy the results.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args keep the untouched results array together with any error.
                RaiseEvent AutoconsumosCompleted(Me, New AutoconsumosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ComprasPemex", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ComprasPemex(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal producto As String, ByVal vehiculo As String, ByVal siic As String, ByVal operador As String, ByVal tad As String, ByVal numerofactura As String) As ComprasPemex()
            ' Unlike the Salidas_ family, the filters here are strings and the first parameter is
            ' named dallavio rather than intDallavio. No trimming or empty-to-Nothing mapping
            ' happens here, so the service decides what an empty string matches.
            Dim results() As Object = Me.Invoke("ComprasPemex", New Object() {dallavio, fecha_inicial, fecha_final, producto, vehiculo, siic, operador, tad, numerofactura})
            ' The cast target is the array type that shares its name with this function. It
            ' appears in a type position, so it is read as a type, not a call.
            Return CType(results(0),ComprasPemex())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ComprasPemexAsync(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal producto As String, ByVal vehiculo As String, ByVal siic As String, ByVal operador As String, ByVal tad As String, ByVal numerofactura As String)
            ' This forwards with Nothing as the state. The string filters are sent as given,
            ' including Nothing values.
            Me.ComprasPemexAsync(dallavio, fecha_inicial, fecha_final, producto, vehiculo, siic, operador, tad, numerofactura, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ComprasPemexAsync(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal producto As String, ByVal vehiculo As String, ByVal siic As String, ByVal operador As String, ByVal tad As String, ByVal numerofactura As String, ByVal userState As Object)
            ' This gives the purchases operation its own cached delegate, independent of the
            ' Salidas ones.
            If (Me.ComprasPemexOperationCompleted Is Nothing) Then
                ' The handler is bound on first async use only.
                Me.ComprasPemexOperationCompleted = AddressOf Me.OnComprasPemexOperationCompleted
            End If
            ' The string filters are serialized as they are. A Nothing string and an empty string
            ' are written differently on the wire, so do not treat them as equivalent.
            Me.InvokeAsync("ComprasPemex", New Object() {dallavio, fecha_inicial, fecha_final, producto, vehiculo, siic, operador, tad, numerofactura}, Me.ComprasPemexOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion handler for the string-filtered purchases call.
        ''' </summary>
        Private Sub OnComprasPemexOperationCompleted(ByVal arg As Object)
            ' When no subscriber is present, the reply is dropped.
            If (Not (Me.ComprasPemexCompletedEvent) Is Nothing) Then
                ' arg comes from the base class's completion post.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is handed over for the args class to cast later.
                RaiseEvent ComprasPemexCompleted(Me, New ComprasPemexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VentasXLitro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VentasXLitro(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal producto As Integer, ByVal intCliente As Integer) As ReporteVentasXLitro()
            ' Only five arguments are sent: an identifier, a date range, and integer product and
            ' client filters.
            Dim results() As Object = Me.Invoke("VentasXLitro", New Object() {dallavio, fecha_inicial, fecha_final, producto, intCliente})
            ' The reply is an array of ReporteVentasXLitro. Nothing comes back unchanged if the
            ' service sends no array.
            Return CType(results(0),ReporteVentasXLitro())
        End Function
        
        '''<remarks/>
        Public Overloads Sub VentasXLitroAsync(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal producto As Integer, ByVal intCliente As Integer)
            ' This forwards without a state object.
            Me.VentasXLitroAsync(dallavio, fecha_inicial, fecha_final, producto, intCliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VentasXLitroAsync(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal producto As Integer, ByVal intCliente As Integer, ByVal userState As Object)
            ' This is the cached callback for VentasXLitro, created on the first async call.
            If (Me.VentasXLitroOperationCompleted Is Nothing) Then
                ' It is bound to the private handler that raises VentasXLitroCompleted.
                Me.VentasXLitroOperationCompleted = AddressOf Me.OnVentasXLitroOperationCompleted
            End If
            ' The array order must stay dallavio, dates, producto, intCliente, matching the
            ' parameter list.
            Me.InvokeAsync("VentasXLitro", New Object() {dallavio, fecha_inicial, fecha_final, producto, intCliente}, Me.VentasXLitroOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises the typed event for VentasXLitro results.
        ''' </summary>
        Private Sub OnVentasXLitroOperationCompleted(ByVal arg As Object)
            ' Nothing is built when no one has subscribed.
            If (Not (Me.VentasXLitroCompletedEvent) Is Nothing) Then
                ' The conversion relies on the object posted by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results, error, cancellation flag and state are passed through unchanged.
                RaiseEvent VentasXLitroCompleted(Me, New VentasXLitroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VentasXProducto_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VentasXProducto_V2(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal producto As Integer, ByVal intcliente As Integer) As ReporteVentasXProducto()
            ' This differs from VentasXProducto only by the trailing intcliente argument. Both
            ' return ReporteVentasXProducto arrays, so callers can switch between them without
            ' changing how they read results.
            Dim results() As Object = Me.Invoke("VentasXProducto_V2", New Object() {dallavio, fecha_inicial, fecha_final, producto, intcliente})
            ' This cast uses the same element type as VentasXProducto.
            Return CType(results(0),ReporteVentasXProducto())
        End Function
        
        '''<remarks/>
        Public Overloads Sub VentasXProducto_V2Async(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal producto As Integer, ByVal intcliente As Integer)
            ' This passes Nothing as userState.
            Me.VentasXProducto_V2Async(dallavio, fecha_inicial, fecha_final, producto, intcliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VentasXProducto_V2Async(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal producto As Integer, ByVal intcliente As Integer, ByVal userState As Object)
            ' The V2 operation has its own delegate field, separate from VentasXProducto's.
            If (Me.VentasXProducto_V2OperationCompleted Is Nothing) Then
                ' It binds the V2 completion handler once.
                Me.VentasXProducto_V2OperationCompleted = AddressOf Me.OnVentasXProducto_V2OperationCompleted
            End If
            ' The name string keeps the _V2 suffix so it resolves to this function's metadata and
            ' not to VentasXProducto's.
            Me.InvokeAsync("VentasXProducto_V2", New Object() {dallavio, fecha_inicial, fecha_final, producto, intcliente}, Me.VentasXProducto_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion handler for the V2 product report.
        ''' </summary>
        Private Sub OnVentasXProducto_V2OperationCompleted(ByVal arg As Object)
            ' The handler list is checked before any allocation.
            If (Not (Me.VentasXProducto_V2CompletedEvent) Is Nothing) Then
                ' The object posted by the base class is converted to the standard completion
                ' args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The fields are wrapped in the V2-specific args type.
                RaiseEvent VentasXProducto_V2Completed(Me, New VentasXProducto_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qry_Rpt_Ventas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qry_Rpt_Ventas(ByVal dallavio As Integer, ByVal fecha_inicial As Date) As qry_Rpt_Ventas()
            ' Only an identifier and a single start date are sent. With no end date, any range or
            ' period is chosen by the service.
            Dim results() As Object = Me.Invoke("qry_Rpt_Ventas", New Object() {dallavio, fecha_inicial})
            ' The array type shares its name with this function. In this type position, the name
            ' resolves to the type.
            Return CType(results(0),qry_Rpt_Ventas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qry_Rpt_VentasAsync(ByVal dallavio As Integer, ByVal fecha_inicial As Date)
            ' This forwards with a Nothing state object.
            Me.qry_Rpt_VentasAsync(dallavio, fecha_inicial, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qry_Rpt_VentasAsync(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal userState As Object)
            ' The cached callback for qry_Rpt_Ventas is created on first use.
            If (Me.qry_Rpt_VentasOperationCompleted Is Nothing) Then
                ' The handler name begins with On followed by the operation name.
                Me.qry_Rpt_VentasOperationCompleted = AddressOf Me.Onqry_Rpt_VentasOperationCompleted
            End If
            ' Only two arguments are queued, matching the synchronous function.
            Me.InvokeAsync("qry_Rpt_Ventas", New Object() {dallavio, fecha_inicial}, Me.qry_Rpt_VentasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion handler for qry_Rpt_Ventas.
        ''' </summary>
        Private Sub Onqry_Rpt_VentasOperationCompleted(ByVal arg As Object)
            ' If there are no subscribers, the reply is ignored.
            If (Not (Me.qry_Rpt_VentasCompletedEvent) Is Nothing) Then
                ' The conversion depends on the callback having been started by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw fields are handed to the typed args class.
                RaiseEvent qry_Rpt_VentasCompleted(Me, New qry_Rpt_VentasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VentasXProducto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VentasXProducto(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal producto As Integer) As ReporteVentasXProducto()
            ' This is the older product report, with no client filter. The four arguments must
            ' stay in this order.
            Dim results() As Object = Me.Invoke("VentasXProducto", New Object() {dallavio, fecha_inicial, fecha_final, producto})
            ' This cast uses the same reply type as the V2 variant.
            Return CType(results(0),ReporteVentasXProducto())
        End Function
        
        '''<remarks/>
        Public Overloads Sub VentasXProductoAsync(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal producto As Integer)
            ' This forwards with Nothing as the state.
            Me.VentasXProductoAsync(dallavio, fecha_inicial, fecha_final, producto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VentasXProductoAsync(ByVal dallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal producto As Integer, ByVal userState As Object)
            ' VentasXProducto has its own lazily created callback.
            If (Me.VentasXProductoOperationCompleted Is Nothing) Then
                ' It is bound once and reused for later calls.
                Me.VentasXProductoOperationCompleted = AddressOf Me.OnVentasXProductoOperationCompleted
            End If
            ' This queues four arguments, one fewer than the V2 call.
            Me.InvokeAsync("VentasXProducto", New Object() {dallavio, fecha_inicial, fecha_final, producto}, Me.VentasXProductoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion handler for VentasXProducto.
        ''' </summary>
        Private Sub OnVentasXProductoOperationCompleted(ByVal arg As Object)
            ' The handler checks the backing event field before doing any work.
            If (Not (Me.VentasXProductoCompletedEvent) Is Nothing) Then
                ' It converts the posted object to the base class's completion args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' It raises VentasXProductoCompleted with the unchanged fields.
                RaiseEvent VentasXProductoCompleted(Me, New VentasXProductoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Remision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Remision(ByVal intRemision As Integer) As Remision()
            ' A single integer key is sent, yet the reply is still an array. A lookup may
            ' therefore yield zero, one or several Remision entries, or Nothing.
            Dim results() As Object = Me.Invoke("Consulta_Remision", New Object() {intRemision})
            ' The caller must handle the empty and Nothing cases before reading the first element.
            Return CType(results(0),Remision())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_RemisionAsync(ByVal intRemision As Integer)
            ' This passes no state, so concurrent lookups cannot be told apart in the event.
            Me.Consulta_RemisionAsync(intRemision, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_RemisionAsync(ByVal intRemision As Integer, ByVal userState As Object)
            ' The Consulta_Remision delegate is created on first use.
            If (Me.Consulta_RemisionOperationCompleted Is Nothing) Then
                ' It is bound to this instance's handler.
                Me.Consulta_RemisionOperationCompleted = AddressOf Me.OnConsulta_RemisionOperationCompleted
            End If
            ' Only the integer key goes into the request.
            Me.InvokeAsync("Consulta_Remision", New Object() {intRemision}, Me.Consulta_RemisionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion handler for the single-key lookup.
        ''' </summary>
        Private Sub OnConsulta_RemisionOperationCompleted(ByVal arg As Object)
            ' Nothing happens when no handler is attached.
            If (Not (Me.Consulta_RemisionCompletedEvent) Is Nothing) Then
                ' The posted object is expected to be an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' It raises Consulta_RemisionCompleted with the raw results.
                RaiseEvent Consulta_RemisionCompleted(Me, New Consulta_RemisionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Remision_ITLOG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Remision_ITLOG(ByVal intRemision As Integer, ByVal strITLOG As String) As Remision()
            ' This returns the same Remision array type as Consulta_Remision but adds a string
            ' argument. The string is sent as given, so Nothing and an empty value are not
            ' interchangeable.
            Dim results() As Object = Me.Invoke("Consulta_Remision_ITLOG", New Object() {intRemision, strITLOG})
            ' This cast is identical to the one in the single-key lookup.
            Return CType(results(0),Remision())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_Remision_ITLOGAsync(ByVal intRemision As Integer, ByVal strITLOG As String)
            ' This forwards with a Nothing state.
            Me.Consulta_Remision_ITLOGAsync(intRemision, strITLOG, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_Remision_ITLOGAsync(ByVal intRemision As Integer, ByVal strITLOG As String, ByVal userState As Object)
            ' This operation has its own delegate field, separate from Consulta_Remision's.
            If (Me.Consulta_Remision_ITLOGOperationCompleted Is Nothing) Then
                ' It binds the handler once per instance.
                Me.Consulta_Remision_ITLOGOperationCompleted = AddressOf Me.OnConsulta_Remision_ITLOGOperationCompleted
            End If
            ' The integer comes first and the string second, matching the parameter order.
            Me.InvokeAsync("Consulta_Remision_ITLOG", New Object() {intRemision, strITLOG}, Me.Consulta_Remision_ITLOGOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion handler for the two-argument lookup.
        ''' </summary>
        Private Sub OnConsulta_Remision_ITLOGOperationCompleted(ByVal arg As Object)
            ' It skips the work when the event has no subscribers.
            If (Not (Me.Consulta_Remision_ITLOGCompletedEvent) Is Nothing) Then
                ' It converts the object posted by the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The fields are wrapped in the operation's own args type.
                RaiseEvent Consulta_Remision_ITLOGCompleted(Me, New Consulta_Remision_ITLOGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListadoFacturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListadoFacturas(ByVal dallavio As Integer, ByVal intestacion As Integer, ByVal intcliente As Integer, ByVal folioinicial As Double, ByVal foliofinal As Double, ByVal documento As String, ByVal intestatus As Integer, ByVal orden As Integer, ByVal fechainicial As String, ByVal fechafinal As String) As ListadoFacturas()
            ' Unlike the other reports, the dates here are Strings, not Dates, so their format is
            ' whatever the caller builds. The folio bounds are Double, and ten arguments are sent
            ' in this order.
            Dim results() As Object = Me.Invoke("ListadoFacturas", New Object() {dallavio, intestacion, intcliente, folioinicial, foliofinal, documento, intestatus, orden, fechainicial, fechafinal})
            ' The reply is cast to the ListadoFacturas array type, which shares the function's
            ' name. Nothing passes through unchanged.
            Return CType(results(0),ListadoFacturas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListadoFacturasAsync(ByVal dallavio As Integer, ByVal intestacion As Integer, ByVal intcliente As Integer, ByVal folioinicial As Double, ByVal foliofinal As Double, ByVal documento As String, ByVal intestatus As Integer, ByVal orden As Integer, ByVal fechainicial As String, ByVal fechafinal As String)
            ' This forwards every argument plus a Nothing state to the overload that accepts
            ' userState.
            Me.ListadoFacturasAsync(dallavio, intestacion, intcliente, folioinicial, foliofinal, documento, intestatus, orden, fechainicial, fechafinal, Nothing)
        End Sub
        
    End Class
    
End Namespace
