' Wraps a set of remote SOAP operations as typed calls on a partial client class built on the
' inherited SoapHttpClientProtocol plumbing. Each operation follows the same path. A synchronous
' function packs its arguments into an object array in declared order, Invoke sends them as a
' wrapped literal request, and element 0 of the reply is cast to the declared result type. Each
' Async overload instead calls InvokeAsync with a callback delegate cached in a per-operation
' field. A private handler then turns the framework's InvokeCompletedEventArgs into a typed
' completed event, so asynchronous results reach callers only through subscribed event handlers.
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
        ''' Convenience overload that forwards every argument unchanged and passes Nothing as
        ''' userState. The completed event then carries no state, so overlapping consulta_traslado
        ''' calls cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub consulta_trasladoAsync(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno1 As Integer, ByVal intturno2 As Integer, ByVal intturno3 As Integer, ByVal intturno4 As Integer, ByVal numeroremision As String, ByVal maquina As String, ByVal usuario As String, ByVal intactivo As Integer)
            Me.consulta_trasladoAsync(strestacion, datfecha, intturno1, intturno2, intturno3, intturno4, numeroremision, maquina, usuario, intactivo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a consulta_traslado call and returns at once; the outcome arrives later through
        ''' consulta_trasladoCompleted. userState is handed back untouched in the event args, so
        ''' callers can match each completion to its request.
        ''' </summary>
        Public Overloads Sub consulta_trasladoAsync(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno1 As Integer, ByVal intturno2 As Integer, ByVal intturno3 As Integer, ByVal intturno4 As Integer, ByVal numeroremision As String, ByVal maquina As String, ByVal usuario As String, ByVal intactivo As Integer, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call only and stored in
            ' the field; every later call reuses the same instance instead of allocating a new
            ' one.
            If (Me.consulta_trasladoOperationCompleted Is Nothing) Then
                Me.consulta_trasladoOperationCompleted = AddressOf Me.Onconsulta_trasladoOperationCompleted
            End If
            ' The string must equal the operation name the proxy knows, and the array order must
            ' match that operation's parameter list position by position. Invoke maps values by
            ' index, not by name, so swapping two String arguments such as numeroremision and
            ' maquina still compiles but sends each value under the other's element.
            Me.InvokeAsync("consulta_traslado", New Object() {strestacion, datfecha, intturno1, intturno2, intturno3, intturno4, numeroremision, maquina, usuario, intactivo}, Me.consulta_trasladoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback passed to InvokeAsync. It runs once per call when the request ends, whether it
        ''' succeeded, failed or was cancelled, and it is posted through the AsyncOperation that
        ''' InvokeAsync created.
        ''' </summary>
        Private Sub Onconsulta_trasladoOperationCompleted(ByVal arg As Object)
            ' consulta_trasladoCompletedEvent is the hidden backing field that Visual Basic
            ' generates for the event. It is Nothing when no handler is attached, and in that case
            ' the result, including any error, is silently discarded.
            If (Not (Me.consulta_trasladoCompletedEvent) Is Nothing) Then
                ' The cast always holds here because InvokeAsync hands its callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as-is. When Error is set or
                ' the call was cancelled, Results holds no usable data, so handlers must check
                ' those flags before reading the result.
                RaiseEvent consulta_trasladoCompleted(Me, New consulta_trasladoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is the SOAPAction header value, and the namespaces name the request
        ''' and response wrapper elements. Literal use with Wrapped style puts each parameter as a
        ''' child element under one element named after the operation. All of these must match the
        ''' service description exactly, or the server will not route or parse the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/consulta_traslado_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function consulta_traslado_V2(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno1 As Integer, ByVal intturno2 As Integer, ByVal intturno3 As Integer, ByVal intturno4 As Integer, ByVal numeroremision As String, ByVal maquina As String, ByVal usuario As String, ByVal intactivo As Integer, ByVal sellos As String) As clsHojaTraslado()
            ' Invoke blocks the calling thread until the reply arrives. A SOAP fault from the
            ' server surfaces as a SoapException, and a network failure as a WebException; this
            ' method catches neither. The array has eleven entries: the ten consulta_traslado
            ' arguments in the same order, with sellos appended at index 10.
            Dim results() As Object = Me.Invoke("consulta_traslado_V2", New Object() {strestacion, datfecha, intturno1, intturno2, intturno3, intturno4, numeroremision, maquina, usuario, intactivo, sellos})
            ' Element 0 of the reply holds the operation's return value. If the response carries
            ' no array, the element is Nothing and CType of Nothing yields Nothing, so callers
            ' should test the result before indexing it.
            Return CType(results(0),clsHojaTraslado())
        End Function
        
        ''' <summary>
        ''' Forwards to the stateful overload with Nothing as userState, so the
        ''' consulta_traslado_V2Completed event carries no per-call state.
        ''' </summary>
        Public Overloads Sub consulta_traslado_V2Async(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno1 As Integer, ByVal intturno2 As Integer, ByVal intturno3 As Integer, ByVal intturno4 As Integer, ByVal numeroremision As String, ByVal maquina As String, ByVal usuario As String, ByVal intactivo As Integer, ByVal sellos As String)
            Me.consulta_traslado_V2Async(strestacion, datfecha, intturno1, intturno2, intturno3, intturno4, numeroremision, maquina, usuario, intactivo, sellos, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous counterpart of consulta_traslado_V2. It returns immediately, and its
        ''' argument array must keep the same eleven-slot order as the synchronous call.
        ''' </summary>
        Public Overloads Sub consulta_traslado_V2Async(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno1 As Integer, ByVal intturno2 As Integer, ByVal intturno3 As Integer, ByVal intturno4 As Integer, ByVal numeroremision As String, ByVal maquina As String, ByVal usuario As String, ByVal intactivo As Integer, ByVal sellos As String, ByVal userState As Object)
            ' The delegate is created lazily and shared by every later consulta_traslado_V2 call
            ' on this proxy instance.
            If (Me.consulta_traslado_V2OperationCompleted Is Nothing) Then
                Me.consulta_traslado_V2OperationCompleted = AddressOf Me.Onconsulta_traslado_V2OperationCompleted
            End If
            ' An unassigned datfecha is not Nothing but the Date type's minimum value, because
            ' Date is a value type. That value is serialized and sent like any other date.
            Me.InvokeAsync("consulta_traslado_V2", New Object() {strestacion, datfecha, intturno1, intturno2, intturno3, intturno4, numeroremision, maquina, usuario, intactivo, sellos}, Me.consulta_traslado_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for consulta_traslado_V2. It runs once per call, after success,
        ''' failure or cancellation alike.
        ''' </summary>
        Private Sub Onconsulta_traslado_V2OperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached, which also drops any Error
            ' reported for the call.
            If (Not (Me.consulta_traslado_V2CompletedEvent) Is Nothing) Then
                ' The same framework cast as in the other completion handlers; the argument always
                ' comes from InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw result array in the operation-specific event args, whose result is
                ' read from Results and interpreted as a clsHojaTraslado array.
                RaiseEvent consulta_traslado_V2Completed(Me, New consulta_traslado_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction and wrapper names here must match the service's consulta_traslado_V3
        ''' operation. Reusing the V2 attribute values by mistake would route the request to the
        ''' wrong operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/consulta_traslado_V3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function consulta_traslado_V3(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno1 As Integer, ByVal intturno2 As Integer, ByVal intturno3 As Integer, ByVal intturno4 As Integer, ByVal numeroremision As String, ByVal maquina As String, ByVal usuario As String, ByVal intactivo As Integer, ByVal sellos As String, ByVal guardar As Integer) As clsHojaTraslado()
            ' Twelve arguments: the V2 list plus guardar at index 11. Both sellos and guardar
            ' travel as ordinary wrapped elements, a String and an Integer, with no client-side
            ' check on their values.
            Dim results() As Object = Me.Invoke("consulta_traslado_V3", New Object() {strestacion, datfecha, intturno1, intturno2, intturno3, intturno4, numeroremision, maquina, usuario, intactivo, sellos, guardar})
            ' Returns the same element type as the V2 call, so callers can switch between the two
            ' versions without changing how they read the result.
            Return CType(results(0),clsHojaTraslado())
        End Function
        
        ''' <summary>
        ''' Overload without state; it forwards all twelve values plus Nothing as userState.
        ''' </summary>
        Public Overloads Sub consulta_traslado_V3Async(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno1 As Integer, ByVal intturno2 As Integer, ByVal intturno3 As Integer, ByVal intturno4 As Integer, ByVal numeroremision As String, ByVal maquina As String, ByVal usuario As String, ByVal intactivo As Integer, ByVal sellos As String, ByVal guardar As Integer)
            Me.consulta_traslado_V3Async(strestacion, datfecha, intturno1, intturno2, intturno3, intturno4, numeroremision, maquina, usuario, intactivo, sellos, guardar, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts consulta_traslado_V3 without blocking. The outcome, including any
        ''' SoapException-style fault, is reported through consulta_traslado_V3Completed instead of
        ''' being thrown to the caller.
        ''' </summary>
        Public Overloads Sub consulta_traslado_V3Async(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno1 As Integer, ByVal intturno2 As Integer, ByVal intturno3 As Integer, ByVal intturno4 As Integer, ByVal numeroremision As String, ByVal maquina As String, ByVal usuario As String, ByVal intactivo As Integer, ByVal sellos As String, ByVal guardar As Integer, ByVal userState As Object)
            If (Me.consulta_traslado_V3OperationCompleted Is Nothing) Then
                Me.consulta_traslado_V3OperationCompleted = AddressOf Me.Onconsulta_traslado_V3OperationCompleted
            End If
            ' The array order here must stay identical to the one in the synchronous
            ' consulta_traslado_V3. If the two drift apart, the sync and async paths will send
            ' different requests for the same arguments.
            Me.InvokeAsync("consulta_traslado_V3", New Object() {strestacion, datfecha, intturno1, intturno2, intturno3, intturno4, numeroremision, maquina, usuario, intactivo, sellos, guardar}, Me.consulta_traslado_V3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous V3 request ends. It checks for handlers and then raises the
        ''' typed event.
        ''' </summary>
        Private Sub Onconsulta_traslado_V3OperationCompleted(ByVal arg As Object)
            ' The hidden event backing field is Nothing until a handler is added, so calls started
            ' with no subscriber finish with no visible effect.
            If (Not (Me.consulta_traslado_V3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through unchanged, leaving all error handling to the
                ' subscriber.
                RaiseEvent consulta_traslado_V3Completed(Me, New consulta_traslado_V3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal mapping for consulta_Denominaciones. The request element's children are
        ''' strEstacion, datfecha, strturno and strtipo, in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/consulta_Denominaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function consulta_Denominaciones(ByVal strEstacion As String, ByVal datfecha As Date, ByVal strturno As String, ByVal strtipo As String) As clsConsultaDenominaciones()
            ' A four-slot array: index 0 is strEstacion, 1 is datfecha, 2 is strturno and 3 is
            ' strtipo. Because strturno and strtipo are both strings, swapping them would compile
            ' and send each value under the other's element.
            Dim results() As Object = Me.Invoke("consulta_Denominaciones", New Object() {strEstacion, datfecha, strturno, strtipo})
            ' The cast succeeds only if the reply deserializes to a clsConsultaDenominaciones
            ' array; a missing result comes back as Nothing.
            Return CType(results(0),clsConsultaDenominaciones())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing userState; the matching completed event then has no UserState to
        ''' tell calls apart.
        ''' </summary>
        Public Overloads Sub consulta_DenominacionesAsync(ByVal strEstacion As String, ByVal datfecha As Date, ByVal strturno As String, ByVal strtipo As String)
            Me.consulta_DenominacionesAsync(strEstacion, datfecha, strturno, strtipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of consulta_Denominaciones. It caches the callback delegate on the
        ''' first call, then hands the work to InvokeAsync.
        ''' </summary>
        Public Overloads Sub consulta_DenominacionesAsync(ByVal strEstacion As String, ByVal datfecha As Date, ByVal strturno As String, ByVal strtipo As String, ByVal userState As Object)
            If (Me.consulta_DenominacionesOperationCompleted Is Nothing) Then
                Me.consulta_DenominacionesOperationCompleted = AddressOf Me.Onconsulta_DenominacionesOperationCompleted
            End If
            ' The argument order mirrors the synchronous method so that both paths produce the
            ' same request.
            Me.InvokeAsync("consulta_Denominaciones", New Object() {strEstacion, datfecha, strturno, strtipo}, Me.consulta_DenominacionesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the framework completion into consulta_DenominacionesCompleted, but only when
        ''' someone is listening.
        ''' </summary>
        Private Sub Onconsulta_DenominacionesOperationCompleted(ByVal arg As Object)
            ' A check on the Visual Basic-generated backing field of the event; Nothing means no
            ' handler is attached.
            If (Not (Me.consulta_DenominacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through raw; the typed event args decide how to expose it.
                RaiseEvent consulta_DenominacionesCompleted(Me, New consulta_DenominacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SOAP mapping for colectas_despachador_horario. Unlike most operations here, its first
        ''' parameter is the date, not the station.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/colectas_despachador_horario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function colectas_despachador_horario(ByVal datfecha As Date, ByVal strhorario As String, ByVal strestacion As String, ByVal intTPV As Integer) As clscolectas_Despachador()
            ' The order is datfecha, strhorario, strestacion, intTPV. This differs from
            ' consulta_Denominaciones, where the station comes first, so arguments cannot be
            ' copied blindly between the two calls.
            Dim results() As Object = Me.Invoke("colectas_despachador_horario", New Object() {datfecha, strhorario, strestacion, intTPV})
            ' Returns the deserialized clscolectas_Despachador array, or Nothing when the reply
            ' holds no array.
            Return CType(results(0),clscolectas_Despachador())
        End Function
        
        ''' <summary>
        ''' Forwards to the stateful overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub colectas_despachador_horarioAsync(ByVal datfecha As Date, ByVal strhorario As String, ByVal strestacion As String, ByVal intTPV As Integer)
            Me.colectas_despachador_horarioAsync(datfecha, strhorario, strestacion, intTPV, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of colectas_despachador_horario. Any error is delivered in the
        ''' completed event's Error property instead of being thrown.
        ''' </summary>
        Public Overloads Sub colectas_despachador_horarioAsync(ByVal datfecha As Date, ByVal strhorario As String, ByVal strestacion As String, ByVal intTPV As Integer, ByVal userState As Object)
            If (Me.colectas_despachador_horarioOperationCompleted Is Nothing) Then
                Me.colectas_despachador_horarioOperationCompleted = AddressOf Me.Oncolectas_despachador_horarioOperationCompleted
            End If
            ' The four values are packed in the same order as the synchronous call.
            Me.InvokeAsync("colectas_despachador_horario", New Object() {datfecha, strhorario, strestacion, intTPV}, Me.colectas_despachador_horarioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback; it raises colectas_despachador_horarioCompleted when handlers
        ''' exist.
        ''' </summary>
        Private Sub Oncolectas_despachador_horarioOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the call's result and any failure are both dropped.
            If (Not (Me.colectas_despachador_horarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards every field of the framework args into the typed args without
                ' inspecting them.
                RaiseEvent colectas_despachador_horarioCompleted(Me, New colectas_despachador_horarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal mapping for Colectas_Turno, whose SOAPAction and element name begin with
        ''' a capital C. The case must match the service exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Colectas_Turno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Colectas_Turno(ByVal datFecha As Date, ByVal strhorario As String, ByVal strEstacion As String, ByVal consulta_folio As Integer, ByVal Despachador As String, ByVal intTPV As Integer) As clsColecta_turno()
            ' Six arguments in order: datFecha, strhorario, strEstacion, consulta_folio,
            ' Despachador, intTPV. The two Integer slots, indexes 3 and 5, can be swapped without
            ' any compile error.
            Dim results() As Object = Me.Invoke("Colectas_Turno", New Object() {datFecha, strhorario, strEstacion, consulta_folio, Despachador, intTPV})
            ' Casts the first reply element to a clsColecta_turno array.
            Return CType(results(0),clsColecta_turno())
        End Function
        
        ''' <summary>
        ''' Overload without state; the completed event's UserState will be Nothing.
        ''' </summary>
        Public Overloads Sub Colectas_TurnoAsync(ByVal datFecha As Date, ByVal strhorario As String, ByVal strEstacion As String, ByVal consulta_folio As Integer, ByVal Despachador As String, ByVal intTPV As Integer)
            Me.Colectas_TurnoAsync(datFecha, strhorario, strEstacion, consulta_folio, Despachador, intTPV, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of Colectas_Turno with a caller-supplied userState that comes back
        ''' unchanged in the completion event.
        ''' </summary>
        Public Overloads Sub Colectas_TurnoAsync(ByVal datFecha As Date, ByVal strhorario As String, ByVal strEstacion As String, ByVal consulta_folio As Integer, ByVal Despachador As String, ByVal intTPV As Integer, ByVal userState As Object)
            ' A lazily created, reused callback delegate, following the same pattern as every
            ' other operation here.
            If (Me.Colectas_TurnoOperationCompleted Is Nothing) Then
                Me.Colectas_TurnoOperationCompleted = AddressOf Me.OnColectas_TurnoOperationCompleted
            End If
            ' The slot order must stay in step with the synchronous Colectas_Turno array.
            Me.InvokeAsync("Colectas_Turno", New Object() {datFecha, strhorario, strEstacion, consulta_folio, Despachador, intTPV}, Me.Colectas_TurnoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of an asynchronous Colectas_Turno call.
        ''' </summary>
        Private Sub OnColectas_TurnoOperationCompleted(ByVal arg As Object)
            ' Nothing in the event backing field means the completion is ignored.
            If (Not (Me.Colectas_TurnoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState into
                ' Colectas_TurnoCompletedEventArgs.
                RaiseEvent Colectas_TurnoCompleted(Me, New Colectas_TurnoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' consultas_colectas_turno_x returns a single String rather than an array of records.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/consultas_colectas_turno_x", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function consultas_colectas_turno_x(ByVal strEstacion As String, ByVal datFecha As Date, ByVal turno As Integer) As String
            ' Three arguments: strEstacion, datFecha and turno. For example, a turno of 2 is sent
            ' as the element text 2 inside the turno child element.
            Dim results() As Object = Me.Invoke("consultas_colectas_turno_x", New Object() {strEstacion, datFecha, turno})
            ' CType to String. A missing return element yields Nothing rather than an empty
            ' string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload that takes a userState, passing Nothing.
        ''' </summary>
        Public Overloads Sub consultas_colectas_turno_xAsync(ByVal strEstacion As String, ByVal datFecha As Date, ByVal turno As Integer)
            Me.consultas_colectas_turno_xAsync(strEstacion, datFecha, turno, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts consultas_colectas_turno_x asynchronously; the String result arrives through the
        ''' completed event.
        ''' </summary>
        Public Overloads Sub consultas_colectas_turno_xAsync(ByVal strEstacion As String, ByVal datFecha As Date, ByVal turno As Integer, ByVal userState As Object)
            If (Me.consultas_colectas_turno_xOperationCompleted Is Nothing) Then
                Me.consultas_colectas_turno_xOperationCompleted = AddressOf Me.Onconsultas_colectas_turno_xOperationCompleted
            End If
            ' The array must keep the same three-slot order as the synchronous call.
            Me.InvokeAsync("consultas_colectas_turno_x", New Object() {strEstacion, datFecha, turno}, Me.consultas_colectas_turno_xOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for consultas_colectas_turno_x.
        ''' </summary>
        Private Sub Onconsultas_colectas_turno_xOperationCompleted(ByVal arg As Object)
            ' Raises the event only when at least one handler is attached.
            If (Not (Me.consultas_colectas_turno_xCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array, whose element 0 is the String
                ' result on success.
                RaiseEvent consultas_colectas_turno_xCompleted(Me, New consultas_colectas_turno_xCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The V2 operation adds one parameter, tipo, and has its own SOAPAction, so it is a
        ''' separate server operation rather than an overload of the first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/consultas_colectas_turno_x_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function consultas_colectas_turno_x_V2(ByVal strEstacion As String, ByVal datFecha As Date, ByVal turno As Integer, ByVal tipo As String) As String
            ' Four slots, with tipo appended at index 3 after the three arguments of the original
            ' operation.
            Dim results() As Object = Me.Invoke("consultas_colectas_turno_x_V2", New Object() {strEstacion, datFecha, turno, tipo})
            ' Returns the String result, or Nothing if the reply carries none.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without state that forwards to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub consultas_colectas_turno_x_V2Async(ByVal strEstacion As String, ByVal datFecha As Date, ByVal turno As Integer, ByVal tipo As String)
            Me.consultas_colectas_turno_x_V2Async(strEstacion, datFecha, turno, tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous V2 call. Its delegate field is separate from the non-V2 operation's, so the
        ''' two complete through different events.
        ''' </summary>
        Public Overloads Sub consultas_colectas_turno_x_V2Async(ByVal strEstacion As String, ByVal datFecha As Date, ByVal turno As Integer, ByVal tipo As String, ByVal userState As Object)
            If (Me.consultas_colectas_turno_x_V2OperationCompleted Is Nothing) Then
                Me.consultas_colectas_turno_x_V2OperationCompleted = AddressOf Me.Onconsultas_colectas_turno_x_V2OperationCompleted
            End If
            ' Slot order: strEstacion, datFecha, turno, tipo, matching the synchronous V2 method.
            Me.InvokeAsync("consultas_colectas_turno_x_V2", New Object() {strEstacion, datFecha, turno, tipo}, Me.consultas_colectas_turno_x_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework completion for the V2 operation into its own typed event.
        ''' </summary>
        Private Sub Onconsultas_colectas_turno_x_V2OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the result is discarded.
            If (Not (Me.consultas_colectas_turno_x_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds consultas_colectas_turno_x_V2CompletedEventArgs from the four framework
                ' values.
                RaiseEvent consultas_colectas_turno_x_V2Completed(Me, New consultas_colectas_turno_x_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal mapping for Reporte_Poliza, which takes five parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reporte_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reporte_Poliza(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal NombreReporte As String, ByVal NombreEstacion As String) As clsReportePoliza()
            ' Order: Estacion, intPeriodo, strPoliza, NombreReporte, NombreEstacion. Four of the
            ' five are strings, so a positional mix-up would not be caught by the compiler.
            Dim results() As Object = Me.Invoke("Reporte_Poliza", New Object() {Estacion, intPeriodo, strPoliza, NombreReporte, NombreEstacion})
            ' Casts element 0 to a clsReportePoliza array.
            Return CType(results(0),clsReportePoliza())
        End Function
        
        ''' <summary>
        ''' Convenience overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Reporte_PolizaAsync(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal NombreReporte As String, ByVal NombreEstacion As String)
            Me.Reporte_PolizaAsync(Estacion, intPeriodo, strPoliza, NombreReporte, NombreEstacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts Reporte_Poliza asynchronously; any fault is reported through the event's Error
        ''' property.
        ''' </summary>
        Public Overloads Sub Reporte_PolizaAsync(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal NombreReporte As String, ByVal NombreEstacion As String, ByVal userState As Object)
            If (Me.Reporte_PolizaOperationCompleted Is Nothing) Then
                Me.Reporte_PolizaOperationCompleted = AddressOf Me.OnReporte_PolizaOperationCompleted
            End If
            ' The five values go in the same order as in the synchronous Reporte_Poliza.
            Me.InvokeAsync("Reporte_Poliza", New Object() {Estacion, intPeriodo, strPoliza, NombreReporte, NombreEstacion}, Me.Reporte_PolizaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for Reporte_Poliza.
        ''' </summary>
        Private Sub OnReporte_PolizaOperationCompleted(ByVal arg As Object)
            ' Raises nothing when the event has no handlers.
            If (Not (Me.Reporte_PolizaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw framework values into Reporte_PolizaCompletedEventArgs.
                RaiseEvent Reporte_PolizaCompleted(Me, New Reporte_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal mapping for Reporte_Desglose_Deposito, whose only parameter is named
        ''' id_desgloce.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reporte_Desglose_Deposito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reporte_Desglose_Deposito(ByVal id_desgloce As Integer) As clsReporteDesgloce()
            ' A one-element array holding the Integer id. With a value of 0 the request is still
            ' sent, because there is no client-side check.
            Dim results() As Object = Me.Invoke("Reporte_Desglose_Deposito", New Object() {id_desgloce})
            ' Casts the reply to a clsReporteDesgloce array; a missing result gives Nothing.
            Return CType(results(0),clsReporteDesgloce())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Reporte_Desglose_DepositoAsync(ByVal id_desgloce As Integer)
            Me.Reporte_Desglose_DepositoAsync(id_desgloce, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of Reporte_Desglose_Deposito using the lazily cached callback
        ''' delegate.
        ''' </summary>
        Public Overloads Sub Reporte_Desglose_DepositoAsync(ByVal id_desgloce As Integer, ByVal userState As Object)
            If (Me.Reporte_Desglose_DepositoOperationCompleted Is Nothing) Then
                Me.Reporte_Desglose_DepositoOperationCompleted = AddressOf Me.OnReporte_Desglose_DepositoOperationCompleted
            End If
            ' The single id is wrapped in an array because InvokeAsync always takes parameters as
            ' an object array.
            Me.InvokeAsync("Reporte_Desglose_Deposito", New Object() {id_desgloce}, Me.Reporte_Desglose_DepositoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Reporte_Desglose_DepositoCompleted when the asynchronous call ends.
        ''' </summary>
        Private Sub OnReporte_Desglose_DepositoOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when there are no subscribers.
            If (Not (Me.Reporte_Desglose_DepositoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands all four framework values to the typed event args.
                RaiseEvent Reporte_Desglose_DepositoCompleted(Me, New Reporte_Desglose_DepositoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal mapping for qrySIO8_Rep_ListadoNotasCondensado, which takes ten
        ''' parameters, including two separate pairs of dates.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Rep_ListadoNotasCondensado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Rep_ListadoNotasCondensado(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date) As clsqrySIO8_Rep_ListadoNotasCondensado()
            ' Indexes 5 and 6 carry fechaini and fechafin, and indexes 8 and 9 carry fecha_inicial
            ' and fecha_final. Both pairs are sent as given, and any of the four Date slots could
            ' be swapped without a compile error.
            Dim results() As Object = Me.Invoke("qrySIO8_Rep_ListadoNotasCondensado", New Object() {Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fecha_inicial, fecha_final})
            ' The result type is shared with the XDIA variant below; only the operation name
            ' differs.
            Return CType(results(0),clsqrySIO8_Rep_ListadoNotasCondensado())
        End Function
        
        ''' <summary>
        ''' Forwards all ten values and Nothing as userState.
        ''' </summary>
        Public Overloads Sub qrySIO8_Rep_ListadoNotasCondensadoAsync(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date)
            Me.qrySIO8_Rep_ListadoNotasCondensadoAsync(Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fecha_inicial, fecha_final, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the condensed listing query. The ten values travel in the same
        ''' order as the synchronous call.
        ''' </summary>
        Public Overloads Sub qrySIO8_Rep_ListadoNotasCondensadoAsync(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal userState As Object)
            ' The delegate is created on the first use and then reused.
            If (Me.qrySIO8_Rep_ListadoNotasCondensadoOperationCompleted Is Nothing) Then
                Me.qrySIO8_Rep_ListadoNotasCondensadoOperationCompleted = AddressOf Me.OnqrySIO8_Rep_ListadoNotasCondensadoOperationCompleted
            End If
            ' Delivers the outcome through qrySIO8_Rep_ListadoNotasCondensadoCompleted.
            Me.InvokeAsync("qrySIO8_Rep_ListadoNotasCondensado", New Object() {Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fecha_inicial, fecha_final}, Me.qrySIO8_Rep_ListadoNotasCondensadoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the condensed listing query.
        ''' </summary>
        Private Sub OnqrySIO8_Rep_ListadoNotasCondensadoOperationCompleted(ByVal arg As Object)
            ' With no handler attached, both the result and any error are dropped.
            If (Not (Me.qrySIO8_Rep_ListadoNotasCondensadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw framework values in the operation's typed event args.
                RaiseEvent qrySIO8_Rep_ListadoNotasCondensadoCompleted(Me, New qrySIO8_Rep_ListadoNotasCondensadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The same ten parameters as the condensed listing, but a different SOAPAction and wrapper
        ''' element, so the server treats it as a distinct operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Rep_ListadoNotasCondensadoXDIA", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Rep_ListadoNotasCondensadoXDIA(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date) As clsqrySIO8_Rep_ListadoNotasCondensado()
            ' The argument order is identical to qrySIO8_Rep_ListadoNotasCondensado, so callers
            ' can pass the same values to either operation.
            Dim results() As Object = Me.Invoke("qrySIO8_Rep_ListadoNotasCondensadoXDIA", New Object() {Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fecha_inicial, fecha_final})
            ' Returns the same clsqrySIO8_Rep_ListadoNotasCondensado array type as the non-XDIA
            ' query.
            Return CType(results(0),clsqrySIO8_Rep_ListadoNotasCondensado())
        End Function
        
        ''' <summary>
        ''' Convenience overload with no userState.
        ''' </summary>
        Public Overloads Sub qrySIO8_Rep_ListadoNotasCondensadoXDIAAsync(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date)
            ' Forwards all ten values and passes Nothing as userState to the overload that takes a
            ' state object.
            Me.qrySIO8_Rep_ListadoNotasCondensadoXDIAAsync(Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fecha_inicial, fecha_final, Nothing)
        End Sub
        
    End Class
    
End Namespace
