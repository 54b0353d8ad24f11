' Calls remote SOAP operations over HTTP and exposes each one as a blocking function plus an
' event-based asynchronous pair. A blocking call packs its arguments into an array in parameter
' order, hands it to the inherited Invoke under the operation's name, and casts element zero of
' the reply. An asynchronous call first goes through an overload that adds Nothing as user state.
' It then caches a completion delegate in a per-operation field and starts InvokeAsync. When the
' reply arrives, a private callback raises that operation's Completed event. Subscribers must be
' attached before an Async call starts, because the callback raises nothing when no handler is
' present.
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
        ''' The action string in this attribute is sent as the SOAPAction header and must match the
        ''' server's operation. Literal use with Wrapped style sends the arguments as child elements
        ''' of one wrapper element named after the operation, in the request namespace given here.
        ''' The reply is read from the matching response namespace. Every operation below repeats
        ''' these settings with its own action string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_ClienteNotas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_ClienteNotas(ByVal strEstacion As String, ByVal lngCliente As Integer) As clsClientesNotas()
            ' Invoke finds this method by the name given as its first argument, so the string must
            ' equal the function's own name. It serializes the array entries in order, each as an
            ' element named after the matching parameter, so renaming or reordering parameters
            ' changes the message. For example, station "A" and client 12 go out as two elements:
            ' the string first, then the integer. Nothing here catches a SOAP fault or a transport
            ' failure, so either one reaches the caller as an exception.
            Dim results() As Object = Me.Invoke("Consulta_ClienteNotas", New Object() {strEstacion, lngCliente})
            ' Invoke returns the deserialized reply parts in order, and the function's value is
            ' element zero. CType is a runtime cast, so an element of another type throws
            ' InvalidCastException. A Nothing element comes back as Nothing, so callers should
            ' handle both Nothing and an empty array.
            Return CType(results(0),clsClientesNotas())
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with Nothing as user state. The completed event then
        ''' carries Nothing in UserState, so overlapping calls of this operation cannot be told
        ''' apart by state.
        ''' </summary>
        Public Overloads Sub Consulta_ClienteNotasAsync(ByVal strEstacion As String, ByVal lngCliente As Integer)
            Me.Consulta_ClienteNotasAsync(strEstacion, lngCliente, Nothing)
        End Sub
        
        Public Overloads Sub Consulta_ClienteNotasAsync(ByVal strEstacion As String, ByVal lngCliente As Integer, ByVal userState As Object)
            ' The completion delegate is built on first use and then kept in the field, so every
            ' later call of this operation reuses the same callback instance.
            If (Me.Consulta_ClienteNotasOperationCompleted Is Nothing) Then
                Me.Consulta_ClienteNotasOperationCompleted = AddressOf Me.OnConsulta_ClienteNotasOperationCompleted
            End If
            ' InvokeAsync returns at once, and the operation name and argument order follow the
            ' same rules as the blocking call. userState is handed back untouched in the
            ' completion arguments, so the caller can match replies to requests. The completion is
            ' posted through the synchronization context captured when the call starts, so in a UI
            ' application the handler runs on the thread that called this method.
            Me.InvokeAsync("Consulta_ClienteNotas", New Object() {strEstacion, lngCliente}, Me.Consulta_ClienteNotasOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_ClienteNotasOperationCompleted(ByVal arg As Object)
            ' This tests the event's hidden backing delegate. With no subscribers, the reply or
            ' its error is dropped without any signal, which is why handlers must be attached
            ' before the Async call.
            If (Not (Me.Consulta_ClienteNotasCompletedEvent) Is Nothing) Then
                ' The framework passes its completion data as Object. The cast assumes it is an
                ' InvokeCompletedEventArgs and would throw on anything else.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, not element zero. The error, cancellation
                ' flag and user state are also passed as they are, so a failed call still raises
                ' the event with Error set rather than throwing here.
                RaiseEvent Consulta_ClienteNotasCompleted(Me, New Consulta_ClienteNotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This request has the same shape as the previous operation (a string and an integer) and
        ''' the same reply array type. Only the action string and operation name tell the two apart
        ''' on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_ClienteNotas_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_ClienteNotas_V2(ByVal strEstacion As String, ByVal lngCliente As Integer) As clsClientesNotas()
            ' This name differs from the previous operation's only by its suffix. Passing the
            ' other string would make Invoke use the other method's metadata, so the other server
            ' operation would be called with identical arguments.
            Dim results() As Object = Me.Invoke("Consulta_ClienteNotas_V2", New Object() {strEstacion, lngCliente})
            ' Element zero is cast to the same array type as the previous operation, with the same
            ' Nothing and InvalidCastException behaviour.
            Return CType(results(0),clsClientesNotas())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub Consulta_ClienteNotas_V2Async(ByVal strEstacion As String, ByVal lngCliente As Integer)
            Me.Consulta_ClienteNotas_V2Async(strEstacion, lngCliente, Nothing)
        End Sub
        
        Public Overloads Sub Consulta_ClienteNotas_V2Async(ByVal strEstacion As String, ByVal lngCliente As Integer, ByVal userState As Object)
            ' This delegate field is separate from the previous operation's, so each operation's
            ' completions reach only its own event.
            If (Me.Consulta_ClienteNotas_V2OperationCompleted Is Nothing) Then
                Me.Consulta_ClienteNotas_V2OperationCompleted = AddressOf Me.OnConsulta_ClienteNotas_V2OperationCompleted
            End If
            ' Starts the call with the same two-element argument order as the blocking version.
            Me.InvokeAsync("Consulta_ClienteNotas_V2", New Object() {strEstacion, lngCliente}, Me.Consulta_ClienteNotas_V2OperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_ClienteNotas_V2OperationCompleted(ByVal arg As Object)
            ' With no handler attached, this operation's reply is discarded.
            If (Not (Me.Consulta_ClienteNotas_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event-args type is specific to this operation, so handlers of the earlier
                ' event never see these replies.
                RaiseEvent Consulta_ClienteNotas_V2Completed(Me, New Consulta_ClienteNotas_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a string and a Date. The Date is serialized as an XML date-time, so its time of
        ''' day and Kind travel with it, and the server decides how to read them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Poliza_VentaCombustible", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Poliza_VentaCombustible(ByVal strEstacion As String, ByVal fecha As Date) As clsVentaCombustible()
            ' The array order is the station string first, then the date.
            Dim results() As Object = Me.Invoke("Consulta_Poliza_VentaCombustible", New Object() {strEstacion, fecha})
            ' Reply element zero is cast to the sales array type. A mismatched reply throws here
            ' instead of returning partial data.
            Return CType(results(0),clsVentaCombustible())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub Consulta_Poliza_VentaCombustibleAsync(ByVal strEstacion As String, ByVal fecha As Date)
            Me.Consulta_Poliza_VentaCombustibleAsync(strEstacion, fecha, Nothing)
        End Sub
        
        Public Overloads Sub Consulta_Poliza_VentaCombustibleAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal userState As Object)
            ' The completion delegate for this operation is cached on first use.
            If (Me.Consulta_Poliza_VentaCombustibleOperationCompleted Is Nothing) Then
                Me.Consulta_Poliza_VentaCombustibleOperationCompleted = AddressOf Me.OnConsulta_Poliza_VentaCombustibleOperationCompleted
            End If
            ' Same name and argument-order rules as the blocking call. userState returns in the
            ' event.
            Me.InvokeAsync("Consulta_Poliza_VentaCombustible", New Object() {strEstacion, fecha}, Me.Consulta_Poliza_VentaCombustibleOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_Poliza_VentaCombustibleOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without subscribers.
            If (Not (Me.Consulta_Poliza_VentaCombustibleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, cancellation and user state are passed as received.
                RaiseEvent Consulta_Poliza_VentaCombustibleCompleted(Me, New Consulta_Poliza_VentaCombustibleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as the previous operation (a string and a Date) but a different reply
        ''' type. The action string is what selects the server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Depositos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Depositos(ByVal strEstacion As String, ByVal fecha As Date) As clsDepositosCapturados()
            ' Argument order is station, then date, exactly as in the signature.
            Dim results() As Object = Me.Invoke("Consulta_Depositos", New Object() {strEstacion, fecha})
            ' Element zero is cast to the deposits array type.
            Return CType(results(0),clsDepositosCapturados())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub Consulta_DepositosAsync(ByVal strEstacion As String, ByVal fecha As Date)
            Me.Consulta_DepositosAsync(strEstacion, fecha, Nothing)
        End Sub
        
        Public Overloads Sub Consulta_DepositosAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal userState As Object)
            ' The delegate is created once per instance and reused for every call of this
            ' operation.
            If (Me.Consulta_DepositosOperationCompleted Is Nothing) Then
                Me.Consulta_DepositosOperationCompleted = AddressOf Me.OnConsulta_DepositosOperationCompleted
            End If
            ' Starts the call. The reply arrives through the callback below.
            Me.InvokeAsync("Consulta_Depositos", New Object() {strEstacion, fecha}, Me.Consulta_DepositosOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_DepositosOperationCompleted(ByVal arg As Object)
            ' Without a handler, the deposits reply is dropped.
            If (Not (Me.Consulta_DepositosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation-specific event-args object wraps the full Results array.
                RaiseEvent Consulta_DepositosCompleted(Me, New Consulta_DepositosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three arguments: a string, a Date and another string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Poliza_Capturada", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Poliza_Capturada(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String) As clsPoliza()
            ' The two string parameters sit at either end of the array. Swapping strEstacion and
            ' strTipo at a call site compiles and sends each value under the other element name.
            Dim results() As Object = Me.Invoke("Poliza_Capturada", New Object() {strEstacion, fecha, strTipo})
            ' Element zero is cast to the policy array type.
            Return CType(results(0),clsPoliza())
        End Function
        
        Public Overloads Sub Poliza_CapturadaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String)
            ' Forwards with Nothing as user state.
            Me.Poliza_CapturadaAsync(strEstacion, fecha, strTipo, Nothing)
        End Sub
        
        Public Overloads Sub Poliza_CapturadaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String, ByVal userState As Object)
            ' The completion delegate is cached on first use.
            If (Me.Poliza_CapturadaOperationCompleted Is Nothing) Then
                Me.Poliza_CapturadaOperationCompleted = AddressOf Me.OnPoliza_CapturadaOperationCompleted
            End If
            ' The argument order must stay identical to the blocking call's array.
            Me.InvokeAsync("Poliza_Capturada", New Object() {strEstacion, fecha, strTipo}, Me.Poliza_CapturadaOperationCompleted, userState)
        End Sub
        
        Private Sub OnPoliza_CapturadaOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, no event is raised.
            If (Not (Me.Poliza_CapturadaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call arrives here with Error set instead of throwing.
                RaiseEvent Poliza_CapturadaCompleted(Me, New Poliza_CapturadaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four arguments, and two of them are Integers in a row.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Precios_Transmitidos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Precios_Transmitidos(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date) As clsValidaPreciosActualizados()
            ' For station string "N", intEstacion 5 and intempresa 2, the array is {"N", 5, 2,
            ' fecha}. Because both numbers are Integer, swapping them at the call site compiles
            ' and sends 2 as intEstacion.
            Dim results() As Object = Me.Invoke("Precios_Transmitidos", New Object() {strEstacion, intEstacion, intempresa, fecha})
            ' Element zero is cast to the price-validation array type.
            Return CType(results(0),clsValidaPreciosActualizados())
        End Function
        
        Public Overloads Sub Precios_TransmitidosAsync(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date)
            ' Forwards with Nothing as user state.
            Me.Precios_TransmitidosAsync(strEstacion, intEstacion, intempresa, fecha, Nothing)
        End Sub
        
        Public Overloads Sub Precios_TransmitidosAsync(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date, ByVal userState As Object)
            ' The completion delegate is cached on first use.
            If (Me.Precios_TransmitidosOperationCompleted Is Nothing) Then
                Me.Precios_TransmitidosOperationCompleted = AddressOf Me.OnPrecios_TransmitidosOperationCompleted
            End If
            ' The asynchronous call uses the same four-element order as the blocking call.
            Me.InvokeAsync("Precios_Transmitidos", New Object() {strEstacion, intEstacion, intempresa, fecha}, Me.Precios_TransmitidosOperationCompleted, userState)
        End Sub
        
        Private Sub OnPrecios_TransmitidosOperationCompleted(ByVal arg As Object)
            ' The reply is dropped without a handler.
            If (Not (Me.Precios_TransmitidosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the reply array, error, cancellation flag and user state.
                RaiseEvent Precios_TransmitidosCompleted(Me, New Precios_TransmitidosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four arguments: a string, a Date and two more strings. The element names come from the
        ''' parameter names exactly as written, including their casing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_EXVT4130_Sel_Rep_ValesDet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_EXVT4130_Sel_Rep_ValesDet(ByVal Estacion As String, ByVal Fecha As Date, ByVal nombre_estacion As String, ByVal fechas As String) As clsValesDelMes()
            ' The array order follows the signature: Estacion, Fecha, nombre_estacion, fechas.
            Dim results() As Object = Me.Invoke("qrySIO8_EXVT4130_Sel_Rep_ValesDet", New Object() {Estacion, Fecha, nombre_estacion, fechas})
            ' The reply is cast to the same voucher array type that the next operation returns.
            Return CType(results(0),clsValesDelMes())
        End Function
        
        Public Overloads Sub qrySIO8_EXVT4130_Sel_Rep_ValesDetAsync(ByVal Estacion As String, ByVal Fecha As Date, ByVal nombre_estacion As String, ByVal fechas As String)
            ' Forwards with Nothing as user state.
            Me.qrySIO8_EXVT4130_Sel_Rep_ValesDetAsync(Estacion, Fecha, nombre_estacion, fechas, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO8_EXVT4130_Sel_Rep_ValesDetAsync(ByVal Estacion As String, ByVal Fecha As Date, ByVal nombre_estacion As String, ByVal fechas As String, ByVal userState As Object)
            ' The completion delegate is cached on first use.
            If (Me.qrySIO8_EXVT4130_Sel_Rep_ValesDetOperationCompleted Is Nothing) Then
                Me.qrySIO8_EXVT4130_Sel_Rep_ValesDetOperationCompleted = AddressOf Me.OnqrySIO8_EXVT4130_Sel_Rep_ValesDetOperationCompleted
            End If
            ' Same name and order rules as the blocking call.
            Me.InvokeAsync("qrySIO8_EXVT4130_Sel_Rep_ValesDet", New Object() {Estacion, Fecha, nombre_estacion, fechas}, Me.qrySIO8_EXVT4130_Sel_Rep_ValesDetOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO8_EXVT4130_Sel_Rep_ValesDetOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without subscribers.
            If (Not (Me.qrySIO8_EXVT4130_Sel_Rep_ValesDetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The full Results array goes into this operation's own event-args type.
                RaiseEvent qrySIO8_EXVT4130_Sel_Rep_ValesDetCompleted(Me, New qrySIO8_EXVT4130_Sel_Rep_ValesDetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With seven arguments, this is the longest request here. After the Date come five String
        ''' parameters in a row, so the compiler cannot catch a misordered call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2(ByVal Estacion As String, ByVal Fecha As Date, ByVal nombre_estacion As String, ByVal fechas As String, ByVal fechas2 As String, ByVal tipovale As String, ByVal estatus As String) As clsValesDelMes()
            ' The array order is Estacion, Fecha, nombre_estacion, fechas, fechas2, tipovale,
            ' estatus. Each value is sent under the name at its position.
            Dim results() As Object = Me.Invoke("qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2", New Object() {Estacion, Fecha, nombre_estacion, fechas, fechas2, tipovale, estatus})
            ' Element zero is cast to the same array type as the previous operation, so callers
            ' can share handling code between the two.
            Return CType(results(0),clsValesDelMes())
        End Function
        
        Public Overloads Sub qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2Async(ByVal Estacion As String, ByVal Fecha As Date, ByVal nombre_estacion As String, ByVal fechas As String, ByVal fechas2 As String, ByVal tipovale As String, ByVal estatus As String)
            ' Forwards with Nothing as user state.
            Me.qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2Async(Estacion, Fecha, nombre_estacion, fechas, fechas2, tipovale, estatus, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2Async(ByVal Estacion As String, ByVal Fecha As Date, ByVal nombre_estacion As String, ByVal fechas As String, ByVal fechas2 As String, ByVal tipovale As String, ByVal estatus As String, ByVal userState As Object)
            ' This delegate field is distinct from the previous operation's even though the reply
            ' type is shared.
            If (Me.qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2OperationCompleted Is Nothing) Then
                Me.qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2OperationCompleted = AddressOf Me.OnqrySIO8_EXVT4130_Sel_Rep_ValesDet_v2OperationCompleted
            End If
            ' The asynchronous call repeats the seven-element order of the blocking call.
            Me.InvokeAsync("qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2", New Object() {Estacion, Fecha, nombre_estacion, fechas, fechas2, tipovale, estatus}, Me.qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2OperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO8_EXVT4130_Sel_Rep_ValesDet_v2OperationCompleted(ByVal arg As Object)
            ' The reply is dropped without a handler.
            If (Not (Me.qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises this operation's own completed event.
                RaiseEvent qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2Completed(Me, New qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both arguments are Integers here, and Estacion is an Integer rather than the String used
        ''' by the earlier operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryBalanzaValesAnual", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryBalanzaValesAnual(ByVal anio As Integer, ByVal Estacion As Integer) As clsReporteBalanzaDeVales()
            ' The array order is anio, then Estacion.
            Dim results() As Object = Me.Invoke("qryBalanzaValesAnual", New Object() {anio, Estacion})
            ' Element zero is cast to the balance report array type, which the next two operations
            ' also return.
            Return CType(results(0),clsReporteBalanzaDeVales())
        End Function
        
        Public Overloads Sub qryBalanzaValesAnualAsync(ByVal anio As Integer, ByVal Estacion As Integer)
            ' Forwards with Nothing as user state.
            Me.qryBalanzaValesAnualAsync(anio, Estacion, Nothing)
        End Sub
        
        Public Overloads Sub qryBalanzaValesAnualAsync(ByVal anio As Integer, ByVal Estacion As Integer, ByVal userState As Object)
            ' The completion delegate is cached on first use.
            If (Me.qryBalanzaValesAnualOperationCompleted Is Nothing) Then
                Me.qryBalanzaValesAnualOperationCompleted = AddressOf Me.OnqryBalanzaValesAnualOperationCompleted
            End If
            ' Starts the call with the same two-element order.
            Me.InvokeAsync("qryBalanzaValesAnual", New Object() {anio, Estacion}, Me.qryBalanzaValesAnualOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryBalanzaValesAnualOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without subscribers.
            If (Not (Me.qryBalanzaValesAnualCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and cancellation are passed as received.
                RaiseEvent qryBalanzaValesAnualCompleted(Me, New qryBalanzaValesAnualCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three Integer arguments, in the order anio, mes, zona.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryBalanzaValesMensual", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryBalanzaValesMensual(ByVal anio As Integer, ByVal mes As Integer, ByVal zona As Integer) As clsReporteBalanzaDeVales()
            ' With mes 4 and zona 3, the array is {anio, 4, 3}. Swapping mes and zona compiles and
            ' requests month 3 for zone 4.
            Dim results() As Object = Me.Invoke("qryBalanzaValesMensual", New Object() {anio, mes, zona})
            ' Element zero is cast to the shared balance report array type.
            Return CType(results(0),clsReporteBalanzaDeVales())
        End Function
        
        Public Overloads Sub qryBalanzaValesMensualAsync(ByVal anio As Integer, ByVal mes As Integer, ByVal zona As Integer)
            ' Forwards with Nothing as user state.
            Me.qryBalanzaValesMensualAsync(anio, mes, zona, Nothing)
        End Sub
        
        Public Overloads Sub qryBalanzaValesMensualAsync(ByVal anio As Integer, ByVal mes As Integer, ByVal zona As Integer, ByVal userState As Object)
            ' The completion delegate is cached on first use.
            If (Me.qryBalanzaValesMensualOperationCompleted Is Nothing) Then
                Me.qryBalanzaValesMensualOperationCompleted = AddressOf Me.OnqryBalanzaValesMensualOperationCompleted
            End If
            ' The order must match the blocking call's array.
            Me.InvokeAsync("qryBalanzaValesMensual", New Object() {anio, mes, zona}, Me.qryBalanzaValesMensualOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryBalanzaValesMensualOperationCompleted(ByVal arg As Object)
            ' The reply is dropped without a handler.
            If (Not (Me.qryBalanzaValesMensualCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the full reply array.
                RaiseEvent qryBalanzaValesMensualCompleted(Me, New qryBalanzaValesMensualCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The order here is intestacion, mes, anio, which reverses the year position used by the
        ''' previous operation. All three values are Integers, so a call written in the previous
        ''' order compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_BalanzaValesDetalladoMensual", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_BalanzaValesDetalladoMensual(ByVal intestacion As Integer, ByVal mes As Integer, ByVal anio As Integer) As clsReporteBalanzaDeVales()
            ' With intestacion 7 and mes 3, the array is {7, 3, anio}, so the year must be the
            ' last argument.
            Dim results() As Object = Me.Invoke("sp_BalanzaValesDetalladoMensual", New Object() {intestacion, mes, anio})
            ' Element zero is cast to the shared balance report array type.
            Return CType(results(0),clsReporteBalanzaDeVales())
        End Function
        
        Public Overloads Sub sp_BalanzaValesDetalladoMensualAsync(ByVal intestacion As Integer, ByVal mes As Integer, ByVal anio As Integer)
            ' Forwards with Nothing as user state.
            Me.sp_BalanzaValesDetalladoMensualAsync(intestacion, mes, anio, Nothing)
        End Sub
        
        Public Overloads Sub sp_BalanzaValesDetalladoMensualAsync(ByVal intestacion As Integer, ByVal mes As Integer, ByVal anio As Integer, ByVal userState As Object)
            ' The completion delegate is cached on first use.
            If (Me.sp_BalanzaValesDetalladoMensualOperationCompleted Is Nothing) Then
                Me.sp_BalanzaValesDetalladoMensualOperationCompleted = AddressOf Me.Onsp_BalanzaValesDetalladoMensualOperationCompleted
            End If
            ' Uses the same argument order as the blocking call.
            Me.InvokeAsync("sp_BalanzaValesDetalladoMensual", New Object() {intestacion, mes, anio}, Me.sp_BalanzaValesDetalladoMensualOperationCompleted, userState)
        End Sub
        
        Private Sub Onsp_BalanzaValesDetalladoMensualOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without subscribers.
            If (Not (Me.sp_BalanzaValesDetalladoMensualCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the full reply array.
                RaiseEvent sp_BalanzaValesDetalladoMensualCompleted(Me, New sp_BalanzaValesDetalladoMensualCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the earlier operations, this one returns a single String, and it takes a Boolean
        ''' as its last argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Transmitir_Marino", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Transmitir_Marino(ByVal strletrafolio As String, ByVal dbfactura As Integer, ByVal navieros As Boolean) As String
            ' The array order is strletrafolio, dbfactura, navieros. The Boolean is sent as an XML
            ' boolean value.
            Dim results() As Object = Me.Invoke("qrySIO8_Transmitir_Marino", New Object() {strletrafolio, dbfactura, navieros})
            ' Element zero is cast to String. A Nothing reply reaches the caller as Nothing rather
            ' than an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub qrySIO8_Transmitir_MarinoAsync(ByVal strletrafolio As String, ByVal dbfactura As Integer, ByVal navieros As Boolean)
            ' Forwards with Nothing as user state.
            Me.qrySIO8_Transmitir_MarinoAsync(strletrafolio, dbfactura, navieros, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO8_Transmitir_MarinoAsync(ByVal strletrafolio As String, ByVal dbfactura As Integer, ByVal navieros As Boolean, ByVal userState As Object)
            ' The completion delegate is cached on first use.
            If (Me.qrySIO8_Transmitir_MarinoOperationCompleted Is Nothing) Then
                Me.qrySIO8_Transmitir_MarinoOperationCompleted = AddressOf Me.OnqrySIO8_Transmitir_MarinoOperationCompleted
            End If
            ' Starts the call with the same three-element order.
            Me.InvokeAsync("qrySIO8_Transmitir_Marino", New Object() {strletrafolio, dbfactura, navieros}, Me.qrySIO8_Transmitir_MarinoOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO8_Transmitir_MarinoOperationCompleted(ByVal arg As Object)
            ' The reply is dropped without a handler.
            If (Not (Me.qrySIO8_Transmitir_MarinoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the reply array. The String result sits at element zero of
                ' Results.
                RaiseEvent qrySIO8_Transmitir_MarinoCompleted(Me, New qrySIO8_Transmitir_MarinoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one Integer and returns a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Cliente_GuardayManeja", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cliente_GuardayManeja(ByVal intcliente As Integer) As String
            ' A one-element array, so the single argument is sent under the name intcliente.
            Dim results() As Object = Me.Invoke("Cliente_GuardayManeja", New Object() {intcliente})
            ' Element zero is cast to String. Nothing passes through unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub Cliente_GuardayManejaAsync(ByVal intcliente As Integer)
            Me.Cliente_GuardayManejaAsync(intcliente, Nothing)
        End Sub
        
    End Class
    
End Namespace
