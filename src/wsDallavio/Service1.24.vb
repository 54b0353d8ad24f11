' Calls operations of a remote SOAP web service over HTTP, in a blocking form and an event-based
' asynchronous form. A blocking function packs its arguments in order into an object array, passes
' it to the inherited Invoke with the operation name, and casts the first element of the returned
' array to the declared result type. An asynchronous start goes through an overload that adds a
' user state, lazily creates that operation's completion delegate field, calls InvokeAsync and
' returns at once. When the call ends, the matching private On...OperationCompleted handler turns
' the library's InvokeCompletedEventArgs into the operation's own event-args type and raises its
' Completed event, but only if a handler is attached. The delegate fields and event backing fields
' these methods read belong to this partial class and persist for the life of the instance, so
' every asynchronous call of one operation on an instance shares them.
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
        ''' Runs when an asynchronous FacturacionXRemisionV5 call ends; arg is the completion object
        ''' the base class passes to the callback given to InvokeAsync.
        ''' </summary>
        Private Sub OnFacturacionXRemisionV5OperationCompleted(ByVal arg As Object)
            ' FacturacionXRemisionV5CompletedEvent is the hidden backing field Visual Basic keeps
            ' for the FacturacionXRemisionV5Completed event. It is Nothing while no handler is
            ' attached, and then the outcome, including any error, is dropped without notice.
            If (Not (Me.FacturacionXRemisionV5CompletedEvent) Is Nothing) Then
                ' The cast expects an InvokeCompletedEventArgs; any other object passed here would
                ' throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the whole response array, Error the exception if the call failed,
                ' Cancelled whether it was cancelled, and UserState the caller's token, handed on
                ' unchanged so a subscriber can tell which of several requests finished.
                RaiseEvent FacturacionXRemisionV5Completed(Me, New FacturacionXRemisionV5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionDistribuidor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.[Description].SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionDistribuidor(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer) As FacturacionXRemision()
            ' The operation name lets Invoke find this method's SOAP settings, and the array order
            ' must match this method's parameter order, because the wrapped literal style writes
            ' each value as a child element in that order. Fourteen values go, dallavio through
            ' dia_siguiente. A SOAP fault or HTTP failure comes back as an exception thrown from
            ' Invoke, not as a returned value.
            Dim results() As Object = Me.Invoke("FacturacionDistribuidor", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente})
            ' results(0) is the return value of the operation. CType of Nothing yields Nothing
            ' rather than an empty array, so a caller that loops over the result has to handle
            ' Nothing.
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FacturacionDistribuidorAsync(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer)
            ' Forwards with userState Nothing. A caller that runs several FacturacionDistribuidor
            ' calls at once and must match each completion to its request uses the other overload
            ' and passes its own token.
            Me.FacturacionDistribuidorAsync(dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FacturacionDistribuidorAsync(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal userState As Object)
            ' The delegate is built on the first asynchronous start and kept in the field, so
            ' later starts reuse it instead of allocating a new one each time.
            If (Me.FacturacionDistribuidorOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so completions are delivered to the handler of
                ' the same proxy that started the call.
                Me.FacturacionDistribuidorOperationCompleted = AddressOf Me.OnFacturacionDistribuidorOperationCompleted
            End If
            ' InvokeAsync returns before the service answers; the outcome arrives later through
            ' OnFacturacionDistribuidorOperationCompleted. This array must stay identical in
            ' content and order to the one the blocking FacturacionDistribuidor builds, or the two
            ' forms would send different requests.
            Me.InvokeAsync("FacturacionDistribuidor", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente}, Me.FacturacionDistribuidorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for FacturacionDistribuidor: it wraps the outcome into
        ''' FacturacionDistribuidorCompletedEventArgs and raises FacturacionDistribuidorCompleted.
        ''' </summary>
        Private Sub OnFacturacionDistribuidorOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result and any error are discarded here.
            If (Not (Me.FacturacionDistribuidorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is handed over whole; the event-args type decides which
                ' element it exposes.
                RaiseEvent FacturacionDistribuidorCompleted(Me, New FacturacionDistribuidorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionDirecta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.[Description].SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionDirecta(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal cant1 As Double, ByVal cant2 As Double, ByVal cant3 As Double, ByVal cant4 As Double, ByVal cant5 As Double, ByVal prod1 As Double, ByVal prod2 As Double, ByVal prod3 As Double, ByVal prod4 As Double, ByVal prod5 As Double, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String) As FacturacionXRemision()
            ' Twenty-eight values travel: the fourteen FacturacionDistribuidor sends, in the same
            ' order, then cant1 to cant5, prod1 to prod5, and the strings operador, unidad, sellos
            ' and entrega. The ten numeric slots are Double value types, so each one is written
            ' even when the caller passes 0.
            Dim results() As Object = Me.Invoke("FacturacionDirecta", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, cant1, cant2, cant3, cant4, cant5, prod1, prod2, prod3, prod4, prod5, operador, unidad, sellos, entrega})
            ' Same result type as FacturacionDistribuidor, cast from the first element of the
            ' response.
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FacturacionDirectaAsync(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal cant1 As Double, ByVal cant2 As Double, ByVal cant3 As Double, ByVal cant4 As Double, ByVal cant5 As Double, ByVal prod1 As Double, ByVal prod2 As Double, ByVal prod3 As Double, ByVal prod4 As Double, ByVal prod5 As Double, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String)
            ' Forwards with userState Nothing, keeping all 28 values in the order the blocking
            ' FacturacionDirecta uses.
            Me.FacturacionDirectaAsync(dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, cant1, cant2, cant3, cant4, cant5, prod1, prod2, prod3, prod4, prod5, operador, unidad, sellos, entrega, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FacturacionDirectaAsync(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal cant1 As Double, ByVal cant2 As Double, ByVal cant3 As Double, ByVal cant4 As Double, ByVal cant5 As Double, ByVal prod1 As Double, ByVal prod2 As Double, ByVal prod3 As Double, ByVal prod4 As Double, ByVal prod5 As Double, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal userState As Object)
            ' The field stays set after the first start, so this branch runs at most once per
            ' instance unless the field is cleared elsewhere.
            If (Me.FacturacionDirectaOperationCompleted Is Nothing) Then
                Me.FacturacionDirectaOperationCompleted = AddressOf Me.OnFacturacionDirectaOperationCompleted
            End If
            ' Argument order here must track the blocking FacturacionDirecta exactly; swapping,
            ' for example, cant5 and prod1 would send each value under the other's element.
            Me.InvokeAsync("FacturacionDirecta", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, cant1, cant2, cant3, cant4, cant5, prod1, prod2, prod3, prod4, prod5, operador, unidad, sellos, entrega}, Me.FacturacionDirectaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for FacturacionDirecta, raising FacturacionDirectaCompleted with
        ''' FacturacionDirectaCompletedEventArgs.
        ''' </summary>
        Private Sub OnFacturacionDirectaOperationCompleted(ByVal arg As Object)
            ' Skips all work when FacturacionDirectaCompleted has no handler.
            If (Not (Me.FacturacionDirectaCompletedEvent) Is Nothing) Then
                ' Same cast as in the other completion handlers; arg comes from the base class
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through, so a subscriber must check them before
                ' reading any result from the event args.
                RaiseEvent FacturacionDirectaCompleted(Me, New FacturacionDirectaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionDirectaV2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.[Description].SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionDirectaV2(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal cant1 As Double, ByVal cant2 As Double, ByVal cant3 As Double, ByVal cant4 As Double, ByVal cant5 As Double, ByVal prod1 As Double, ByVal prod2 As Double, ByVal prod3 As Double, ByVal prod4 As Double, ByVal prod5 As Double, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal Fecha As Date) As FacturacionXRemision()
            ' FacturacionDirectaV2 sends the same 28 values as FacturacionDirecta plus Fecha at
            ' the end, 29 in all. Fecha is a Date, a value type, so it cannot be Nothing and a
            ' Date left at its default value is still sent.
            Dim results() As Object = Me.Invoke("FacturacionDirectaV2", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, cant1, cant2, cant3, cant4, cant5, prod1, prod2, prod3, prod4, prod5, operador, unidad, sellos, entrega, Fecha})
            ' Returns the same array type as FacturacionDirecta; only the request differs between
            ' the two.
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FacturacionDirectaV2Async(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal cant1 As Double, ByVal cant2 As Double, ByVal cant3 As Double, ByVal cant4 As Double, ByVal cant5 As Double, ByVal prod1 As Double, ByVal prod2 As Double, ByVal prod3 As Double, ByVal prod4 As Double, ByVal prod5 As Double, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal Fecha As Date)
            ' Forwards with userState Nothing; Fecha stays last so the 29 values line up with the
            ' blocking form.
            Me.FacturacionDirectaV2Async(dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, cant1, cant2, cant3, cant4, cant5, prod1, prod2, prod3, prod4, prod5, operador, unidad, sellos, entrega, Fecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FacturacionDirectaV2Async(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal cant1 As Double, ByVal cant2 As Double, ByVal cant3 As Double, ByVal cant4 As Double, ByVal cant5 As Double, ByVal prod1 As Double, ByVal prod2 As Double, ByVal prod3 As Double, ByVal prod4 As Double, ByVal prod5 As Double, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal Fecha As Date, ByVal userState As Object)
            ' Each operation keeps its own delegate field, so starting FacturacionDirectaV2 does
            ' not touch the FacturacionDirecta one.
            If (Me.FacturacionDirectaV2OperationCompleted Is Nothing) Then
                Me.FacturacionDirectaV2OperationCompleted = AddressOf Me.OnFacturacionDirectaV2OperationCompleted
            End If
            ' Fecha is the 29th element here just as in the blocking FacturacionDirectaV2.
            Me.InvokeAsync("FacturacionDirectaV2", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, cant1, cant2, cant3, cant4, cant5, prod1, prod2, prod3, prod4, prod5, operador, unidad, sellos, entrega, Fecha}, Me.FacturacionDirectaV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for FacturacionDirectaV2, raising FacturacionDirectaV2Completed.
        ''' </summary>
        Private Sub OnFacturacionDirectaV2OperationCompleted(ByVal arg As Object)
            ' FacturacionDirectaV2CompletedEvent is Nothing until a handler is added with
            ' AddHandler or Handles.
            If (Not (Me.FacturacionDirectaV2CompletedEvent) Is Nothing) Then
                ' The base class supplies this object, so the cast holds for calls started through
                ' FacturacionDirectaV2Async.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller's userState reaches the subscriber unchanged through the new event
                ' args.
                RaiseEvent FacturacionDirectaV2Completed(Me, New FacturacionDirectaV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionDirectaV3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.[Description].SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionDirectaV3(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal cant1 As Double, ByVal cant2 As Double, ByVal cant3 As Double, ByVal cant4 As Double, ByVal cant5 As Double, ByVal prod1 As Double, ByVal prod2 As Double, ByVal prod3 As Double, ByVal prod4 As Double, ByVal prod5 As Double, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal Fecha As Date, ByVal frontera As Integer) As FacturacionXRemision()
            ' FacturacionDirectaV3 appends frontera after Fecha, 30 values in all. Since the
            ' request is built purely by position, a parameter added anywhere other than where the
            ' service expects it would shift every value after it into the wrong element.
            Dim results() As Object = Me.Invoke("FacturacionDirectaV3", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, cant1, cant2, cant3, cant4, cant5, prod1, prod2, prod3, prod4, prod5, operador, unidad, sellos, entrega, Fecha, frontera})
            ' The response is cast the same way as in the other FacturacionDirecta operations.
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        '''<remarks/>
        Public Overloads Sub FacturacionDirectaV3Async(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal cant1 As Double, ByVal cant2 As Double, ByVal cant3 As Double, ByVal cant4 As Double, ByVal cant5 As Double, ByVal prod1 As Double, ByVal prod2 As Double, ByVal prod3 As Double, ByVal prod4 As Double, ByVal prod5 As Double, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal Fecha As Date, ByVal frontera As Integer)
            ' Forwards with userState Nothing; frontera sits between Fecha and the user state.
            Me.FacturacionDirectaV3Async(dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, cant1, cant2, cant3, cant4, cant5, prod1, prod2, prod3, prod4, prod5, operador, unidad, sellos, entrega, Fecha, frontera, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FacturacionDirectaV3Async(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal cant1 As Double, ByVal cant2 As Double, ByVal cant3 As Double, ByVal cant4 As Double, ByVal cant5 As Double, ByVal prod1 As Double, ByVal prod2 As Double, ByVal prod3 As Double, ByVal prod4 As Double, ByVal prod5 As Double, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal Fecha As Date, ByVal frontera As Integer, ByVal userState As Object)
            ' Lazily creates the FacturacionDirectaV3 completion delegate on the first
            ' asynchronous start.
            If (Me.FacturacionDirectaV3OperationCompleted Is Nothing) Then
                Me.FacturacionDirectaV3OperationCompleted = AddressOf Me.OnFacturacionDirectaV3OperationCompleted
            End If
            ' The 30-value array must match the blocking FacturacionDirectaV3 element for element.
            Me.InvokeAsync("FacturacionDirectaV3", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, cant1, cant2, cant3, cant4, cant5, prod1, prod2, prod3, prod4, prod5, operador, unidad, sellos, entrega, Fecha, frontera}, Me.FacturacionDirectaV3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for FacturacionDirectaV3, raising FacturacionDirectaV3Completed with
        ''' FacturacionDirectaV3CompletedEventArgs.
        ''' </summary>
        Private Sub OnFacturacionDirectaV3OperationCompleted(ByVal arg As Object)
            ' Nothing here means no handler is attached, so nothing is raised.
            If (Not (Me.FacturacionDirectaV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args in that
                ' order.
                RaiseEvent FacturacionDirectaV3Completed(Me, New FacturacionDirectaV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionConsignacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.[Description].SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturacionConsignacion(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Integer, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal Fecha As Date) As String
            ' This request differs from the Facturacion calls above: intCliente comes second,
            ' right after dallavio, facturar is an Integer instead of a Boolean, the ten quantity
            ' and product slots are absent, and Fecha closes a list of 20 values.
            Dim results() As Object = Me.Invoke("FacturacionConsignacion", New Object() {dallavio, intCliente, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, operador, unidad, sellos, entrega, Fecha})
            ' The result is a single String, not an array; CType converts results(0) directly and
            ' leaves Nothing as Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FacturacionConsignacionAsync(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Integer, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal Fecha As Date)
            ' Forwards with userState Nothing, keeping intCliente in second place.
            Me.FacturacionConsignacionAsync(dallavio, intCliente, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, operador, unidad, sellos, entrega, Fecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FacturacionConsignacionAsync(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Integer, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer, ByVal operador As String, ByVal unidad As String, ByVal sellos As String, ByVal entrega As String, ByVal Fecha As Date, ByVal userState As Object)
            ' Lazily creates the FacturacionConsignacion completion delegate once per instance.
            If (Me.FacturacionConsignacionOperationCompleted Is Nothing) Then
                Me.FacturacionConsignacionOperationCompleted = AddressOf Me.OnFacturacionConsignacionOperationCompleted
            End If
            ' The 20 values go in the same order as in the blocking FacturacionConsignacion, with
            ' the Integer facturar sent as an XML int.
            Me.InvokeAsync("FacturacionConsignacion", New Object() {dallavio, intCliente, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, operador, unidad, sellos, entrega, Fecha}, Me.FacturacionConsignacionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for FacturacionConsignacion;
        ''' FacturacionConsignacionCompletedEventArgs receives the response array whose first
        ''' element is the String result.
        ''' </summary>
        Private Sub OnFacturacionConsignacionOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the returned String is lost.
            If (Not (Me.FacturacionConsignacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets a subscriber match this completion to the start call that
                ' supplied it.
                RaiseEvent FacturacionConsignacionCompleted(Me, New FacturacionConsignacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TADS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.[Description].SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TADS(ByVal dallavio As Integer, ByVal strDescripcion As String) As TADS()
            ' Only two values travel. dallavio comes first, as in every operation of this service.
            Dim results() As Object = Me.Invoke("TADS", New Object() {dallavio, strDescripcion})
            ' The result is an array of the TADS type; inside CType, TADS() names that element
            ' type, not this function.
            Return CType(results(0),TADS())
        End Function
        
        '''<remarks/>
        Public Overloads Sub TADSAsync(ByVal dallavio As Integer, ByVal strDescripcion As String)
            ' Forwards with userState Nothing to the overload that starts the call.
            Me.TADSAsync(dallavio, strDescripcion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TADSAsync(ByVal dallavio As Integer, ByVal strDescripcion As String, ByVal userState As Object)
            ' Lazily creates the TADS completion delegate on the first asynchronous start.
            If (Me.TADSOperationCompleted Is Nothing) Then
                Me.TADSOperationCompleted = AddressOf Me.OnTADSOperationCompleted
            End If
            ' The same two values as the blocking TADS, dallavio then strDescripcion.
            Me.InvokeAsync("TADS", New Object() {dallavio, strDescripcion}, Me.TADSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for TADS, raising TADSCompleted with TADSCompletedEventArgs.
        ''' </summary>
        Private Sub OnTADSOperationCompleted(ByVal arg As Object)
            ' Does nothing when TADSCompleted has no handler.
            If (Not (Me.TADSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged beside the response array.
                RaiseEvent TADSCompleted(Me, New TADSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SIICS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.[Description].SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SIICS(ByVal dallavio As Integer, ByVal strDescripcion As String) As SIICS()
            ' Same request shape as TADS: dallavio followed by the description text.
            Dim results() As Object = Me.Invoke("SIICS", New Object() {dallavio, strDescripcion})
            ' Casts the first response element to an array of SIICS; as with TADS, the operation
            ' and its element type share a name.
            Return CType(results(0),SIICS())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SIICSAsync(ByVal dallavio As Integer, ByVal strDescripcion As String)
            ' Forwards with userState Nothing.
            Me.SIICSAsync(dallavio, strDescripcion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SIICSAsync(ByVal dallavio As Integer, ByVal strDescripcion As String, ByVal userState As Object)
            ' Lazily creates the SIICS completion delegate once per instance.
            If (Me.SIICSOperationCompleted Is Nothing) Then
                Me.SIICSOperationCompleted = AddressOf Me.OnSIICSOperationCompleted
            End If
            ' Sends dallavio and strDescripcion in the same order as the blocking SIICS.
            Me.InvokeAsync("SIICS", New Object() {dallavio, strDescripcion}, Me.SIICSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SIICS, raising SIICSCompleted.
        ''' </summary>
        Private Sub OnSIICSOperationCompleted(ByVal arg As Object)
            ' No handler attached means the SIICS result is dropped.
            If (Not (Me.SIICSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The response array goes into SIICSCompletedEventArgs whole.
                RaiseEvent SIICSCompleted(Me, New SIICSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Cancelacion_Facturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.[Description].SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Cancelacion_Facturas(ByVal dallavio As Integer, ByVal dblfactura As Integer, ByVal strletrafolio As String) As ConsultaCancelacionesFacturas()
            ' Sends three values; dblfactura is declared Integer, so it is written as an XML int
            ' despite its name, and strletrafolio follows it.
            Dim results() As Object = Me.Invoke("Consulta_Cancelacion_Facturas", New Object() {dallavio, dblfactura, strletrafolio})
            ' The result is an array of ConsultaCancelacionesFacturas, a type name that differs
            ' from the operation name.
            Return CType(results(0),ConsultaCancelacionesFacturas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_Cancelacion_FacturasAsync(ByVal dallavio As Integer, ByVal dblfactura As Integer, ByVal strletrafolio As String)
            ' Forwards with userState Nothing, keeping dblfactura an Integer.
            Me.Consulta_Cancelacion_FacturasAsync(dallavio, dblfactura, strletrafolio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_Cancelacion_FacturasAsync(ByVal dallavio As Integer, ByVal dblfactura As Integer, ByVal strletrafolio As String, ByVal userState As Object)
            ' Lazily creates the Consulta_Cancelacion_Facturas completion delegate once per
            ' instance.
            If (Me.Consulta_Cancelacion_FacturasOperationCompleted Is Nothing) Then
                Me.Consulta_Cancelacion_FacturasOperationCompleted = AddressOf Me.OnConsulta_Cancelacion_FacturasOperationCompleted
            End If
            ' The three values travel in the order the blocking Consulta_Cancelacion_Facturas
            ' uses.
            Me.InvokeAsync("Consulta_Cancelacion_Facturas", New Object() {dallavio, dblfactura, strletrafolio}, Me.Consulta_Cancelacion_FacturasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Consulta_Cancelacion_Facturas, raising
        ''' Consulta_Cancelacion_FacturasCompleted.
        ''' </summary>
        Private Sub OnConsulta_Cancelacion_FacturasOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached.
            If (Not (Me.Consulta_Cancelacion_FacturasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is passed through, so a subscriber must check it before reading the
                ' result.
                RaiseEvent Consulta_Cancelacion_FacturasCompleted(Me, New Consulta_Cancelacion_FacturasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcasLlantas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.[Description].SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarcasLlantas(ByVal dallavio As Integer, ByVal descripcion As String) As MarcasLlantas()
            ' Sends dallavio then descripcion, the same two-value shape as TADS and SIICS.
            Dim results() As Object = Me.Invoke("MarcasLlantas", New Object() {dallavio, descripcion})
            ' Casts the first response element to an array of MarcasLlantas, the type that shares
            ' the operation's name.
            Return CType(results(0),MarcasLlantas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub MarcasLlantasAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            ' Forwards with userState Nothing to the overload that takes a user state.
            Me.MarcasLlantasAsync(dallavio, descripcion, Nothing)
        End Sub
        
    End Class
    
End Namespace
