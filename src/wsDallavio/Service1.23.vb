' Client-side SOAP proxy methods that send billing and payment requests to a remote web service
' through the SoapHttpClientProtocol base class. Each operation has a blocking function that packs
' its arguments into an object array, calls Invoke and returns the first result. It also has two
' asynchronous overloads: the shorter one passes Nothing as userState to the longer one, which
' caches a completion delegate and calls InvokeAsync. When the service answers, the library calls
' that delegate, which copies the outcome into the operation's own completed-event arguments and
' raises the matching event. The name string given to Invoke and InvokeAsync must match an
' attributed method of this class, and the array must list arguments in that method's declared
' order, because the library serializes them by position.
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
        Public Overloads Sub FacturacionXRemision_galonesAsync(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal userState As Object)
            ' The completion delegate is built only on the first asynchronous call and stored in a
            ' field, so later calls reuse that same delegate instead of allocating a new one each
            ' time.
            If (Me.FacturacionXRemision_galonesOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the completion is reported by the same
                ' proxy object that started the call.
                Me.FacturacionXRemision_galonesOperationCompleted = AddressOf Me.OnFacturacionXRemision_galonesOperationCompleted
            End If
            ' Fourteen arguments are sent, ending with dia_siguiente. InvokeAsync returns at once
            ' and the result arrives later through the cached callback. userState comes back
            ' unchanged in the event arguments, which lets a handler tell overlapping calls apart.
            Me.InvokeAsync("FacturacionXRemision_galones", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente}, Me.FacturacionXRemision_galonesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the protocol library when a galones call ends, whether it succeeded, failed or
        ''' was cancelled; arg carries that outcome.
        ''' </summary>
        Private Sub OnFacturacionXRemision_galonesOperationCompleted(ByVal arg As Object)
            ' Tests the hidden delegate field that Visual Basic creates for the event, so no
            ' event-argument object is built when no handler is attached.
            If (Not (Me.FacturacionXRemision_galonesCompletedEvent) Is Nothing) Then
                ' arg arrives typed as Object; the cast exposes Results, Error, Cancelled and
                ' UserState, and it would throw InvalidCastException if anything else were passed
                ' in.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Nothing is thrown on this path: a failed or cancelled call is reported only
                ' through Error and Cancelled in the event arguments, so handlers should check
                ' those before reading a result.
                RaiseEvent FacturacionXRemision_galonesCompleted(Me, New FacturacionXRemision_galonesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionXRemision_Pistoleo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionXRemision_Pistoleo(ByVal dallavio As Integer, ByVal idremision As Integer, ByVal lngCliente As Integer, ByVal usuario As String, ByVal maquina As String) As Object
            ' Blocks the calling thread until the response arrives. A SOAP fault or a transport
            ' failure is raised as an exception from Invoke instead of being returned, so callers
            ' that must not stop should catch it.
            Dim results() As Object = Me.Invoke("FacturacionXRemision_Pistoleo", New Object() {dallavio, idremision, lngCliente, usuario, maquina})
            ' Index 0 holds the operation's return value. Because the declared type is Object, the
            ' caller receives it untyped and has to convert it, and its runtime type depends on
            ' how the serializer read the response.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemision_PistoleoAsync(ByVal dallavio As Integer, ByVal idremision As Integer, ByVal lngCliente As Integer, ByVal usuario As String, ByVal maquina As String)
            ' Passes Nothing as userState, so the completed event cannot tell this call apart from
            ' other Pistoleo calls started through this overload.
            Me.FacturacionXRemision_PistoleoAsync(dallavio, idremision, lngCliente, usuario, maquina, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemision_PistoleoAsync(ByVal dallavio As Integer, ByVal idremision As Integer, ByVal lngCliente As Integer, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            ' Each operation keeps its own cached delegate field, so Pistoleo completions reach
            ' only OnFacturacionXRemision_PistoleoOperationCompleted and never another operation's
            ' handler.
            If (Me.FacturacionXRemision_PistoleoOperationCompleted Is Nothing) Then
                Me.FacturacionXRemision_PistoleoOperationCompleted = AddressOf Me.OnFacturacionXRemision_PistoleoOperationCompleted
            End If
            ' The name string must stay identical to the synchronous FacturacionXRemision_Pistoleo
            ' method, because the library reads that method's SOAP attribute and parameter list to
            ' build the asynchronous request.
            Me.InvokeAsync("FacturacionXRemision_Pistoleo", New Object() {dallavio, idremision, lngCliente, usuario, maquina}, Me.FacturacionXRemision_PistoleoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a Pistoleo call finishes and converts the library's generic completion data
        ''' into the Pistoleo-specific event arguments.
        ''' </summary>
        Private Sub OnFacturacionXRemision_PistoleoOperationCompleted(ByVal arg As Object)
            ' If nobody subscribed, the result is dropped without trace, including any Error, so
            ' callers who need failures must attach a handler before starting the call.
            If (Not (Me.FacturacionXRemision_PistoleoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed as the whole array; the Pistoleo event arguments receive the
                ' return value inside it at index 0, matching what the synchronous method returns.
                RaiseEvent FacturacionXRemision_PistoleoCompleted(Me, New FacturacionXRemision_PistoleoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Aplicacion_Pago_Dallavio_x1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Aplicacion_Pago_Dallavio_x1(ByVal dallavio As Integer, ByVal comando1 As String, ByVal comando2 As String) As Object
            ' Only three values are sent: dallavio and the two strings comando1 and comando2, in
            ' that order, as the attributed signature declares.
            Dim results() As Object = Me.Invoke("Aplicacion_Pago_Dallavio_x1", New Object() {dallavio, comando1, comando2})
            ' As with the other Object-returning operations, the first element is returned
            ' unconverted, and a response without a value yields Nothing.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Aplicacion_Pago_Dallavio_x1Async(ByVal dallavio As Integer, ByVal comando1 As String, ByVal comando2 As String)
            ' The short overload exists so callers without state to track can skip the userState
            ' argument; it always forwards Nothing.
            Me.Aplicacion_Pago_Dallavio_x1Async(dallavio, comando1, comando2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Aplicacion_Pago_Dallavio_x1Async(ByVal dallavio As Integer, ByVal comando1 As String, ByVal comando2 As String, ByVal userState As Object)
            ' The x1 delegate is cached separately from the x2 delegate even though both
            ' operations share the first three parameters.
            If (Me.Aplicacion_Pago_Dallavio_x1OperationCompleted Is Nothing) Then
                Me.Aplicacion_Pago_Dallavio_x1OperationCompleted = AddressOf Me.OnAplicacion_Pago_Dallavio_x1OperationCompleted
            End If
            ' The three-element array must keep the same positions as the synchronous
            ' Aplicacion_Pago_Dallavio_x1 parameters, because serialization maps the values by
            ' position and not by name.
            Me.InvokeAsync("Aplicacion_Pago_Dallavio_x1", New Object() {dallavio, comando1, comando2}, Me.Aplicacion_Pago_Dallavio_x1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for x1 calls; it runs only after the library has finished reading the
        ''' response or recorded a failure.
        ''' </summary>
        Private Sub OnAplicacion_Pago_Dallavio_x1OperationCompleted(ByVal arg As Object)
            If (Not (Me.Aplicacion_Pago_Dallavio_x1CompletedEvent) Is Nothing) Then
                ' invokeArgs.Cancelled is true when the call was cancelled through the base
                ' class's CancelAsync with the same userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with Me as sender, so a handler shared by several proxy
                ' instances can tell which one finished.
                RaiseEvent Aplicacion_Pago_Dallavio_x1Completed(Me, New Aplicacion_Pago_Dallavio_x1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Aplicacion_Pago_Dallavio_x2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Aplicacion_Pago_Dallavio_x2(ByVal dallavio As Integer, ByVal comando1 As String, ByVal comando2 As String, ByVal ID As Integer, ByVal FACTURA As Integer, ByVal LETRAFOLIO As String, ByVal monto_pago As Decimal) As Object
            ' Seven values are sent in declared order. monto_pago is a Decimal, so an amount such
            ' as 1250.50 is serialized exactly rather than as a binary floating-point
            ' approximation.
            Dim results() As Object = Me.Invoke("Aplicacion_Pago_Dallavio_x2", New Object() {dallavio, comando1, comando2, ID, FACTURA, LETRAFOLIO, monto_pago})
            ' The payment operation's answer is returned untyped through index 0, just as x1
            ' returns its answer.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Aplicacion_Pago_Dallavio_x2Async(ByVal dallavio As Integer, ByVal comando1 As String, ByVal comando2 As String, ByVal ID As Integer, ByVal FACTURA As Integer, ByVal LETRAFOLIO As String, ByVal monto_pago As Decimal)
            ' Forwards all seven payment values plus Nothing for userState to the full x2
            ' overload.
            Me.Aplicacion_Pago_Dallavio_x2Async(dallavio, comando1, comando2, ID, FACTURA, LETRAFOLIO, monto_pago, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Aplicacion_Pago_Dallavio_x2Async(ByVal dallavio As Integer, ByVal comando1 As String, ByVal comando2 As String, ByVal ID As Integer, ByVal FACTURA As Integer, ByVal LETRAFOLIO As String, ByVal monto_pago As Decimal, ByVal userState As Object)
            ' The delegate field checked here is separate from the x1 field, so starting an x1
            ' call never initializes it.
            If (Me.Aplicacion_Pago_Dallavio_x2OperationCompleted Is Nothing) Then
                Me.Aplicacion_Pago_Dallavio_x2OperationCompleted = AddressOf Me.OnAplicacion_Pago_Dallavio_x2OperationCompleted
            End If
            ' The array holds the same seven values in the same order as the synchronous call, so
            ' both paths send an identical request for identical input.
            Me.InvokeAsync("Aplicacion_Pago_Dallavio_x2", New Object() {dallavio, comando1, comando2, ID, FACTURA, LETRAFOLIO, monto_pago}, Me.Aplicacion_Pago_Dallavio_x2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for x2 payment calls; it runs after the service replied or the call
        ''' failed.
        ''' </summary>
        Private Sub OnAplicacion_Pago_Dallavio_x2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Aplicacion_Pago_Dallavio_x2CompletedEvent) Is Nothing) Then
                ' The cast relies on the protocol library always delivering
                ' InvokeCompletedEventArgs to callbacks registered through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is copied through unchanged, so a caller that passed a payment
                ' identifier as state gets it back here to match the reply.
                RaiseEvent Aplicacion_Pago_Dallavio_x2Completed(Me, New Aplicacion_Pago_Dallavio_x2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionXRemision_PistoleoAutoConsumo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionXRemision_PistoleoAutoConsumo(ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal intCliente As Integer, ByVal Fecha As Date, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal Tipo As String, ByVal usuario As String, ByVal maquina As String, ByVal notas As String) As Object
            ' Ten values are sent, three of them Date values serialized as XML dateTime. Nothing
            ' here enforces an order between Fecha_inicial and Fecha_final, so any range rule is
            ' left to the caller or the service.
            Dim results() As Object = Me.Invoke("FacturacionXRemision_PistoleoAutoConsumo", New Object() {dallavio, intTanque, intCliente, Fecha, Fecha_inicial, Fecha_final, Tipo, usuario, maquina, notas})
            ' Returns the first response element as Object; any conversion is left to the caller.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemision_PistoleoAutoConsumoAsync(ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal intCliente As Integer, ByVal Fecha As Date, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal Tipo As String, ByVal usuario As String, ByVal maquina As String, ByVal notas As String)
            ' With eleven parameters in the full overload, this shorter form fills in only the
            ' trailing userState with Nothing.
            Me.FacturacionXRemision_PistoleoAutoConsumoAsync(dallavio, intTanque, intCliente, Fecha, Fecha_inicial, Fecha_final, Tipo, usuario, maquina, notas, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemision_PistoleoAutoConsumoAsync(ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal intCliente As Integer, ByVal Fecha As Date, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal Tipo As String, ByVal usuario As String, ByVal maquina As String, ByVal notas As String, ByVal userState As Object)
            ' The AutoConsumo delegate is created on first use only; until then the field is
            ' Nothing, which is exactly what this test detects.
            If (Me.FacturacionXRemision_PistoleoAutoConsumoOperationCompleted Is Nothing) Then
                Me.FacturacionXRemision_PistoleoAutoConsumoOperationCompleted = AddressOf Me.OnFacturacionXRemision_PistoleoAutoConsumoOperationCompleted
            End If
            ' The argument positions must match the synchronous AutoConsumo method: swapping
            ' Fecha_inicial and Fecha_final here would send the two dates in swapped positions
            ' without any error.
            Me.InvokeAsync("FacturacionXRemision_PistoleoAutoConsumo", New Object() {dallavio, intTanque, intCliente, Fecha, Fecha_inicial, Fecha_final, Tipo, usuario, maquina, notas}, Me.FacturacionXRemision_PistoleoAutoConsumoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for AutoConsumo calls, invoked by the library with the outcome boxed
        ''' as Object.
        ''' </summary>
        Private Sub OnFacturacionXRemision_PistoleoAutoConsumoOperationCompleted(ByVal arg As Object)
            ' A missing subscriber makes this handler a no-op, so the cost of building event
            ' arguments is paid only when someone listens.
            If (Not (Me.FacturacionXRemision_PistoleoAutoConsumoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed on, so the event arguments can expose the same
                ' first element the synchronous method returns.
                RaiseEvent FacturacionXRemision_PistoleoAutoConsumoCompleted(Me, New FacturacionXRemision_PistoleoAutoConsumoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionXRemision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionXRemision(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer) As FacturacionXRemision()
            ' Thirteen values are sent, covering retention, handling and VAT retention amounts as
            ' Double, the remision identifier and the payment fields, in that exact order.
            Dim results() As Object = Me.Invoke("FacturacionXRemision", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto})
            ' Unlike the Object-returning operations, the result is converted to a
            ' FacturacionXRemision array. If the response carried no value, the cast yields
            ' Nothing, so callers should check before indexing.
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemisionAsync(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer)
            ' Passes the thirteen billing values plus Nothing as userState to the full
            ' asynchronous overload.
            Me.FacturacionXRemisionAsync(dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemisionAsync(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal userState As Object)
            ' This operation has no dia_siguiente parameter, and its cached delegate is kept apart
            ' from those of the V2 to V5 variants.
            If (Me.FacturacionXRemisionOperationCompleted Is Nothing) Then
                Me.FacturacionXRemisionOperationCompleted = AddressOf Me.OnFacturacionXRemisionOperationCompleted
            End If
            ' The thirteen-element array mirrors the synchronous FacturacionXRemision call, so the
            ' asynchronous and blocking paths send identical requests.
            Me.InvokeAsync("FacturacionXRemision", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto}, Me.FacturacionXRemisionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the base FacturacionXRemision operation.
        ''' </summary>
        Private Sub OnFacturacionXRemisionOperationCompleted(ByVal arg As Object)
            If (Not (Me.FacturacionXRemisionCompletedEvent) Is Nothing) Then
                ' Error inside invokeArgs holds the exception a blocking call would have thrown,
                ' such as a SOAP fault.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments receive Results, from which the FacturacionXRemision array
                ' at index 0 can be read, matching the synchronous return type.
                RaiseEvent FacturacionXRemisionCompleted(Me, New FacturacionXRemisionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionXRemisionV2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionXRemisionV2(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer) As FacturacionXRemision()
            ' Takes the thirteen base values with dia_siguiente added as the fourteenth. Only the
            ' operation name differs from V3, V4 and V5, so the same inputs can reach a different
            ' server routine.
            Dim results() As Object = Me.Invoke("FacturacionXRemisionV2", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente})
            ' Same conversion as the base operation: a FacturacionXRemision array, or Nothing when
            ' the response has no value.
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemisionV2Async(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer)
            ' Forwards all fourteen values and a Nothing userState, so completions started here
            ' cannot be told apart by state.
            Me.FacturacionXRemisionV2Async(dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemisionV2Async(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal userState As Object)
            ' V2 keeps its own delegate field; V3, V4 and V5 each cache theirs separately even
            ' though all four signatures are the same.
            If (Me.FacturacionXRemisionV2OperationCompleted Is Nothing) Then
                Me.FacturacionXRemisionV2OperationCompleted = AddressOf Me.OnFacturacionXRemisionV2OperationCompleted
            End If
            ' dia_siguiente travels at index 13 of the array; its position must match the declared
            ' parameter order of FacturacionXRemisionV2.
            Me.InvokeAsync("FacturacionXRemisionV2", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente}, Me.FacturacionXRemisionV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for V2 calls, reached only through the delegate cached for V2.
        ''' </summary>
        Private Sub OnFacturacionXRemisionV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.FacturacionXRemisionV2CompletedEvent) Is Nothing) Then
                ' The cast succeeds because the library builds InvokeCompletedEventArgs for every
                ' InvokeAsync completion.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the V2-specific event, so V2 handlers are not triggered by V3, V4 or V5
                ' results.
                RaiseEvent FacturacionXRemisionV2Completed(Me, New FacturacionXRemisionV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionXRemisionV3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionXRemisionV3(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer) As FacturacionXRemision()
            ' The same fourteen values as V2, in the same order; only the operation name selects
            ' the V3 server routine.
            Dim results() As Object = Me.Invoke("FacturacionXRemisionV3", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente})
            ' Converts index 0 to the shared FacturacionXRemision array type, the return type V2,
            ' V4 and V5 also use.
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemisionV3Async(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer)
            ' Thin forwarder that fills in Nothing for userState and passes every other argument
            ' through unchanged.
            Me.FacturacionXRemisionV3Async(dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemisionV3Async(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal userState As Object)
            ' The V3 completion delegate is created only once, on the first V3 asynchronous call
            ' made through this proxy instance.
            If (Me.FacturacionXRemisionV3OperationCompleted Is Nothing) Then
                Me.FacturacionXRemisionV3OperationCompleted = AddressOf Me.OnFacturacionXRemisionV3OperationCompleted
            End If
            ' The name string must match FacturacionXRemisionV3 exactly; a mismatch would make the
            ' library look up a different method or fail to find one.
            Me.InvokeAsync("FacturacionXRemisionV3", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente}, Me.FacturacionXRemisionV3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for V3 calls; it builds V3-specific event arguments from the generic
        ''' completion data.
        ''' </summary>
        Private Sub OnFacturacionXRemisionV3OperationCompleted(ByVal arg As Object)
            If (Not (Me.FacturacionXRemisionV3CompletedEvent) Is Nothing) Then
                ' Cancelled is true only for calls ended through CancelAsync; for those calls the
                ' Results array cannot be relied on.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Me is passed as sender, so a handler attached to several proxy instances can
                ' tell which one completed.
                RaiseEvent FacturacionXRemisionV3Completed(Me, New FacturacionXRemisionV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionXRemisionV4", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionXRemisionV4(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer) As FacturacionXRemision()
            ' Sends the fourteen-value V4 request and blocks; failures surface as exceptions
            ' thrown by Invoke.
            Dim results() As Object = Me.Invoke("FacturacionXRemisionV4", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente})
            ' Index 0 is cast to the FacturacionXRemision array; an element of any other type
            ' would throw InvalidCastException here.
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemisionV4Async(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer)
            ' Supplies Nothing for userState, the only argument this short overload leaves out.
            Me.FacturacionXRemisionV4Async(dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemisionV4Async(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal userState As Object)
            ' The V4 delegate field starts as Nothing and is filled on the first V4 asynchronous
            ' call.
            If (Me.FacturacionXRemisionV4OperationCompleted Is Nothing) Then
                Me.FacturacionXRemisionV4OperationCompleted = AddressOf Me.OnFacturacionXRemisionV4OperationCompleted
            End If
            ' Argument order here must match both the synchronous V4 method and its SOAP
            ' attribute, because the request body is built from that declaration.
            Me.InvokeAsync("FacturacionXRemisionV4", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente}, Me.FacturacionXRemisionV4OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for V4 calls, invoked by the library once the call has ended.
        ''' </summary>
        Private Sub OnFacturacionXRemisionV4OperationCompleted(ByVal arg As Object)
            If (Not (Me.FacturacionXRemisionV4CompletedEvent) Is Nothing) Then
                ' The cast exposes UserState, which lets V4 handlers match each reply to the
                ' request that produced it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises only the V4 event; handlers attached to other variants are unaffected.
                RaiseEvent FacturacionXRemisionV4Completed(Me, New FacturacionXRemisionV4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionXRemisionV5", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionXRemisionV5(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer) As FacturacionXRemision()
            ' The last variant: the same fourteen values in the same order, sent to the V5
            ' operation name.
            Dim results() As Object = Me.Invoke("FacturacionXRemisionV5", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente})
            ' The result is converted to a FacturacionXRemision array just as for the base, V2, V3
            ' and V4 operations.
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemisionV5Async(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer)
            ' Forwards to the full V5 overload with Nothing as userState.
            Me.FacturacionXRemisionV5Async(dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FacturacionXRemisionV5Async(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal userState As Object)
            ' Caches the V5 completion delegate on first use, after which every V5 asynchronous
            ' call reuses it.
            If (Me.FacturacionXRemisionV5OperationCompleted Is Nothing) Then
                Me.FacturacionXRemisionV5OperationCompleted = AddressOf Me.OnFacturacionXRemisionV5OperationCompleted
            End If
            ' The completion is routed to the V5 callback cached just above; the argument array
            ' keeps the declared fourteen-value order.
            Me.InvokeAsync("FacturacionXRemisionV5", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente}, Me.FacturacionXRemisionV5OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
