' Calls a remote SOAP web service that saves invoice downloads, products and fuel dispatch
' records, through a client proxy built on SoapHttpClientProtocol. Each operation has a blocking
' function that packs its arguments into an Object array and passes them to Invoke; most also have
' a pair of Async overloads that pass the same array to InvokeAsync and report back through a
' Completed event. Each async pair shares one cached callback delegate, and each callback turns
' the library's InvokeCompletedEventArgs into that operation's own event arguments. Several
' operations exist in numbered versions that differ only by extra trailing parameters.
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
        ''' The SOAPAction and the request and response namespaces must match what the service
        ''' declares, or the server rejects the call or the reply cannot be read. With Wrapped
        ''' parameters, each argument is sent as a child element named after its VB parameter.
        ''' Renaming a parameter, even changing only its case such as intDallavio, changes the XML
        ''' element name and breaks the call without any compile error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaDescargaFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaDescargaFactura(ByVal intDallavio As Integer, ByVal intID As Integer, ByVal numerofactura As String, ByVal fechaoperacion As Date, ByVal usuario As String, ByVal maquina As String) As Object
            ' Invoke uses the string to find this method's metadata, so it must equal the VB
            ' function name exactly. It serializes the array by position against the declared
            ' parameters, so the array order must match the signature. A SOAP fault comes back as
            ' a SoapException and a transport failure as a WebException, both thrown to the
            ' caller.
            Dim results() As Object = Me.Invoke("GuardaDescargaFactura", New Object() {intDallavio, intID, numerofactura, fechaoperacion, usuario, maquina})
            ' Invoke returns the decoded response parts in an array; element 0 is the operation's
            ' return value, passed back as a plain Object that the caller must convert itself.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the caller cannot tell this call's completion apart
        ''' from other pending calls of the same operation.
        ''' </summary>
        Public Overloads Sub GuardaDescargaFacturaAsync(ByVal intDallavio As Integer, ByVal intID As Integer, ByVal numerofactura As String, ByVal fechaoperacion As Date, ByVal usuario As String, ByVal maquina As String)
            Me.GuardaDescargaFacturaAsync(intDallavio, intID, numerofactura, fechaoperacion, usuario, maquina, Nothing)
        End Sub
        
        ''' <summary>
        ''' A non-null userState marks this call for its completion event and for CancelAsync on the
        ''' base class; it should differ for each call still pending on this instance.
        ''' </summary>
        Public Overloads Sub GuardaDescargaFacturaAsync(ByVal intDallavio As Integer, ByVal intID As Integer, ByVal numerofactura As String, ByVal fechaoperacion As Date, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            ' The callback delegate is built on the first async call and then reused by every
            ' later call of this operation on the same instance.
            If (Me.GuardaDescargaFacturaOperationCompleted Is Nothing) Then
                Me.GuardaDescargaFacturaOperationCompleted = AddressOf Me.OnGuardaDescargaFacturaOperationCompleted
            End If
            ' Returns at once; the reply is handled on a worker thread and the callback runs on
            ' the synchronization context captured here, such as the UI thread of a forms
            ' application.
            Me.InvokeAsync("GuardaDescargaFactura", New Object() {intDallavio, intID, numerofactura, fechaoperacion, usuario, maquina}, Me.GuardaDescargaFacturaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the library's completion data and turns it into this operation's event, keeping
        ''' the results, any error, the cancel flag and the caller's userState.
        ''' </summary>
        Private Sub OnGuardaDescargaFacturaOperationCompleted(ByVal arg As Object)
            ' VB stores an event's handlers in a hidden field named after the event plus "Event";
            ' when nobody has subscribed it is Nothing and the result, including any error, is
            ' dropped.
            If (Not (Me.GuardaDescargaFacturaCompletedEvent) Is Nothing) Then
                ' The library always hands an InvokeCompletedEventArgs to this callback, so the
                ' cast cannot fail for callbacks registered through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call does not throw here; the exception travels in the Error argument,
                ' so handlers must check it before reading the results.
                RaiseEvent GuardaDescargaFacturaCompleted(Me, New GuardaDescargaFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GuardaProductoV2 is a separate server operation with its own SOAPAction, not an overload
        ''' of GuardaProducto, so the server must expose this exact name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaProductoV2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaProductoV2(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal intunidad As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal ieps_acreditable As Double) As Object
            ' Same nine values as GuardaProducto, in the same order, with ieps_acreditable
            ' appended as the tenth and last element.
            Dim results() As Object = Me.Invoke("GuardaProductoV2", New Object() {id, descripcion, activo, dallavio, maquina, usuario, intunidad, precio, ieps, ieps_acreditable})
            ' The untyped return leaves any check of the server's reply to the caller; nothing
            ' here inspects it.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Shorthand overload: forwards to the userState overload with Nothing, so both share one
        ''' callback and one Completed event.
        ''' </summary>
        Public Overloads Sub GuardaProductoV2Async(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal intunidad As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal ieps_acreditable As Double)
            Me.GuardaProductoV2Async(id, descripcion, activo, dallavio, maquina, usuario, intunidad, precio, ieps, ieps_acreditable, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument list matches GuardaProductoV2 plus userState, which is not sent to the
        ''' server and only comes back in the event.
        ''' </summary>
        Public Overloads Sub GuardaProductoV2Async(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal intunidad As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal ieps_acreditable As Double, ByVal userState As Object)
            ' Checking for Nothing first keeps one delegate for this operation rather than making
            ' a new one on every call.
            If (Me.GuardaProductoV2OperationCompleted Is Nothing) Then
                Me.GuardaProductoV2OperationCompleted = AddressOf Me.OnGuardaProductoV2OperationCompleted
            End If
            ' The array here must list the values in the same order as in the blocking
            ' GuardaProductoV2, or the two paths would send different XML for the same inputs.
            Me.InvokeAsync("GuardaProductoV2", New Object() {id, descripcion, activo, dallavio, maquina, usuario, intunidad, precio, ieps, ieps_acreditable}, Me.GuardaProductoV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished GuardaProductoV2Async call, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnGuardaProductoV2OperationCompleted(ByVal arg As Object)
            ' Tests the hidden handler field of GuardaProductoV2Completed; with no subscriber the
            ' reply is thrown away unseen.
            If (Not (Me.GuardaProductoV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results stays the raw array from the library; element 0 is the same value the
                ' blocking call would have returned.
                RaiseEvent GuardaProductoV2Completed(Me, New GuardaProductoV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GuardaProductoV3 takes the ten GuardaProductoV2 values plus impuesto_ambiental and
        ''' factor_merma, which are Decimal rather than Double, so they go on the wire as exact
        ''' base-ten numbers; 0.1 stays 0.1 instead of the nearest binary fraction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaProductoV3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaProductoV3(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal intunidad As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal ieps_acreditable As Double, ByVal impuesto_ambiental As Decimal, ByVal factor_merma As Decimal) As Object
            ' Twelve elements: positions 10 and 11 (zero-based) carry the two Decimal values after
            ' ieps_acreditable at position 9.
            Dim results() As Object = Me.Invoke("GuardaProductoV3", New Object() {id, descripcion, activo, dallavio, maquina, usuario, intunidad, precio, ieps, ieps_acreditable, impuesto_ambiental, factor_merma})
            ' As with the other versions, the result is returned untouched for the caller to
            ' convert.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState; use the other overload when several GuardaProductoV3
        ''' calls may be pending together.
        ''' </summary>
        Public Overloads Sub GuardaProductoV3Async(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal intunidad As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal ieps_acreditable As Double, ByVal impuesto_ambiental As Decimal, ByVal factor_merma As Decimal)
            Me.GuardaProductoV3Async(id, descripcion, activo, dallavio, maquina, usuario, intunidad, precio, ieps, ieps_acreditable, impuesto_ambiental, factor_merma, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same twelve parameters as the blocking call, then userState, which stays on the client.
        ''' </summary>
        Public Overloads Sub GuardaProductoV3Async(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal intunidad As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal ieps_acreditable As Double, ByVal impuesto_ambiental As Decimal, ByVal factor_merma As Decimal, ByVal userState As Object)
            ' The delegate field is tied to GuardaProductoV3 alone; each operation caches its own
            ' so completions never go to the wrong event.
            If (Me.GuardaProductoV3OperationCompleted Is Nothing) Then
                Me.GuardaProductoV3OperationCompleted = AddressOf Me.OnGuardaProductoV3OperationCompleted
            End If
            ' Sends the same twelve-element array as the blocking call, including both Decimal
            ' values in their original order.
            Me.InvokeAsync("GuardaProductoV3", New Object() {id, descripcion, activo, dallavio, maquina, usuario, intunidad, precio, ieps, ieps_acreditable, impuesto_ambiental, factor_merma}, Me.GuardaProductoV3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GuardaProductoV3Async, reached through the cached delegate from
        ''' the calling overload.
        ''' </summary>
        Private Sub OnGuardaProductoV3OperationCompleted(ByVal arg As Object)
            ' Only raises the event when at least one handler is attached to
            ' GuardaProductoV3Completed.
            If (Not (Me.GuardaProductoV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true only when CancelAsync was called with this call's userState
                ' before the reply was processed.
                RaiseEvent GuardaProductoV3Completed(Me, New GuardaProductoV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GuardaProducto is the shortest of the three product operations, with nine arguments; V2
        ''' and V3 keep these first nine in the same order and add to the end.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaProducto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaProducto(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal intunidad As Integer, ByVal precio As Double, ByVal ieps As Double) As Object
            ' Here maquina comes before usuario, the reverse of GuardaDescargaFactura; both are
            ' strings, so swapping them compiles but sends each value under the other's element
            ' name.
            Dim results() As Object = Me.Invoke("GuardaProducto", New Object() {id, descripcion, activo, dallavio, maquina, usuario, intunidad, precio, ieps})
            ' Element 0 is the whole reply; the proxy does not interpret or check it.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Shorthand for the async call without a userState; completion arrives through
        ''' GuardaProductoCompleted.
        ''' </summary>
        Public Overloads Sub GuardaProductoAsync(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal intunidad As Integer, ByVal precio As Double, ByVal ieps As Double)
            Me.GuardaProductoAsync(id, descripcion, activo, dallavio, maquina, usuario, intunidad, precio, ieps, Nothing)
        End Sub
        
        ''' <summary>
        ''' Nine product arguments followed by userState, which goes to the library, not to the
        ''' server.
        ''' </summary>
        Public Overloads Sub GuardaProductoAsync(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal intunidad As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal userState As Object)
            ' First use creates the delegate; every later GuardaProductoAsync call on the instance
            ' reuses it.
            If (Me.GuardaProductoOperationCompleted Is Nothing) Then
                Me.GuardaProductoOperationCompleted = AddressOf Me.OnGuardaProductoOperationCompleted
            End If
            ' The nine-element array matches the blocking GuardaProducto position for position.
            Me.InvokeAsync("GuardaProducto", New Object() {id, descripcion, activo, dallavio, maquina, usuario, intunidad, precio, ieps}, Me.GuardaProductoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GuardaProductoAsync; turns the library data into
        ''' GuardaProductoCompletedEventArgs.
        ''' </summary>
        Private Sub OnGuardaProductoOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result is not delivered anywhere, so callers that need it
            ' must attach a handler before starting the call.
            If (Not (Me.GuardaProductoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the error, cancel flag and userState through unchanged along with the raw
                ' results.
                RaiseEvent GuardaProductoCompleted(Me, New GuardaProductoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Saves one fuel dispatch record with thirty arguments; the later _V2, _V3 and _V4
        ''' operations repeat these thirty in the same order and append new ones.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaSalidaCombustible", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaSalidaCombustible(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer) As Object
            ' Positions are zero-based: index 0 is intid, index 7 dblLitros, index 10
            ' datfechasalida and index 29 revision. Many neighbours share a type (lectura1 and
            ' lectura2, precio, ieps and devolucion), so a misordered edit still compiles.
            Dim results() As Object = Me.Invoke("GuardaSalidaCombustible", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision})
            ' The value is returned as received; any success or id check belongs to the caller.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Forwards all thirty values with a Nothing userState to the full overload below.
        ''' </summary>
        Public Overloads Sub GuardaSalidaCombustibleAsync(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer)
            Me.GuardaSalidaCombustibleAsync(intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, Nothing)
        End Sub
        
        ''' <summary>
        ''' The thirty fuel arguments plus userState; the userState never reaches the server.
        ''' </summary>
        Public Overloads Sub GuardaSalidaCombustibleAsync(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal userState As Object)
            ' The cached delegate keeps one callback for all GuardaSalidaCombustibleAsync calls on
            ' this instance.
            If (Me.GuardaSalidaCombustibleOperationCompleted Is Nothing) Then
                Me.GuardaSalidaCombustibleOperationCompleted = AddressOf Me.OnGuardaSalidaCombustibleOperationCompleted
            End If
            ' The thirty-element array must stay in step with the blocking version so both paths
            ' send the same fields.
            Me.InvokeAsync("GuardaSalidaCombustible", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision}, Me.GuardaSalidaCombustibleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers GuardaSalidaCombustibleAsync completions through
        ''' GuardaSalidaCombustibleCompleted.
        ''' </summary>
        Private Sub OnGuardaSalidaCombustibleOperationCompleted(ByVal arg As Object)
            ' The hidden event field is Nothing until a handler is added; until then completions
            ' are ignored.
            If (Not (Me.GuardaSalidaCombustibleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any exception from the call arrives in the Error argument here instead of being
                ' thrown.
                RaiseEvent GuardaSalidaCombustibleCompleted(Me, New GuardaSalidaCombustibleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' _V2 is its own server operation: the thirty GuardaSalidaCombustible arguments plus
        ''' id_remision, thirty-one in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaSalidaCombustible_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaSalidaCombustible_V2(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer) As Object
            ' id_remision sits at index 30, right after revision; the first thirty elements are
            ' unchanged from the first version.
            Dim results() As Object = Me.Invoke("GuardaSalidaCombustible_V2", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision})
            ' As in every operation here, only element 0 of the results array is returned.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Shorthand overload passing Nothing as userState to the thirty-two-parameter overload.
        ''' </summary>
        Public Overloads Sub GuardaSalidaCombustible_V2Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer)
            Me.GuardaSalidaCombustible_V2Async(intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, Nothing)
        End Sub
        
        ''' <summary>
        ''' Thirty-one service arguments followed by the client-only userState.
        ''' </summary>
        Public Overloads Sub GuardaSalidaCombustible_V2Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal userState As Object)
            ' Delegate for _V2 completions, created once and kept in its own field apart from the
            ' other versions.
            If (Me.GuardaSalidaCombustible_V2OperationCompleted Is Nothing) Then
                Me.GuardaSalidaCombustible_V2OperationCompleted = AddressOf Me.OnGuardaSalidaCombustible_V2OperationCompleted
            End If
            ' Sends the same thirty-one values in the same order as the blocking
            ' GuardaSalidaCombustible_V2.
            Me.InvokeAsync("GuardaSalidaCombustible_V2", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision}, Me.GuardaSalidaCombustible_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GuardaSalidaCombustible_V2Async, wrapping the library data in
        ''' the _V2 event arguments.
        ''' </summary>
        Private Sub OnGuardaSalidaCombustible_V2OperationCompleted(ByVal arg As Object)
            ' Skips the event when GuardaSalidaCombustible_V2Completed has no handlers.
            If (Not (Me.GuardaSalidaCombustible_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' userState comes back unchanged, letting a handler match this completion to the
                ' call that started it.
                RaiseEvent GuardaSalidaCombustible_V2Completed(Me, New GuardaSalidaCombustible_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' _V3 adds intTAD after id_remision, for thirty-two arguments; everything before it
        ''' matches _V2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaSalidaCombustible_V3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaSalidaCombustible_V3(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer) As Object
            ' intTAD is at index 31 of the array, the last position.
            Dim results() As Object = Me.Invoke("GuardaSalidaCombustible_V3", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD})
            ' Returns the untyped first result of the _V3 reply.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Forwards the thirty-two values with no userState.
        ''' </summary>
        Public Overloads Sub GuardaSalidaCombustible_V3Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer)
            Me.GuardaSalidaCombustible_V3Async(intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Thirty-two service arguments, then userState for matching the completion or cancelling
        ''' the call.
        ''' </summary>
        Public Overloads Sub GuardaSalidaCombustible_V3Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal userState As Object)
            ' The _V3 callback delegate is created once per instance on first use.
            If (Me.GuardaSalidaCombustible_V3OperationCompleted Is Nothing) Then
                Me.GuardaSalidaCombustible_V3OperationCompleted = AddressOf Me.OnGuardaSalidaCombustible_V3OperationCompleted
            End If
            ' The array holds the same thirty-two values in the same order as the blocking _V3
            ' call.
            Me.InvokeAsync("GuardaSalidaCombustible_V3", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD}, Me.GuardaSalidaCombustible_V3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GuardaSalidaCombustible_V3Async.
        ''' </summary>
        Private Sub OnGuardaSalidaCombustible_V3OperationCompleted(ByVal arg As Object)
            ' Raises GuardaSalidaCombustible_V3Completed only when something has subscribed to it.
            If (Not (Me.GuardaSalidaCombustible_V3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied from the library's arguments
                ' into the _V3 event arguments.
                RaiseEvent GuardaSalidaCombustible_V3Completed(Me, New GuardaSalidaCombustible_V3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' _V4 adds intPedido after intTAD, for thirty-three arguments, and is called here only
        ''' through this blocking function.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaSalidaCombustible_V4", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaSalidaCombustible_V4(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer) As Object
            ' intPedido is at index 32; the first thirty-two elements are laid out exactly as in
            ' _V3.
            Dim results() As Object = Me.Invoke("GuardaSalidaCombustible_V4", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido})
            ' The thread waits for the full round trip before this returns element 0 of the reply.
            Return results(0)
        End Function
        
    End Class
    
End Namespace
