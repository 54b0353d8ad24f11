' Client-side SOAP proxy calls for a remote XML web service, where each remote operation is
' offered as a blocking function plus an event-based asynchronous pair. A blocking function packs
' its arguments into an object array in declaration order, sends them through Invoke as a
' document-literal, wrapped request, and converts the first element of the returned array. A short
' async overload only forwards Nothing as the user state to the full overload. The full overload
' creates the operation's callback delegate on first use, keeps it in a per-instance field, and
' starts InvokeAsync. When the call ends, the matching private handler wraps the outcome in typed
' event args and raises the Completed event, but only if something is subscribed.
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
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Guardar_colecta_FinTurnoAsync(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intFINturno As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer, ByVal montocorte As Decimal, ByVal montocolectas As Decimal, ByVal intTurno As Integer)
            ' Forwards with Nothing as userState, so the Completed event's UserState will be
            ' Nothing and the caller cannot tell overlapping calls of this operation apart by
            ' state.
            Me.qrySIO8_Guardar_colecta_FinTurnoAsync(idcolecta, strEstacion, datFecha, intFINturno, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV, montocorte, montocolectas, intTurno, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Guardar_colecta_FinTurnoAsync(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intFINturno As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer, ByVal montocorte As Decimal, ByVal montocolectas As Decimal, ByVal intTurno As Integer, ByVal userState As Object)
            ' The callback delegate is built once per proxy instance and then reused for every
            ' later async call of this operation, instead of a new delegate being allocated on
            ' each call.
            If (Me.qrySIO8_Guardar_colecta_FinTurnoOperationCompleted Is Nothing) Then
                ' The delegate points at the private handler below, which turns the raw completion
                ' object into this operation's Completed event.
                Me.qrySIO8_Guardar_colecta_FinTurnoOperationCompleted = AddressOf Me.OnqrySIO8_Guardar_colecta_FinTurnoOperationCompleted
            End If
            ' The operation name must match a method on this class that carries a
            ' SoapDocumentMethodAttribute, because the protocol reads the SOAP action and
            ' namespaces from that method's metadata. The 14 arguments must stay in the same order
            ' as that method's parameters, since they are bound by position. Here intFolioCorte is
            ' sent as an Integer.
            Me.InvokeAsync("qrySIO8_Guardar_colecta_FinTurno", New Object() {idcolecta, strEstacion, datFecha, intFINturno, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV, montocorte, montocolectas, intTurno}, Me.qrySIO8_Guardar_colecta_FinTurnoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether it succeeded, failed or was cancelled;
        ''' InvokeAsync posts it through the synchronization context captured when the call started.
        ''' </summary>
        Private Sub OnqrySIO8_Guardar_colecta_FinTurnoOperationCompleted(ByVal arg As Object)
            ' qrySIO8_Guardar_colecta_FinTurnoCompletedEvent is the implicit backing field VB
            ' creates for the event. When it is Nothing nobody is listening, so the result,
            ' including any error, is silently dropped.
            If (Not (Me.qrySIO8_Guardar_colecta_FinTurnoCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands this handler an InvokeCompletedEventArgs boxed as
                ' Object, so the cast recovers Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed through unchanged. Any server or transport
                ' failure arrives in Error instead of being thrown here.
                RaiseEvent qrySIO8_Guardar_colecta_FinTurnoCompleted(Me, New qrySIO8_Guardar_colecta_FinTurnoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Guardar_colecta_FinTurno_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Guardar_colecta_FinTurno_V2(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intFINturno As Integer, ByVal intFolioCorte As String, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer, ByVal montocorte As Decimal, ByVal montocolectas As Decimal, ByVal intTurno As Integer) As String
            ' Blocking call that waits for the HTTP response. A SOAP fault or transport failure
            ' surfaces as an exception from Invoke rather than as a return value. In this V2 call
            ' intFolioCorte is a String, unlike the Integer the non-V2 async overloads above
            ' accept.
            Dim results() As Object = Me.Invoke("qrySIO8_Guardar_colecta_FinTurno_V2", New Object() {idcolecta, strEstacion, datFecha, intFINturno, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV, montocorte, montocolectas, intTurno})
            ' With wrapped parameters the service's single return value is element 0. Under Option
            ' Strict Off, CType turns a Nothing result into a Nothing String rather than failing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Guardar_colecta_FinTurno_V2Async(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intFINturno As Integer, ByVal intFolioCorte As String, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer, ByVal montocorte As Decimal, ByVal montocolectas As Decimal, ByVal intTurno As Integer)
            ' Same forwarding as the non-V2 overload, with the extra userState set to Nothing.
            Me.qrySIO8_Guardar_colecta_FinTurno_V2Async(idcolecta, strEstacion, datFecha, intFINturno, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV, montocorte, montocolectas, intTurno, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Guardar_colecta_FinTurno_V2Async(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intFINturno As Integer, ByVal intFolioCorte As String, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer, ByVal montocorte As Decimal, ByVal montocolectas As Decimal, ByVal intTurno As Integer, ByVal userState As Object)
            ' This is a separate delegate field from the non-V2 one, so the two operations never
            ' share a completion handler.
            If (Me.qrySIO8_Guardar_colecta_FinTurno_V2OperationCompleted Is Nothing) Then
                ' The delegate is bound here to the V2 handler so that V2 completions raise the V2
                ' event.
                Me.qrySIO8_Guardar_colecta_FinTurno_V2OperationCompleted = AddressOf Me.OnqrySIO8_Guardar_colecta_FinTurno_V2OperationCompleted
            End If
            ' This sends the same 14-element array layout that the blocking V2 function builds, so
            ' both paths reach the server with identical parameter positions.
            Me.InvokeAsync("qrySIO8_Guardar_colecta_FinTurno_V2", New Object() {idcolecta, strEstacion, datFecha, intFINturno, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV, montocorte, montocolectas, intTurno}, Me.qrySIO8_Guardar_colecta_FinTurno_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This mirrors the non-V2 handler, but it reports through the V2 Completed event.
        ''' </summary>
        Private Sub OnqrySIO8_Guardar_colecta_FinTurno_V2OperationCompleted(ByVal arg As Object)
            ' When there are no subscribers, the completed call has no observable effect on the
            ' client.
            If (Not (Me.qrySIO8_Guardar_colecta_FinTurno_V2CompletedEvent) Is Nothing) Then
                ' The Object argument is cast back to InvokeCompletedEventArgs, which InvokeAsync
                ' always supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the typed args class differs from the other handlers; it receives the
                ' untouched Results array, from which element 0 is the service's string reply.
                RaiseEvent qrySIO8_Guardar_colecta_FinTurno_V2Completed(Me, New qrySIO8_Guardar_colecta_FinTurno_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Guarda_colecta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Guarda_colecta(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intDispensario As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer) As String
            ' This is an 11-element array: station, date, dispensario, folio, despachador, amount,
            ' activo, machine, version and TPV follow idcolecta in this exact order, and
            ' reordering them would send values to the wrong SOAP elements.
            Dim results() As Object = Me.Invoke("qrySIO8_Guarda_colecta", New Object() {idcolecta, strEstacion, datFecha, intDispensario, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV})
            ' The reply is read as element 0 and converted to String; a reply of a different
            ' runtime type would make CType throw.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Guarda_colectaAsync(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intDispensario As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer)
            ' This gives Guarda_colecta async calls a default state of Nothing.
            Me.qrySIO8_Guarda_colectaAsync(idcolecta, strEstacion, datFecha, intDispensario, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Guarda_colectaAsync(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intDispensario As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer, ByVal userState As Object)
            ' Lazy creation of the delegate means that concurrent first calls from different
            ' threads could each assign it, which is harmless because every assignment produces an
            ' equivalent delegate.
            If (Me.qrySIO8_Guarda_colectaOperationCompleted Is Nothing) Then
                ' The handler named here is the one that raises qrySIO8_Guarda_colectaCompleted.
                Me.qrySIO8_Guarda_colectaOperationCompleted = AddressOf Me.OnqrySIO8_Guarda_colectaOperationCompleted
            End If
            ' The argument order is identical to the blocking qrySIO8_Guarda_colecta, so an edit
            ' to one array must be repeated in the other.
            Me.InvokeAsync("qrySIO8_Guarda_colecta", New Object() {idcolecta, strEstacion, datFecha, intDispensario, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV}, Me.qrySIO8_Guarda_colectaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This receives the outcome of qrySIO8_Guarda_colecta calls started through InvokeAsync.
        ''' </summary>
        Private Sub OnqrySIO8_Guarda_colectaOperationCompleted(ByVal arg As Object)
            ' The check on the event's backing field avoids building event args that nobody would
            ' read.
            If (Not (Me.qrySIO8_Guarda_colectaCompletedEvent) Is Nothing) Then
                ' The cast from Object to InvokeCompletedEventArgs is a plain downcast of the
                ' object that InvokeAsync passes in.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the context InvokeAsync posted to, so handlers can touch
                ' objects owned by the thread that started the call.
                RaiseEvent qrySIO8_Guarda_colectaCompleted(Me, New qrySIO8_Guarda_colectaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Guarda_colecta_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Guarda_colecta_V2(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intDispensario As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer, ByVal propios As Decimal, ByVal filiales As Decimal) As String
            ' V2 appends propios and filiales as elements 11 and 12 of a 13-element array, after
            ' the same 11 values that qrySIO8_Guarda_colecta sends.
            Dim results() As Object = Me.Invoke("qrySIO8_Guarda_colecta_V2", New Object() {idcolecta, strEstacion, datFecha, intDispensario, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV, propios, filiales})
            ' As with the other string replies, the answer is element 0 and becomes Nothing when
            ' the service returns no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Guarda_colecta_V2Async(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intDispensario As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer, ByVal propios As Decimal, ByVal filiales As Decimal)
            ' This forwards all 13 values plus a Nothing state to the full overload.
            Me.qrySIO8_Guarda_colecta_V2Async(idcolecta, strEstacion, datFecha, intDispensario, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV, propios, filiales, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Guarda_colecta_V2Async(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intDispensario As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer, ByVal propios As Decimal, ByVal filiales As Decimal, ByVal userState As Object)
            ' The delegate field is distinct from the non-V2 Guarda_colecta one, so completions of
            ' the two versions are kept apart.
            If (Me.qrySIO8_Guarda_colecta_V2OperationCompleted Is Nothing) Then
                ' This wires V2 completions to their own handler.
                Me.qrySIO8_Guarda_colecta_V2OperationCompleted = AddressOf Me.OnqrySIO8_Guarda_colecta_V2OperationCompleted
            End If
            ' propios and filiales must remain the last two entries to match the V2 method's
            ' parameter positions.
            Me.InvokeAsync("qrySIO8_Guarda_colecta_V2", New Object() {idcolecta, strEstacion, datFecha, intDispensario, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV, propios, filiales}, Me.qrySIO8_Guarda_colecta_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handles the end of an async qrySIO8_Guarda_colecta_V2 call.
        ''' </summary>
        Private Sub OnqrySIO8_Guarda_colecta_V2OperationCompleted(ByVal arg As Object)
            ' Without subscribers the call's outcome is discarded.
            If (Not (Me.qrySIO8_Guarda_colecta_V2CompletedEvent) Is Nothing) Then
                ' The cast recovers the standard completion data from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied as they are, so a listener has to
                ' check Error before reading the result.
                RaiseEvent qrySIO8_Guarda_colecta_V2Completed(Me, New qrySIO8_Guarda_colecta_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Guarda_colecta_manual", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Guarda_colecta_manual(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intDispensario As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer) As String
            ' This builds the same 11-element layout as qrySIO8_Guarda_colecta but targets the
            ' separate remote operation named qrySIO8_Guarda_colecta_manual.
            Dim results() As Object = Me.Invoke("qrySIO8_Guarda_colecta_manual", New Object() {idcolecta, strEstacion, datFecha, intDispensario, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV})
            ' The string reply is taken from element 0 of the results array.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Guarda_colecta_manualAsync(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intDispensario As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer)
            ' This supplies Nothing as userState to the full manual overload.
            Me.qrySIO8_Guarda_colecta_manualAsync(idcolecta, strEstacion, datFecha, intDispensario, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Guarda_colecta_manualAsync(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intDispensario As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer, ByVal userState As Object)
            ' The delegate is created once per instance for manual Guarda_colecta calls.
            If (Me.qrySIO8_Guarda_colecta_manualOperationCompleted Is Nothing) Then
                ' This binds the callback to the manual operation's handler.
                Me.qrySIO8_Guarda_colecta_manualOperationCompleted = AddressOf Me.OnqrySIO8_Guarda_colecta_manualOperationCompleted
            End If
            ' The operation name string and the array order must both agree with the blocking
            ' manual function.
            Me.InvokeAsync("qrySIO8_Guarda_colecta_manual", New Object() {idcolecta, strEstacion, datFecha, intDispensario, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV}, Me.qrySIO8_Guarda_colecta_manualOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This receives completions of qrySIO8_Guarda_colecta_manual.
        ''' </summary>
        Private Sub OnqrySIO8_Guarda_colecta_manualOperationCompleted(ByVal arg As Object)
            ' The event is skipped when no handler is attached.
            If (Not (Me.qrySIO8_Guarda_colecta_manualCompletedEvent) Is Nothing) Then
                ' The completion object is cast to InvokeCompletedEventArgs before its fields are
                ' read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This wraps the results for the manual operation's Completed event.
                RaiseEvent qrySIO8_Guarda_colecta_manualCompleted(Me, New qrySIO8_Guarda_colecta_manualCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstaActivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstaActivo() As Boolean
            ' New Object(-1) {} is an empty array, since an upper bound of -1 gives zero elements,
            ' and this matches EstaActivo taking no parameters.
            Dim results() As Object = Me.Invoke("EstaActivo", New Object(-1) {})
            ' Under Option Strict Off, a Nothing reply converts to False, so a missing value reads
            ' the same as "not active".
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EstaActivoAsync()
            ' This calls the parameterless async path with Nothing as userState.
            Me.EstaActivoAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EstaActivoAsync(ByVal userState As Object)
            ' The EstaActivo callback delegate is created on the first async call only.
            If (Me.EstaActivoOperationCompleted Is Nothing) Then
                ' This points the callback at OnEstaActivoOperationCompleted.
                Me.EstaActivoOperationCompleted = AddressOf Me.OnEstaActivoOperationCompleted
            End If
            ' This sends the same empty argument array as the blocking call.
            Me.InvokeAsync("EstaActivo", New Object(-1) {}, Me.EstaActivoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handles the end of an async EstaActivo call.
        ''' </summary>
        Private Sub OnEstaActivoOperationCompleted(ByVal arg As Object)
            ' A result is raised only when EstaActivoCompleted has subscribers.
            If (Not (Me.EstaActivoCompletedEvent) Is Nothing) Then
                ' The cast recovers Results, Error, Cancelled and UserState from the Object
                ' argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer stays boxed inside the Results array that is passed to the
                ' typed args.
                RaiseEvent EstaActivoCompleted(Me, New EstaActivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_VentasA30_APP_Act", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_VentasA30_APP_Act(ByVal Estacion As String, ByVal Fecha As Date, ByVal accion As Integer, ByVal celular As String, ByVal strPoliza As String, ByVal IdVenta As Integer) As Object
            ' There are six arguments, in order: Estacion, Fecha, accion, celular, strPoliza and
            ' IdVenta.
            Dim results() As Object = Me.Invoke("qrySIO8_VentasA30_APP_Act", New Object() {Estacion, Fecha, accion, celular, strPoliza, IdVenta})
            ' Element 0 is returned without any conversion, so callers receive whatever type the
            ' serializer produced and must cast it themselves.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_VentasA30_APP_ActAsync(ByVal Estacion As String, ByVal Fecha As Date, ByVal accion As Integer, ByVal celular As String, ByVal strPoliza As String, ByVal IdVenta As Integer)
            ' This forwards the six arguments with a Nothing user state.
            Me.qrySIO8_VentasA30_APP_ActAsync(Estacion, Fecha, accion, celular, strPoliza, IdVenta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_VentasA30_APP_ActAsync(ByVal Estacion As String, ByVal Fecha As Date, ByVal accion As Integer, ByVal celular As String, ByVal strPoliza As String, ByVal IdVenta As Integer, ByVal userState As Object)
            ' The delegate for this operation is created once and kept in its field.
            If (Me.qrySIO8_VentasA30_APP_ActOperationCompleted Is Nothing) Then
                ' This binds the callback to the handler that raises
                ' qrySIO8_VentasA30_APP_ActCompleted.
                Me.qrySIO8_VentasA30_APP_ActOperationCompleted = AddressOf Me.OnqrySIO8_VentasA30_APP_ActOperationCompleted
            End If
            ' The argument order matches the blocking qrySIO8_VentasA30_APP_Act exactly.
            Me.InvokeAsync("qrySIO8_VentasA30_APP_Act", New Object() {Estacion, Fecha, accion, celular, strPoliza, IdVenta}, Me.qrySIO8_VentasA30_APP_ActOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This receives completions for qrySIO8_VentasA30_APP_Act.
        ''' </summary>
        Private Sub OnqrySIO8_VentasA30_APP_ActOperationCompleted(ByVal arg As Object)
            ' The check skips raising the event when no subscriber exists.
            If (Not (Me.qrySIO8_VentasA30_APP_ActCompletedEvent) Is Nothing) Then
                ' The Object argument is cast back to the standard completion args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The untyped Results array is passed on, matching the Object return of the
                ' blocking call.
                RaiseEvent qrySIO8_VentasA30_APP_ActCompleted(Me, New qrySIO8_VentasA30_APP_ActCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_App_CapturaNotas_Eliminar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_App_CapturaNotas_Eliminar(ByVal strEstacion As String, ByVal lngcliente As Integer, ByVal dblFolioRef As Integer, ByVal inttipoConsumo As Integer, ByVal dbltransaccion As Integer, ByVal eliminar As Integer, ByVal intarea As Integer, ByVal intdepto As Integer) As Object
            ' This sends eight values in declared order; lngcliente, dblFolioRef and
            ' dbltransaccion are all Integer despite their prefixes, so they serialize as
            ' integers.
            Dim results() As Object = Me.Invoke("qrySIO8_App_CapturaNotas_Eliminar", New Object() {strEstacion, lngcliente, dblFolioRef, inttipoConsumo, dbltransaccion, eliminar, intarea, intdepto})
            ' The reply is returned as a raw Object, so any cast is left to the caller.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_App_CapturaNotas_EliminarAsync(ByVal strEstacion As String, ByVal lngcliente As Integer, ByVal dblFolioRef As Integer, ByVal inttipoConsumo As Integer, ByVal dbltransaccion As Integer, ByVal eliminar As Integer, ByVal intarea As Integer, ByVal intdepto As Integer)
            ' This supplies Nothing as userState for the eight-argument call.
            Me.qrySIO8_App_CapturaNotas_EliminarAsync(strEstacion, lngcliente, dblFolioRef, inttipoConsumo, dbltransaccion, eliminar, intarea, intdepto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_App_CapturaNotas_EliminarAsync(ByVal strEstacion As String, ByVal lngcliente As Integer, ByVal dblFolioRef As Integer, ByVal inttipoConsumo As Integer, ByVal dbltransaccion As Integer, ByVal eliminar As Integer, ByVal intarea As Integer, ByVal intdepto As Integer, ByVal userState As Object)
            ' The delegate for CapturaNotas_Eliminar is created lazily on the first async call.
            If (Me.qrySIO8_App_CapturaNotas_EliminarOperationCompleted Is Nothing) Then
                ' This wires the delegate to its completion handler.
                Me.qrySIO8_App_CapturaNotas_EliminarOperationCompleted = AddressOf Me.OnqrySIO8_App_CapturaNotas_EliminarOperationCompleted
            End If
            ' The same eight-element order as the blocking function must be kept here.
            Me.InvokeAsync("qrySIO8_App_CapturaNotas_Eliminar", New Object() {strEstacion, lngcliente, dblFolioRef, inttipoConsumo, dbltransaccion, eliminar, intarea, intdepto}, Me.qrySIO8_App_CapturaNotas_EliminarOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handles the end of async qrySIO8_App_CapturaNotas_Eliminar calls.
        ''' </summary>
        Private Sub OnqrySIO8_App_CapturaNotas_EliminarOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when the event has no listeners.
            If (Not (Me.qrySIO8_App_CapturaNotas_EliminarCompletedEvent) Is Nothing) Then
                ' The completion args are recovered with a cast.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results go to the operation-specific Completed event unchanged.
                RaiseEvent qrySIO8_App_CapturaNotas_EliminarCompleted(Me, New qrySIO8_App_CapturaNotas_EliminarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_App_CapturaNotas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_App_CapturaNotas(ByVal strEstacion As String, ByVal fecha As Date, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFolioRef As Integer, ByVal intTipodocto As Integer, ByVal datFechahora As Date, ByVal intproducto As Integer, ByVal dblPrecio As Decimal, ByVal dblTotal As Decimal, ByVal intVehiculo As Integer, ByVal placas As String, ByVal tiponotas As Integer) As Object
            ' This is a 14-element array with two Date values: fecha at index 1 and datFechahora
            ' at index 7. dblPrecio and dblTotal are Decimal, not Double, so their values keep
            ' exact decimal precision on the client side.
            Dim results() As Object = Me.Invoke("qrySIO8_App_CapturaNotas", New Object() {strEstacion, fecha, lngcliente, intArea, intDepto, dblFolioRef, intTipodocto, datFechahora, intproducto, dblPrecio, dblTotal, intVehiculo, placas, tiponotas})
            ' The reply is returned uncast as Object.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_App_CapturaNotasAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFolioRef As Integer, ByVal intTipodocto As Integer, ByVal datFechahora As Date, ByVal intproducto As Integer, ByVal dblPrecio As Decimal, ByVal dblTotal As Decimal, ByVal intVehiculo As Integer, ByVal placas As String, ByVal tiponotas As Integer)
            ' This forwards all 14 note fields with a Nothing user state.
            Me.qrySIO8_App_CapturaNotasAsync(strEstacion, fecha, lngcliente, intArea, intDepto, dblFolioRef, intTipodocto, datFechahora, intproducto, dblPrecio, dblTotal, intVehiculo, placas, tiponotas, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_App_CapturaNotasAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFolioRef As Integer, ByVal intTipodocto As Integer, ByVal datFechahora As Date, ByVal intproducto As Integer, ByVal dblPrecio As Decimal, ByVal dblTotal As Decimal, ByVal intVehiculo As Integer, ByVal placas As String, ByVal tiponotas As Integer, ByVal userState As Object)
            ' A per-operation delegate field is created on first use.
            If (Me.qrySIO8_App_CapturaNotasOperationCompleted Is Nothing) Then
                ' This points the callback at the CapturaNotas handler.
                Me.qrySIO8_App_CapturaNotasOperationCompleted = AddressOf Me.OnqrySIO8_App_CapturaNotasOperationCompleted
            End If
            ' The array must keep the two dates and 12 other values in the same positions as the
            ' blocking call.
            Me.InvokeAsync("qrySIO8_App_CapturaNotas", New Object() {strEstacion, fecha, lngcliente, intArea, intDepto, dblFolioRef, intTipodocto, datFechahora, intproducto, dblPrecio, dblTotal, intVehiculo, placas, tiponotas}, Me.qrySIO8_App_CapturaNotasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This receives completions of qrySIO8_App_CapturaNotas.
        ''' </summary>
        Private Sub OnqrySIO8_App_CapturaNotasOperationCompleted(ByVal arg As Object)
            ' The handler skips everything if no one listens to the event.
            If (Not (Me.qrySIO8_App_CapturaNotasCompletedEvent) Is Nothing) Then
                ' The standard completion data is recovered from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through so that a subscriber can tell a failed
                ' save from a successful one.
                RaiseEvent qrySIO8_App_CapturaNotasCompleted(Me, New qrySIO8_App_CapturaNotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_VentasA30_APP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_VentasA30_APP(ByVal strEstacion As String, ByVal fecha As Date, ByVal Poliza As String) As Object
            ' This sends a three-element array of station, date and Poliza.
            Dim results() As Object = Me.Invoke("qrySIO8_VentasA30_APP", New Object() {strEstacion, fecha, Poliza})
            ' The raw first result is returned as Object.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_VentasA30_APPAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal Poliza As String)
            ' The three arguments are forwarded to the overload that also takes a userState, with
            ' that state set to Nothing.
            Me.qrySIO8_VentasA30_APPAsync(strEstacion, fecha, Poliza, Nothing)
        End Sub
        
    End Class
    
End Namespace
