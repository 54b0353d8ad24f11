' Exposes the operations of a remote SOAP service as proxy methods on a class derived from
' SoapHttpClientProtocol, and offers each operation in a blocking form and an event-based
' asynchronous form. The blocking form passes the operation name and an ordered argument array to
' Invoke, then casts the first returned element to the declared result type. The asynchronous form
' creates its completion callback the first time it is needed, keeps it in a per-operation field
' for reuse, and starts the request with InvokeAsync. When the request finishes, the callback
' packs the framework's results, error, cancellation flag and user state into an
' operation-specific event-args object. It raises the matching Completed event only when a handler
' is attached.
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
        ''' Completion callback for the pending-transactions update call. The async machinery
        ''' delivers an InvokeCompletedEventArgs boxed as Object, so the parameter is untyped and
        ''' has to be cast back before use.
        ''' </summary>
        Private Sub Onsp_TransaccionesPendientes_UPDATEOperationCompleted(ByVal arg As Object)
            ' The event's compiler-generated backing field is Nothing while no handler is
            ' subscribed. In that case the outcome of the call, including any error it carries, is
            ' dropped without notice.
            If (Not (Me.sp_TransaccionesPendientes_UPDATECompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is forwarded rather than element 0, so the event-args
                ' type decides how to read the return value. Error, Cancelled and UserState pass
                ' through unchanged.
                RaiseEvent sp_TransaccionesPendientes_UPDATECompleted(Me, New sp_TransaccionesPendientes_UPDATECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_Envio_Pendientes_1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_Envio_Pendientes_1(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date) As String
            ' Invoke looks up the SOAP metadata by this method name on the class, so the string
            ' must stay identical to the function's own name. The array must follow the declared
            ' parameter order, here Ip, Contraseña, usuario, Fecha. A SOAP fault from the server
            ' surfaces as an exception thrown from this call.
            Dim results() As Object = Me.Invoke("sp_Envio_Pendientes_1", New Object() {Ip, Contraseña, usuario, Fecha})
            ' Element 0 holds the operation's return value. More elements would appear only for
            ' ByRef parameters, and this signature has none. Converting a Nothing element to
            ' String gives Nothing, not an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sp_Envio_Pendientes_1Async(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date)
            ' Convenience overload with no caller state, so the completion event will report
            ' UserState as Nothing.
            Me.sp_Envio_Pendientes_1Async(Ip, Contraseña, usuario, Fecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sp_Envio_Pendientes_1Async(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date, ByVal userState As Object)
            ' The delegate is built once per proxy instance and reused, so repeated asynchronous
            ' calls do not create a new callback each time.
            If (Me.sp_Envio_Pendientes_1OperationCompleted Is Nothing) Then
                Me.sp_Envio_Pendientes_1OperationCompleted = AddressOf Me.Onsp_Envio_Pendientes_1OperationCompleted
            End If
            ' Returns at once, and the outcome arrives later through the callback. userState
            ' travels with the request and comes back in the event args, which lets one handler
            ' tell overlapping calls apart.
            Me.InvokeAsync("sp_Envio_Pendientes_1", New Object() {Ip, Contraseña, usuario, Fecha}, Me.sp_Envio_Pendientes_1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework's completion notification into the sp_Envio_Pendientes_1Completed
        ''' event for subscribers.
        ''' </summary>
        Private Sub Onsp_Envio_Pendientes_1OperationCompleted(ByVal arg As Object)
            If (Not (Me.sp_Envio_Pendientes_1CompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised for failed and cancelled calls too, so a handler must check
                ' Error and Cancelled before reading the result.
                RaiseEvent sp_Envio_Pendientes_1Completed(Me, New sp_Envio_Pendientes_1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_Transacciones_que_no_han_viajado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_Transacciones_que_no_han_viajado(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date) As String
            ' Fecha is a Date, and XmlSerializer writes it as an xs:dateTime value, so the time of
            ' day goes to the service together with the date.
            Dim results() As Object = Me.Invoke("sp_Transacciones_que_no_han_viajado", New Object() {Ip, Contraseña, usuario, Fecha})
            ' The server's return value arrives as Object and is converted to String. A missing
            ' value comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sp_Transacciones_que_no_han_viajadoAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date)
            ' Delegates with a Nothing user state, so handlers receive no way to correlate this
            ' call beyond the event itself.
            Me.sp_Transacciones_que_no_han_viajadoAsync(Ip, Contraseña, usuario, Fecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sp_Transacciones_que_no_han_viajadoAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date, ByVal userState As Object)
            ' Only the first asynchronous call on this instance wires the callback. Later calls
            ' find the field already set and skip the assignment.
            If (Me.sp_Transacciones_que_no_han_viajadoOperationCompleted Is Nothing) Then
                Me.sp_Transacciones_que_no_han_viajadoOperationCompleted = AddressOf Me.Onsp_Transacciones_que_no_han_viajadoOperationCompleted
            End If
            ' The operation name here must match the synchronous function's name, because
            ' InvokeAsync resolves the same method metadata that Invoke uses.
            Me.InvokeAsync("sp_Transacciones_que_no_han_viajado", New Object() {Ip, Contraseña, usuario, Fecha}, Me.sp_Transacciones_que_no_han_viajadoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the query of transactions that have not yet been sent. The boxed
        ''' argument is unpacked exactly as in the other callbacks.
        ''' </summary>
        Private Sub Onsp_Transacciones_que_no_han_viajadoOperationCompleted(ByVal arg As Object)
            ' Without subscribers nothing is raised, so a caller that starts the async call before
            ' attaching a handler can miss the result.
            If (Not (Me.sp_Transacciones_que_no_han_viajadoCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw Results array to the typed args object, whose constructor receives
                ' the error and cancellation state along with it.
                RaiseEvent sp_Transacciones_que_no_han_viajadoCompleted(Me, New sp_Transacciones_que_no_han_viajadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sp_Envio_Pendientes_2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sp_Envio_Pendientes_2(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date) As String
            ' Same four-argument shape as sp_Envio_Pendientes_1, but the request is sent to the
            ' sp_Envio_Pendientes_2 operation and its own SOAPAction, so the two are not
            ' interchangeable on the server side.
            Dim results() As Object = Me.Invoke("sp_Envio_Pendientes_2", New Object() {Ip, Contraseña, usuario, Fecha})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sp_Envio_Pendientes_2Async(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date)
            ' Forwards to the stateful overload with userState set to Nothing.
            Me.sp_Envio_Pendientes_2Async(Ip, Contraseña, usuario, Fecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sp_Envio_Pendientes_2Async(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal Fecha As Date, ByVal userState As Object)
            ' The callback field for this operation is separate from the ones for the other
            ' operations, so each one is initialised on its own first use.
            If (Me.sp_Envio_Pendientes_2OperationCompleted Is Nothing) Then
                Me.sp_Envio_Pendientes_2OperationCompleted = AddressOf Me.Onsp_Envio_Pendientes_2OperationCompleted
            End If
            ' The argument array is built fresh for each call, so later changes to the caller's
            ' variables do not affect a request that is already queued.
            Me.InvokeAsync("sp_Envio_Pendientes_2", New Object() {Ip, Contraseña, usuario, Fecha}, Me.sp_Envio_Pendientes_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises sp_Envio_Pendientes_2Completed once the asynchronous request ends.
        ''' </summary>
        Private Sub Onsp_Envio_Pendientes_2OperationCompleted(ByVal arg As Object)
            If (Not (Me.sp_Envio_Pendientes_2CompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is created per completion, so handlers never share state
                ' between calls.
                RaiseEvent sp_Envio_Pendientes_2Completed(Me, New sp_Envio_Pendientes_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Transaccion_bitTransmitido_a_cero", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Transaccion_bitTransmitido_a_cero(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer) As String
            ' ticket is an Integer and is sent as xs:int, so identifiers outside the Int32 range
            ' cannot be passed through this method.
            Dim results() As Object = Me.Invoke("Transaccion_bitTransmitido_a_cero", New Object() {Ip, Contraseña, usuario, ticket})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Transaccion_bitTransmitido_a_ceroAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer)
            ' Parameterless-state overload; it adds nothing beyond supplying Nothing for
            ' userState.
            Me.Transaccion_bitTransmitido_a_ceroAsync(Ip, Contraseña, usuario, ticket, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Transaccion_bitTransmitido_a_ceroAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer, ByVal userState As Object)
            ' Lazy wiring of the completion delegate for the Transaccion_bitTransmitido_a_cero
            ' operation.
            If (Me.Transaccion_bitTransmitido_a_ceroOperationCompleted Is Nothing) Then
                Me.Transaccion_bitTransmitido_a_ceroOperationCompleted = AddressOf Me.OnTransaccion_bitTransmitido_a_ceroOperationCompleted
            End If
            ' Starts the request without waiting. Exceptions from the exchange are not thrown here
            ' but reported later through the args' Error property.
            Me.InvokeAsync("Transaccion_bitTransmitido_a_cero", New Object() {Ip, Contraseña, usuario, ticket}, Me.Transaccion_bitTransmitido_a_ceroOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback that raises Transaccion_bitTransmitido_a_ceroCompleted.
        ''' </summary>
        Private Sub OnTransaccion_bitTransmitido_a_ceroOperationCompleted(ByVal arg As Object)
            If (Not (Me.Transaccion_bitTransmitido_a_ceroCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result string stays inside Results until a handler reads it through the
                ' typed args.
                RaiseEvent Transaccion_bitTransmitido_a_ceroCompleted(Me, New Transaccion_bitTransmitido_a_ceroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Transaccion_Acualiza_Datos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Transaccion_Acualiza_Datos(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer, ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal NoTarjeta As Integer) As String
            ' The seven values are matched to request elements by position. If NoCliente and Clave
            ' were swapped in this array, each value would be sent under the other's element name
            ' with no error, because both are Integers.
            Dim results() As Object = Me.Invoke("Transaccion_Acualiza_Datos", New Object() {Ip, Contraseña, usuario, ticket, NoCliente, Clave, NoTarjeta})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Transaccion_Acualiza_DatosAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer, ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal NoTarjeta As Integer)
            ' Passes all seven values straight through and adds Nothing as the user state.
            Me.Transaccion_Acualiza_DatosAsync(Ip, Contraseña, usuario, ticket, NoCliente, Clave, NoTarjeta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Transaccion_Acualiza_DatosAsync(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal ticket As Integer, ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal NoTarjeta As Integer, ByVal userState As Object)
            ' Initialises the completion delegate on the first asynchronous update for this
            ' instance.
            If (Me.Transaccion_Acualiza_DatosOperationCompleted Is Nothing) Then
                Me.Transaccion_Acualiza_DatosOperationCompleted = AddressOf Me.OnTransaccion_Acualiza_DatosOperationCompleted
            End If
            ' The argument order must mirror the synchronous method exactly, because both calls
            ' share the same method metadata.
            Me.InvokeAsync("Transaccion_Acualiza_Datos", New Object() {Ip, Contraseña, usuario, ticket, NoCliente, Clave, NoTarjeta}, Me.Transaccion_Acualiza_DatosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Transaccion_Acualiza_DatosCompleted, but only when a handler is attached.
        ''' </summary>
        Private Sub OnTransaccion_Acualiza_DatosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Transaccion_Acualiza_DatosCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled reflects cancellation done through the base class's async cancellation
                ' support, and UserState is the value given to the eight-argument overload.
                RaiseEvent Transaccion_Acualiza_DatosCompleted(Me, New Transaccion_Acualiza_DatosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_SucursalesClientes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_SucursalesClientes(ByVal strEstacion As String, ByVal lngCliente As Integer) As clsSucursalesClientes()
            ' The response is deserialized by XmlSerializer into a clsSucursalesClientes array, so
            ' the result type must keep matching the service's response schema.
            Dim results() As Object = Me.Invoke("Consulta_SucursalesClientes", New Object() {strEstacion, lngCliente})
            ' The cast needs the deserialized element to already be a clsSucursalesClientes array.
            ' Nothing passes through the cast unchanged.
            Return CType(results(0),clsSucursalesClientes())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_SucursalesClientesAsync(ByVal strEstacion As String, ByVal lngCliente As Integer)
            ' Short form of the asynchronous branch query, with no caller state.
            Me.Consulta_SucursalesClientesAsync(strEstacion, lngCliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_SucursalesClientesAsync(ByVal strEstacion As String, ByVal lngCliente As Integer, ByVal userState As Object)
            ' Lazily binds the callback that will raise Consulta_SucursalesClientesCompleted.
            If (Me.Consulta_SucursalesClientesOperationCompleted Is Nothing) Then
                Me.Consulta_SucursalesClientesOperationCompleted = AddressOf Me.OnConsulta_SucursalesClientesOperationCompleted
            End If
            ' strEstacion and lngCliente go out in that order, just as in the blocking call.
            Me.InvokeAsync("Consulta_SucursalesClientes", New Object() {strEstacion, lngCliente}, Me.Consulta_SucursalesClientesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The only place where Consulta_SucursalesClientesCompleted is raised.
        ''' </summary>
        Private Sub OnConsulta_SucursalesClientesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_SucursalesClientesCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The array result stays undecoded inside Results until the handler asks for it.
                RaiseEvent Consulta_SucursalesClientesCompleted(Me, New Consulta_SucursalesClientesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_SucursalesClientes_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_SucursalesClientes_V2(ByVal strEstacion As String, ByVal lngCliente As Integer) As clsSucursalesClientes()
            ' _V2 is a separate server operation with its own SOAPAction. It has the same argument
            ' list and result type as Consulta_SucursalesClientes, so a caller can switch between
            ' them without any other code change.
            Dim results() As Object = Me.Invoke("Consulta_SucursalesClientes_V2", New Object() {strEstacion, lngCliente})
            Return CType(results(0),clsSucursalesClientes())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_SucursalesClientes_V2Async(ByVal strEstacion As String, ByVal lngCliente As Integer)
            ' Forwards to the stateful overload with a Nothing state.
            Me.Consulta_SucursalesClientes_V2Async(strEstacion, lngCliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_SucursalesClientes_V2Async(ByVal strEstacion As String, ByVal lngCliente As Integer, ByVal userState As Object)
            ' Separate callback field, so _V2 completions never reach the handler for the non-V2
            ' operation.
            If (Me.Consulta_SucursalesClientes_V2OperationCompleted Is Nothing) Then
                Me.Consulta_SucursalesClientes_V2OperationCompleted = AddressOf Me.OnConsulta_SucursalesClientes_V2OperationCompleted
            End If
            ' The name passed to InvokeAsync selects the _V2 metadata, and with it the _V2
            ' SOAPAction, for the request.
            Me.InvokeAsync("Consulta_SucursalesClientes_V2", New Object() {strEstacion, lngCliente}, Me.Consulta_SucursalesClientes_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Consulta_SucursalesClientes_V2Completed when the request ends.
        ''' </summary>
        Private Sub OnConsulta_SucursalesClientes_V2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_SucursalesClientes_V2CompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object carries the results of a _V2 request, even though its element
                ' type is shared with the non-V2 query.
                RaiseEvent Consulta_SucursalesClientes_V2Completed(Me, New Consulta_SucursalesClientes_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Clientes_Nombre", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Clientes_Nombre(ByVal strEstacion As String, ByVal Nombre As String) As clsClientesNotas()
            ' Searches with a string argument and returns a clsClientesNotas array. The server
            ' decides how Nombre is matched, since this method passes it through as given.
            Dim results() As Object = Me.Invoke("Consulta_Clientes_Nombre", New Object() {strEstacion, Nombre})
            Return CType(results(0),clsClientesNotas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_Clientes_NombreAsync(ByVal strEstacion As String, ByVal Nombre As String)
            ' Stateless convenience overload for the search by Nombre.
            Me.Consulta_Clientes_NombreAsync(strEstacion, Nombre, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_Clientes_NombreAsync(ByVal strEstacion As String, ByVal Nombre As String, ByVal userState As Object)
            ' Creates the completion delegate the first time this search runs asynchronously on
            ' the instance.
            If (Me.Consulta_Clientes_NombreOperationCompleted Is Nothing) Then
                Me.Consulta_Clientes_NombreOperationCompleted = AddressOf Me.OnConsulta_Clientes_NombreOperationCompleted
            End If
            ' The request is queued on the base class's async mechanism, and the method returns
            ' before any response exists.
            Me.InvokeAsync("Consulta_Clientes_Nombre", New Object() {strEstacion, Nombre}, Me.Consulta_Clientes_NombreOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Consulta_Clientes_NombreCompleted for subscribers.
        ''' </summary>
        Private Sub OnConsulta_Clientes_NombreOperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_Clientes_NombreCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the full result and error state, and this method does not
                ' inspect either one.
                RaiseEvent Consulta_Clientes_NombreCompleted(Me, New Consulta_Clientes_NombreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Clientes_Nombre_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Clientes_Nombre_V2(ByVal strEstacion As String, ByVal Nombre As String) As clsClientesNotas()
            ' Separate _V2 operation with the same signature and result type as
            ' Consulta_Clientes_Nombre.
            Dim results() As Object = Me.Invoke("Consulta_Clientes_Nombre_V2", New Object() {strEstacion, Nombre})
            Return CType(results(0),clsClientesNotas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_Clientes_Nombre_V2Async(ByVal strEstacion As String, ByVal Nombre As String)
            ' Supplies Nothing as the user state.
            Me.Consulta_Clientes_Nombre_V2Async(strEstacion, Nombre, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_Clientes_Nombre_V2Async(ByVal strEstacion As String, ByVal Nombre As String, ByVal userState As Object)
            ' Lazy, one-time delegate setup for the _V2 name search.
            If (Me.Consulta_Clientes_Nombre_V2OperationCompleted Is Nothing) Then
                Me.Consulta_Clientes_Nombre_V2OperationCompleted = AddressOf Me.OnConsulta_Clientes_Nombre_V2OperationCompleted
            End If
            ' The _V2 name string is what directs this request to the _V2 operation and not to the
            ' original one.
            Me.InvokeAsync("Consulta_Clientes_Nombre_V2", New Object() {strEstacion, Nombre}, Me.Consulta_Clientes_Nombre_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Consulta_Clientes_Nombre_V2Completed after the request ends.
        ''' </summary>
        Private Sub OnConsulta_Clientes_Nombre_V2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_Clientes_Nombre_V2CompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failure and cancellation are both reported through this single event.
                RaiseEvent Consulta_Clientes_Nombre_V2Completed(Me, New Consulta_Clientes_Nombre_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Clientes_Numero_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Clientes_Numero_V2(ByVal strEstacion As String, ByVal Nombre As String) As clsClientesNotas()
            ' The second parameter is declared as Nombre, and the serializer takes element names
            ' from parameter declarations, so the value goes out under the Nombre element.
            ' Renaming the parameter would change the request the server receives.
            Dim results() As Object = Me.Invoke("Consulta_Clientes_Numero_V2", New Object() {strEstacion, Nombre})
            Return CType(results(0),clsClientesNotas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_Clientes_Numero_V2Async(ByVal strEstacion As String, ByVal Nombre As String)
            ' Forwards the two strings and a Nothing state to the full overload.
            Me.Consulta_Clientes_Numero_V2Async(strEstacion, Nombre, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_Clientes_Numero_V2Async(ByVal strEstacion As String, ByVal Nombre As String, ByVal userState As Object)
            ' Wires the callback on first use for this operation only.
            If (Me.Consulta_Clientes_Numero_V2OperationCompleted Is Nothing) Then
                Me.Consulta_Clientes_Numero_V2OperationCompleted = AddressOf Me.OnConsulta_Clientes_Numero_V2OperationCompleted
            End If
            ' Uses the same argument order as the blocking call: strEstacion first, then the
            ' string declared as Nombre.
            Me.InvokeAsync("Consulta_Clientes_Numero_V2", New Object() {strEstacion, Nombre}, Me.Consulta_Clientes_Numero_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Consulta_Clientes_Numero_V2Completed for subscribers.
        ''' </summary>
        Private Sub OnConsulta_Clientes_Numero_V2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_Clientes_Numero_V2CompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A subscriber attached after completion does not receive this event, because it
                ' is raised only once per call.
                RaiseEvent Consulta_Clientes_Numero_V2Completed(Me, New Consulta_Clientes_Numero_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Estacion_Vales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Estacion_Vales(ByVal strEstacion As String, ByVal NoEstacion As String) As clsEstacionesVales()
            ' NoEstacion is sent as a string, unlike the Integer client numbers in the other
            ' queries, so any leading zeros or formatting reach the service exactly as given.
            Dim results() As Object = Me.Invoke("Consulta_Estacion_Vales", New Object() {strEstacion, NoEstacion})
            Return CType(results(0),clsEstacionesVales())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_Estacion_ValesAsync(ByVal strEstacion As String, ByVal NoEstacion As String)
            ' Convenience overload without caller state.
            Me.Consulta_Estacion_ValesAsync(strEstacion, NoEstacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_Estacion_ValesAsync(ByVal strEstacion As String, ByVal NoEstacion As String, ByVal userState As Object)
            ' One-time creation of the completion delegate for the station query.
            If (Me.Consulta_Estacion_ValesOperationCompleted Is Nothing) Then
                Me.Consulta_Estacion_ValesOperationCompleted = AddressOf Me.OnConsulta_Estacion_ValesOperationCompleted
            End If
            ' Queues the request, and the result arrives through Consulta_Estacion_ValesCompleted.
            Me.InvokeAsync("Consulta_Estacion_Vales", New Object() {strEstacion, NoEstacion}, Me.Consulta_Estacion_ValesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the station query.
        ''' </summary>
        Private Sub OnConsulta_Estacion_ValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_Estacion_ValesCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result is built into a fresh args object on every completion.
                RaiseEvent Consulta_Estacion_ValesCompleted(Me, New Consulta_Estacion_ValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Sel_ValesxDevengar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Sel_ValesxDevengar(ByVal strEstacion As String, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String) As clsEstacionesVales()
            ' All four arguments are strings, including Vale_Valor, so any number formatting is
            ' left to the caller and the service. The result reuses the clsEstacionesVales array
            ' type of Consulta_Estacion_Vales.
            Dim results() As Object = Me.Invoke("qrySIO8_Sel_ValesxDevengar", New Object() {strEstacion, Vale_Estacion, Vale_Valor, Vale_Folio})
            Return CType(results(0),clsEstacionesVales())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Sel_ValesxDevengarAsync(ByVal strEstacion As String, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String)
            ' Forwards the four strings and adds a Nothing user state.
            Me.qrySIO8_Sel_ValesxDevengarAsync(strEstacion, Vale_Estacion, Vale_Valor, Vale_Folio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Sel_ValesxDevengarAsync(ByVal strEstacion As String, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal userState As Object)
            ' Binds this operation's completion delegate on its first asynchronous call.
            If (Me.qrySIO8_Sel_ValesxDevengarOperationCompleted Is Nothing) Then
                Me.qrySIO8_Sel_ValesxDevengarOperationCompleted = AddressOf Me.OnqrySIO8_Sel_ValesxDevengarOperationCompleted
            End If
            ' The array must keep the order strEstacion, Vale_Estacion, Vale_Valor, Vale_Folio,
            ' because all four are strings and a swapped order would not be caught at compile
            ' time.
            Me.InvokeAsync("qrySIO8_Sel_ValesxDevengar", New Object() {strEstacion, Vale_Estacion, Vale_Valor, Vale_Folio}, Me.qrySIO8_Sel_ValesxDevengarOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises qrySIO8_Sel_ValesxDevengarCompleted when the request ends.
        ''' </summary>
        Private Sub OnqrySIO8_Sel_ValesxDevengarOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO8_Sel_ValesxDevengarCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the array result together with any error and the
                ' cancellation state, and must check those before using the result.
                RaiseEvent qrySIO8_Sel_ValesxDevengarCompleted(Me, New qrySIO8_Sel_ValesxDevengarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
