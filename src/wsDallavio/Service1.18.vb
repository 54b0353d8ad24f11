' Sends SOAP requests from the client side, through the SoapHttpClientProtocol base class, to
' web-service operations that store fuel dispatch records under several argument layouts (V4, V5,
' V6, V8, V9) and to one that stores a tire model. Each synchronous function packs its arguments
' into an object array, calls Invoke and returns the first element of the reply. The asynchronous
' overloads form a chain: the short overload adds a Nothing user state, the long one binds a
' completion callback once and calls InvokeAsync, and that callback later raises the matching
' Completed event. Option Strict Off lets late-bound and narrowing conversions compile without
' explicit casts.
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
        
        '''<remarks/>
        Public Overloads Sub GuardaSalidaCombustible_V4Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer)
            ' Convenience overload for callers that don't need to tell concurrent calls apart: it
            ' forwards all 33 arguments in the same order and passes Nothing as the user state, so
            ' the Completed event's UserState will also be Nothing.
            Me.GuardaSalidaCombustible_V4Async(intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaSalidaCombustible_V4Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal userState As Object)
            ' The callback delegate is built only while the field is still Nothing and is then
            ' reused, so every later V4 call on this instance routes to the same handler instead
            ' of allocating a new delegate.
            If (Me.GuardaSalidaCombustible_V4OperationCompleted Is Nothing) Then
                ' AddressOf turns the private handler into the delegate type of the field; the
                ' base class calls it once the reply, a fault or a cancellation is known.
                Me.GuardaSalidaCombustible_V4OperationCompleted = AddressOf Me.OnGuardaSalidaCombustible_V4OperationCompleted
            End If
            ' The operation name must match a SOAP method of this class, because the base class
            ' reads that method's SoapDocumentMethod metadata to build the request. Values are
            ' matched to that method's parameters by position, so this array must keep exactly its
            ' order. InvokeAsync returns at once, and the outcome arrives only through the
            ' callback.
            Me.InvokeAsync("GuardaSalidaCombustible_V4", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido}, Me.GuardaSalidaCombustible_V4OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler called by the base class; it repackages the generic completion data
        ''' into the V4-specific event args class and hands them to subscribers.
        ''' </summary>
        Private Sub OnGuardaSalidaCombustible_V4OperationCompleted(ByVal arg As Object)
            ' GuardaSalidaCombustible_V4CompletedEvent is the hidden backing field Visual Basic
            ' creates for the GuardaSalidaCombustible_V4Completed event. It is Nothing when no
            ' handler is attached, and then the result is dropped without raising anything.
            If (Not (Me.GuardaSalidaCombustible_V4CompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs as the Object argument, so
                ' this cast only restores its static type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. A failed or
                ' cancelled call reaches subscribers through Error or Cancelled rather than as an
                ' exception thrown here.
                RaiseEvent GuardaSalidaCombustible_V4Completed(Me, New GuardaSalidaCombustible_V4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaSalidaCombustible_V8", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaSalidaCombustible_V8(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal latitud As String, ByVal longitud As String) As <System.Xml.Serialization.XmlElementAttribute("GuardaSalidaCombustible_V8Result")> Object
            ' Blocks until the reply arrives. The attribute sets Wrapped parameter style with
            ' Literal use, so the 35 values go out as child elements of one wrapper element named
            ' after the operation. Compared with the 33-argument layout, latitud and longitud are
            ' appended at the end, and they must stay last to match the parameter list.
            Dim results() As Object = Me.Invoke("GuardaSalidaCombustible_V8", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido, latitud, longitud})
            ' Invoke returns one element per output value. The single declared result, the
            ' GuardaSalidaCombustible_V8Result element, sits at index 0 and is deserialized as
            ' Object, so callers must check its runtime type before use. A SOAP fault or transport
            ' error surfaces as an exception from Invoke, and this line is then never reached.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaSalidaCombustible_V8Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal latitud As String, ByVal longitud As String)
            ' Forwards the 35 arguments unchanged and supplies Nothing as the user state, which
            ' comes back as the UserState of the V8 Completed event.
            Me.GuardaSalidaCombustible_V8Async(intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido, latitud, longitud, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaSalidaCombustible_V8Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal latitud As String, ByVal longitud As String, ByVal userState As Object)
            ' Lazily binds the V8 callback on first use; later calls reuse the same delegate held
            ' in the field.
            If (Me.GuardaSalidaCombustible_V8OperationCompleted Is Nothing) Then
                ' The handler bound here is the V8-specific one. Pointing this at another
                ' version's handler would raise the wrong Completed event with the wrong args
                ' type.
                Me.GuardaSalidaCombustible_V8OperationCompleted = AddressOf Me.OnGuardaSalidaCombustible_V8OperationCompleted
            End If
            ' Same 35-value array, in the same order, as the synchronous V8 call. Both are matched
            ' positionally against GuardaSalidaCombustible_V8's parameters, so an edit to one
            ' array must be mirrored in the other. The userState is handed back unchanged on
            ' completion and is also the key CancelAsync uses to find this pending call.
            Me.InvokeAsync("GuardaSalidaCombustible_V8", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido, latitud, longitud}, Me.GuardaSalidaCombustible_V8OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the V8 request completes, fails or is cancelled, and forwards the outcome to
        ''' subscribers of GuardaSalidaCombustible_V8Completed.
        ''' </summary>
        Private Sub OnGuardaSalidaCombustible_V8OperationCompleted(ByVal arg As Object)
            ' Skips creating event args entirely when nobody has subscribed to the V8 event.
            If (Not (Me.GuardaSalidaCombustible_V8CompletedEvent) Is Nothing) Then
                ' Restores the concrete completion-args type that InvokeAsync supplies to its
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results array with the error, cancellation flag and caller's user
                ' state in the V8 args class before raising the event.
                RaiseEvent GuardaSalidaCombustible_V8Completed(Me, New GuardaSalidaCombustible_V8CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaSalidaCombustible_V9", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaSalidaCombustible_V9(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal latitud As String, ByVal longitud As String, ByVal area__ As Integer, ByVal intdireccion__ As Integer, ByVal fecha_llegada As Date, ByVal hora_llegada As String) As <System.Xml.Serialization.XmlElementAttribute("GuardaSalidaCombustible_V9Result")> Object
            ' Sends 39 values: the 35 of the V8 layout followed by area__, intdireccion__,
            ' fecha_llegada and hora_llegada. fecha_llegada travels as a Date while hora_llegada
            ' is a String, so the arrival time goes to the service as text, and no conversion is
            ' done here.
            Dim results() As Object = Me.Invoke("GuardaSalidaCombustible_V9", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido, latitud, longitud, area__, intdireccion__, fecha_llegada, hora_llegada})
            ' Returns the GuardaSalidaCombustible_V9Result element as an untyped Object;
            ' exceptions from Invoke propagate to the caller unhandled.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaSalidaCombustible_V9Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal latitud As String, ByVal longitud As String, ByVal area__ As Integer, ByVal intdireccion__ As Integer, ByVal fecha_llegada As Date, ByVal hora_llegada As String)
            ' Forwards all 39 arguments with a Nothing user state to the full V9 async overload.
            Me.GuardaSalidaCombustible_V9Async(intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido, latitud, longitud, area__, intdireccion__, fecha_llegada, hora_llegada, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaSalidaCombustible_V9Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal latitud As String, ByVal longitud As String, ByVal area__ As Integer, ByVal intdireccion__ As Integer, ByVal fecha_llegada As Date, ByVal hora_llegada As String, ByVal userState As Object)
            ' Creates the V9 callback only on the first asynchronous call from this instance.
            If (Me.GuardaSalidaCombustible_V9OperationCompleted Is Nothing) Then
                ' Binds the V9 completion handler so InvokeAsync knows which method to call when
                ' the reply arrives.
                Me.GuardaSalidaCombustible_V9OperationCompleted = AddressOf Me.OnGuardaSalidaCombustible_V9OperationCompleted
            End If
            ' The 39-value array must stay in step with the synchronous V9 array. The trailing
            ' four arguments sit after latitud and longitud here too.
            Me.InvokeAsync("GuardaSalidaCombustible_V9", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido, latitud, longitud, area__, intdireccion__, fecha_llegada, hora_llegada}, Me.GuardaSalidaCombustible_V9OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for V9; it relays the completion data into
        ''' GuardaSalidaCombustible_V9CompletedEventArgs for event subscribers.
        ''' </summary>
        Private Sub OnGuardaSalidaCombustible_V9OperationCompleted(ByVal arg As Object)
            ' The backing field of the V9 event is Nothing when no handler is attached, in which
            ' case the completion is silently ignored.
            If (Not (Me.GuardaSalidaCombustible_V9CompletedEvent) Is Nothing) Then
                ' Casts the callback argument back to the completion-args type the base class
                ' supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the V9 event on this proxy instance as sender, carrying results, error,
                ' cancellation flag and user state.
                RaiseEvent GuardaSalidaCombustible_V9Completed(Me, New GuardaSalidaCombustible_V9CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaSalidaCombustible_V5", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaSalidaCombustible_V5(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal comentario_cancelacion As String) As <System.Xml.Serialization.XmlElementAttribute("GuardaSalidaCombustible_V5Result")> Object
            ' Sends 34 values: the 33-argument layout with comentario_cancelacion appended after
            ' intPedido. Unlike V8 and V9 there are no coordinates, so the argument layouts cannot
            ' be swapped between these operations.
            Dim results() As Object = Me.Invoke("GuardaSalidaCombustible_V5", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido, comentario_cancelacion})
            ' Index 0 holds the GuardaSalidaCombustible_V5Result element as Object; failures
            ' arrive as exceptions from Invoke instead.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaSalidaCombustible_V5Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal comentario_cancelacion As String)
            ' Short V5 overload: passes the 34 arguments through and Nothing for the user state.
            Me.GuardaSalidaCombustible_V5Async(intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido, comentario_cancelacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaSalidaCombustible_V5Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal comentario_cancelacion As String, ByVal userState As Object)
            ' Fills the V5 callback field on first use so one delegate serves every later V5 call.
            If (Me.GuardaSalidaCombustible_V5OperationCompleted Is Nothing) Then
                ' Points the V5 callback at its own handler, keeping each version's completion
                ' separate.
                Me.GuardaSalidaCombustible_V5OperationCompleted = AddressOf Me.OnGuardaSalidaCombustible_V5OperationCompleted
            End If
            ' Positional array for the asynchronous V5 request; its order must equal the
            ' synchronous V5 array and the method's declared parameter order.
            Me.InvokeAsync("GuardaSalidaCombustible_V5", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido, comentario_cancelacion}, Me.GuardaSalidaCombustible_V5OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when a V5 request ends, whatever the outcome.
        ''' </summary>
        Private Sub OnGuardaSalidaCombustible_V5OperationCompleted(ByVal arg As Object)
            ' Raises nothing when no subscriber is attached to
            ' GuardaSalidaCombustible_V5Completed.
            If (Not (Me.GuardaSalidaCombustible_V5CompletedEvent) Is Nothing) Then
                ' The Object argument is really an InvokeCompletedEventArgs, as supplied by
                ' InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the four completion values into the V5 args class and raises the event
                ' with this proxy as sender.
                RaiseEvent GuardaSalidaCombustible_V5Completed(Me, New GuardaSalidaCombustible_V5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaSalidaCombustible_V6", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaSalidaCombustible_V6(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal comentario_cancelacion As String, ByVal fecha_llegada As Date, ByVal hora_llegada As String, ByVal odometro_final As String) As <System.Xml.Serialization.XmlElementAttribute("GuardaSalidaCombustible_V6Result")> Object
            ' Sends 37 values: the 33-argument layout plus comentario_cancelacion, fecha_llegada,
            ' hora_llegada and odometro_final. odometro_final is a String while odometro earlier
            ' in the list is a Double, so the two readings reach the service in different forms.
            Dim results() As Object = Me.Invoke("GuardaSalidaCombustible_V6", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido, comentario_cancelacion, fecha_llegada, hora_llegada, odometro_final})
            ' Returns the deserialized GuardaSalidaCombustible_V6Result element; callers decide
            ' how to interpret the Object.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaSalidaCombustible_V6Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal comentario_cancelacion As String, ByVal fecha_llegada As Date, ByVal hora_llegada As String, ByVal odometro_final As String)
            ' Forwards the 37 arguments with Nothing as user state, so V6 completions from this
            ' overload carry no caller marker.
            Me.GuardaSalidaCombustible_V6Async(intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido, comentario_cancelacion, fecha_llegada, hora_llegada, odometro_final, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaSalidaCombustible_V6Async(ByVal intid As Integer, ByVal intdallavio As Integer, ByVal intCliente As Integer, ByVal intoperador As Integer, ByVal intviaje As Integer, ByVal intvehiculo As Integer, ByVal intMecanico As Integer, ByVal dblLitros As Double, ByVal strsellos As String, ByVal strdireccion As String, ByVal datfechasalida As Date, ByVal lectura1 As Integer, ByVal lectura2 As Integer, ByVal odometro As Double, ByVal tipo_consumo As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal intCombustible As Integer, ByVal tipo_remision As Integer, ByVal tanque_destino As String, ByVal datfecharemision As Date, ByVal factura As Integer, ByVal serie As String, ByVal nombre_cliente As String, ByVal remision_padre As Integer, ByVal precio As Double, ByVal ieps As Double, ByVal devolucion As Double, ByVal revision As Integer, ByVal id_remision As Integer, ByVal intTAD As Integer, ByVal intPedido As Integer, ByVal comentario_cancelacion As String, ByVal fecha_llegada As Date, ByVal hora_llegada As String, ByVal odometro_final As String, ByVal userState As Object)
            ' Lazily creates the V6 callback delegate; it then stays in the field for the life of
            ' the proxy.
            If (Me.GuardaSalidaCombustible_V6OperationCompleted Is Nothing) Then
                ' Binds the V6 handler that turns the generic completion into the V6 event.
                Me.GuardaSalidaCombustible_V6OperationCompleted = AddressOf Me.OnGuardaSalidaCombustible_V6OperationCompleted
            End If
            ' The asynchronous V6 array mirrors the synchronous one value for value. The last four
            ' arguments must follow intPedido in this exact order.
            Me.InvokeAsync("GuardaSalidaCombustible_V6", New Object() {intid, intdallavio, intCliente, intoperador, intviaje, intvehiculo, intMecanico, dblLitros, strsellos, strdireccion, datfechasalida, lectura1, lectura2, odometro, tipo_consumo, intactivo, usuario, maquina, intCombustible, tipo_remision, tanque_destino, datfecharemision, factura, serie, nombre_cliente, remision_padre, precio, ieps, devolucion, revision, id_remision, intTAD, intPedido, comentario_cancelacion, fecha_llegada, hora_llegada, odometro_final}, Me.GuardaSalidaCombustible_V6OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the end of a V6 request to subscribers of GuardaSalidaCombustible_V6Completed.
        ''' </summary>
        Private Sub OnGuardaSalidaCombustible_V6OperationCompleted(ByVal arg As Object)
            ' Without an attached handler the backing field is Nothing and the completion is
            ' discarded.
            If (Not (Me.GuardaSalidaCombustible_V6CompletedEvent) Is Nothing) Then
                ' Recovers the completion-args type passed by the base class to the callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds GuardaSalidaCombustible_V6CompletedEventArgs from results, error,
                ' cancellation flag and user state and raises the event.
                RaiseEvent GuardaSalidaCombustible_V6Completed(Me, New GuardaSalidaCombustible_V6CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaModeloLlanta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaModeloLlanta(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String) As <System.Xml.Serialization.XmlElementAttribute("GuardaModeloLlantaResult")> Object
            ' Sends 6 values in the order id, descripcion, activo, dallavio, maquina, usuario.
            ' Here maquina comes before usuario, the reverse of the fuel operations above, so
            ' copying argument lists between them would swap those two strings.
            Dim results() As Object = Me.Invoke("GuardaModeloLlanta", New Object() {id, descripcion, activo, dallavio, maquina, usuario})
            ' Returns the GuardaModeloLlantaResult element as Object; a fault surfaces as an
            ' exception from Invoke before this line.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaModeloLlantaAsync(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String)
            ' Forwards the six arguments unchanged and adds Nothing as the user state for the full
            ' asynchronous overload.
            Me.GuardaModeloLlantaAsync(id, descripcion, activo, dallavio, maquina, usuario, Nothing)
        End Sub
        
    End Class
    
End Namespace
