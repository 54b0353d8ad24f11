' Sends calls to a remote SOAP service and turns its replies into typed values. Each operation
' packs its arguments into an Object array in parameter order and passes it to the inherited
' Invoke, or to InvokeAsync for the Async overloads. It then casts element 0 of the reply to the
' declared return type. Each Async pair works as a chain: the short overload passes Nothing as
' userState to the full overload. The full overload creates the operation's completion delegate on
' first use and starts the request, and control later returns in a private On...OperationCompleted
' handler. That handler unwraps the InvokeCompletedEventArgs and raises the matching Completed
' event only when a handler is attached; the delegate and event fields are per-instance state
' shared by every call of the same operation on one client.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the Eliminar_VentaCombustible asynchronous request; it receives
        ''' the object that InvokeAsync passes back when the request succeeds, fails or is
        ''' cancelled.
        ''' </summary>
        Private Sub OnEliminar_VentaCombustibleOperationCompleted(ByVal arg As Object)
            ' Eliminar_VentaCombustibleCompletedEvent is the hidden backing field that VB keeps
            ' for the event. Testing it for Nothing skips building event args when nobody has
            ' subscribed, and in that case the reply and any error are simply dropped.
            If (Not (Me.Eliminar_VentaCombustibleCompletedEvent) Is Nothing) Then
                ' The object posted back by InvokeAsync is an InvokeCompletedEventArgs, so the
                ' direct CType is expected to succeed; Results holds the deserialized reply parts
                ' and Error holds the exception if the request failed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. UserState
                ' is the object the caller gave the Async overload, or Nothing when the short
                ' overload was used, so it is the only way a handler can tell overlapping calls
                ' apart.
                RaiseEvent Eliminar_VentaCombustibleCompleted(Me, New Eliminar_VentaCombustibleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Registro_VentaCombustible_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Registro_VentaCombustible_V2(ByVal strEstacion As String, ByVal fecha As Date, ByVal intProducto As Integer, ByVal dcmlPrecio As Decimal, ByVal dcmlCantidad As Decimal, ByVal dcmlTotal As Decimal, ByVal dcmlJarreo As Decimal, ByVal intNoPrecio As Integer) As String
            ' The string must equal this method's own name, because Invoke finds the SOAP metadata
            ' in the attribute above by that name; renaming the method without the string breaks
            ' the call. The eight values go in parameter order. Under the document-literal wrapped
            ' binding each becomes an element named after its parameter inside a wrapper element,
            ' so renaming a parameter changes the request XML.
            Dim results() As Object = Me.Invoke("Registro_VentaCombustible_V2", New Object() {strEstacion, fecha, intProducto, dcmlPrecio, dcmlCantidad, dcmlTotal, dcmlJarreo, intNoPrecio})
            ' results(0) is the single return value, and a reply without a value gives Nothing
            ' after CType. A SOAP fault is thrown as an exception by Invoke before this line is
            ' reached.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Registro_VentaCombustible_V2Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal intProducto As Integer, ByVal dcmlPrecio As Decimal, ByVal dcmlCantidad As Decimal, ByVal dcmlTotal As Decimal, ByVal dcmlJarreo As Decimal, ByVal intNoPrecio As Integer)
            ' Short overload that supplies Nothing as userState. For example, two back-to-back
            ' calls for different stations both complete with UserState = Nothing, so the handler
            ' cannot tell them apart by state.
            Me.Registro_VentaCombustible_V2Async(strEstacion, fecha, intProducto, dcmlPrecio, dcmlCantidad, dcmlTotal, dcmlJarreo, intNoPrecio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Registro_VentaCombustible_V2Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal intProducto As Integer, ByVal dcmlPrecio As Decimal, ByVal dcmlCantidad As Decimal, ByVal dcmlTotal As Decimal, ByVal dcmlJarreo As Decimal, ByVal intNoPrecio As Integer, ByVal userState As Object)
            ' The completion delegate is created only on the first asynchronous call and then
            ' reused, so every later call of this operation on the same client shares one delegate
            ' instance.
            If (Me.Registro_VentaCombustible_V2OperationCompleted Is Nothing) Then
                ' AddressOf Me binds the delegate to this client instance, so the Completed event
                ' is raised on the object that started the call.
                Me.Registro_VentaCombustible_V2OperationCompleted = AddressOf Me.OnRegistro_VentaCombustible_V2OperationCompleted
            End If
            ' InvokeAsync returns at once and reuses the synchronous method's metadata by name,
            ' sending the same eight-value array. It later posts the delegate through the
            ' synchronization context captured when the call started, so a caller on a UI thread
            ' gets its handler on that thread.
            Me.InvokeAsync("Registro_VentaCombustible_V2", New Object() {strEstacion, fecha, intProducto, dcmlPrecio, dcmlCantidad, dcmlTotal, dcmlJarreo, intNoPrecio}, Me.Registro_VentaCombustible_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Registro_VentaCombustible_V2 request, whatever the outcome.
        ''' </summary>
        Private Sub OnRegistro_VentaCombustible_V2OperationCompleted(ByVal arg As Object)
            ' The event field is read only at completion, so a handler attached after the call
            ' started is still notified.
            If (Not (Me.Registro_VentaCombustible_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapper receives the raw Results array, whose element 0 is the same String
                ' that the synchronous method would return.
                RaiseEvent Registro_VentaCombustible_V2Completed(Me, New Registro_VentaCombustible_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Registro_Enlace_Poliza_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Registro_Enlace_Poliza_V2(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String) As String
            ' Four values are sent in this order: strEstacion, fecha, strPoliza, strTipoPoliza.
            ' The first argument to Invoke must match the method name for the metadata lookup to
            ' succeed.
            Dim results() As Object = Me.Invoke("Registro_Enlace_Poliza_V2", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza})
            ' An absent reply value yields Nothing rather than an empty string, so callers
            ' comparing the result should test for Nothing first.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Registro_Enlace_Poliza_V2Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String)
            ' Delegates to the userState overload with Nothing, so both forms share one code path
            ' and one completion delegate.
            Me.Registro_Enlace_Poliza_V2Async(strEstacion, fecha, strPoliza, strTipoPoliza, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Registro_Enlace_Poliza_V2Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal userState As Object)
            ' The delegate is created lazily on the first asynchronous call; after that the check
            ' only finds the stored delegate.
            If (Me.Registro_Enlace_Poliza_V2OperationCompleted Is Nothing) Then
                Me.Registro_Enlace_Poliza_V2OperationCompleted = AddressOf Me.OnRegistro_Enlace_Poliza_V2OperationCompleted
            End If
            ' The array must list the arguments in the same order as the synchronous method's
            ' parameters, because they are paired by position with that method's metadata. For
            ' example, swapping strPoliza and strTipoPoliza would send each value under the
            ' other's element name.
            Me.InvokeAsync("Registro_Enlace_Poliza_V2", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza}, Me.Registro_Enlace_Poliza_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for Registro_Enlace_Poliza_V2, reached through the delegate stored
        ''' above.
        ''' </summary>
        Private Sub OnRegistro_Enlace_Poliza_V2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Registro_Enlace_Poliza_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is passed through rather than thrown, so a failed request is reported only
                ' to subscribers, and handlers must check Error themselves.
                RaiseEvent Registro_Enlace_Poliza_V2Completed(Me, New Registro_Enlace_Poliza_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Proceso_Poliza_V5", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Proceso_Poliza_V5(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String) As clsPoliza()
            ' Sends three values and expects an array of clsPoliza in reply; the XmlSerializer
            ' builds the array from the repeated elements of the response.
            Dim results() As Object = Me.Invoke("Proceso_Poliza_V5", New Object() {strEstacion, fecha, strTipo})
            ' CType of Nothing is Nothing, so a reply without the array element comes back as
            ' Nothing rather than as a length-0 array. Callers must handle both cases.
            Return CType(results(0),clsPoliza())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Proceso_Poliza_V5Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String)
            ' Short form; passes Nothing as userState.
            Me.Proceso_Poliza_V5Async(strEstacion, fecha, strTipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Proceso_Poliza_V5Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String, ByVal userState As Object)
            If (Me.Proceso_Poliza_V5OperationCompleted Is Nothing) Then
                Me.Proceso_Poliza_V5OperationCompleted = AddressOf Me.OnProceso_Poliza_V5OperationCompleted
            End If
            ' The operation name resolves to the synchronous Proceso_Poliza_V5 metadata, so that
            ' method and its attribute are needed even by callers that use only the Async form.
            Me.InvokeAsync("Proceso_Poliza_V5", New Object() {strEstacion, fecha, strTipo}, Me.Proceso_Poliza_V5OperationCompleted, userState)
        End Sub
        
        Private Sub OnProceso_Poliza_V5OperationCompleted(ByVal arg As Object)
            If (Not (Me.Proceso_Poliza_V5CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed on; the clsPoliza() reply sits at index 0.
                RaiseEvent Proceso_Poliza_V5Completed(Me, New Proceso_Poliza_V5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_App_CapturaNotas_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_App_CapturaNotas_V2(ByVal strEstacion As String, ByVal fecha As Date, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFolioRef As Integer, ByVal intTipodocto As Integer, ByVal datFechahora As Date, ByVal intproducto As Integer, ByVal dblPrecio As Decimal, ByVal dblTotal As Decimal, ByVal intVehiculo As Integer, ByVal placas As String, ByVal tiponotas As Integer, ByVal dblAjuste As Decimal, ByVal dblPropina As Decimal, ByVal dblMontoTransaccion As Decimal, ByVal strReferencia As String) As Object
            ' Eighteen values go out in parameter order, from strEstacion first to strReferencia
            ' last, for example placas is the thirteenth. Each becomes an element named after its
            ' parameter, so adding, removing or reordering a parameter needs the same change in
            ' this array.
            Dim results() As Object = Me.Invoke("qrySIO8_App_CapturaNotas_V2", New Object() {strEstacion, fecha, lngcliente, intArea, intDepto, dblFolioRef, intTipodocto, datFechahora, intproducto, dblPrecio, dblTotal, intVehiculo, placas, tiponotas, dblAjuste, dblPropina, dblMontoTransaccion, strReferencia})
            ' The value is returned uncast as Object, so its runtime type is whatever the
            ' XmlSerializer produces for the reply element. Callers must check the type before
            ' converting it.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_App_CapturaNotas_V2Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFolioRef As Integer, ByVal intTipodocto As Integer, ByVal datFechahora As Date, ByVal intproducto As Integer, ByVal dblPrecio As Decimal, ByVal dblTotal As Decimal, ByVal intVehiculo As Integer, ByVal placas As String, ByVal tiponotas As Integer, ByVal dblAjuste As Decimal, ByVal dblPropina As Decimal, ByVal dblMontoTransaccion As Decimal, ByVal strReferencia As String)
            ' Forwards all eighteen arguments, plus Nothing for userState, to the
            ' nineteen-parameter overload.
            Me.qrySIO8_App_CapturaNotas_V2Async(strEstacion, fecha, lngcliente, intArea, intDepto, dblFolioRef, intTipodocto, datFechahora, intproducto, dblPrecio, dblTotal, intVehiculo, placas, tiponotas, dblAjuste, dblPropina, dblMontoTransaccion, strReferencia, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_App_CapturaNotas_V2Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFolioRef As Integer, ByVal intTipodocto As Integer, ByVal datFechahora As Date, ByVal intproducto As Integer, ByVal dblPrecio As Decimal, ByVal dblTotal As Decimal, ByVal intVehiculo As Integer, ByVal placas As String, ByVal tiponotas As Integer, ByVal dblAjuste As Decimal, ByVal dblPropina As Decimal, ByVal dblMontoTransaccion As Decimal, ByVal strReferencia As String, ByVal userState As Object)
            ' Lazy, one-time creation of this operation's completion delegate.
            If (Me.qrySIO8_App_CapturaNotas_V2OperationCompleted Is Nothing) Then
                Me.qrySIO8_App_CapturaNotas_V2OperationCompleted = AddressOf Me.OnqrySIO8_App_CapturaNotas_V2OperationCompleted
            End If
            ' The array mirrors the synchronous call exactly. userState stays outside it: it is
            ' never sent to the server and comes back only through the completion args.
            Me.InvokeAsync("qrySIO8_App_CapturaNotas_V2", New Object() {strEstacion, fecha, lngcliente, intArea, intDepto, dblFolioRef, intTipodocto, datFechahora, intproducto, dblPrecio, dblTotal, intVehiculo, placas, tiponotas, dblAjuste, dblPropina, dblMontoTransaccion, strReferencia}, Me.qrySIO8_App_CapturaNotas_V2OperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO8_App_CapturaNotas_V2OperationCompleted(ByVal arg As Object)
            ' As with the other handlers, when no subscriber exists the reply and any error are
            ' discarded.
            If (Not (Me.qrySIO8_App_CapturaNotas_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element 0 of Results is the untyped Object reply, the same value the synchronous
                ' method returns.
                RaiseEvent qrySIO8_App_CapturaNotas_V2Completed(Me, New qrySIO8_App_CapturaNotas_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_App_CapturaNotas_Eliminar_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_App_CapturaNotas_Eliminar_V2(ByVal strEstacion As String, ByVal lngcliente As Integer, ByVal dblFolioRef As Integer, ByVal inttipoConsumo As Integer, ByVal dbltransaccion As Integer, ByVal eliminar As Integer, ByVal intarea As Integer, ByVal intdepto As Integer) As Object
            ' Eight values, including eliminar, are sent in declared order; strEstacion comes
            ' first and intdepto last.
            Dim results() As Object = Me.Invoke("qrySIO8_App_CapturaNotas_Eliminar_V2", New Object() {strEstacion, lngcliente, dblFolioRef, inttipoConsumo, dbltransaccion, eliminar, intarea, intdepto})
            ' results(0) is returned as is, so a reply without a value gives Nothing, and any
            ' other value needs a runtime type check by the caller.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_App_CapturaNotas_Eliminar_V2Async(ByVal strEstacion As String, ByVal lngcliente As Integer, ByVal dblFolioRef As Integer, ByVal inttipoConsumo As Integer, ByVal dbltransaccion As Integer, ByVal eliminar As Integer, ByVal intarea As Integer, ByVal intdepto As Integer)
            ' Short form; its completion arrives with UserState = Nothing.
            Me.qrySIO8_App_CapturaNotas_Eliminar_V2Async(strEstacion, lngcliente, dblFolioRef, inttipoConsumo, dbltransaccion, eliminar, intarea, intdepto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_App_CapturaNotas_Eliminar_V2Async(ByVal strEstacion As String, ByVal lngcliente As Integer, ByVal dblFolioRef As Integer, ByVal inttipoConsumo As Integer, ByVal dbltransaccion As Integer, ByVal eliminar As Integer, ByVal intarea As Integer, ByVal intdepto As Integer, ByVal userState As Object)
            ' Creates the delegate only once per client, on the first asynchronous call of this
            ' operation.
            If (Me.qrySIO8_App_CapturaNotas_Eliminar_V2OperationCompleted Is Nothing) Then
                Me.qrySIO8_App_CapturaNotas_Eliminar_V2OperationCompleted = AddressOf Me.OnqrySIO8_App_CapturaNotas_Eliminar_V2OperationCompleted
            End If
            ' Starts the request without blocking and sends the same eight-value array as the
            ' synchronous form.
            Me.InvokeAsync("qrySIO8_App_CapturaNotas_Eliminar_V2", New Object() {strEstacion, lngcliente, dblFolioRef, inttipoConsumo, dbltransaccion, eliminar, intarea, intdepto}, Me.qrySIO8_App_CapturaNotas_Eliminar_V2OperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO8_App_CapturaNotas_Eliminar_V2OperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO8_App_CapturaNotas_Eliminar_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapper receives Results, Error, Cancelled and UserState unchanged.
                RaiseEvent qrySIO8_App_CapturaNotas_Eliminar_V2Completed(Me, New qrySIO8_App_CapturaNotas_Eliminar_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Notas_Capturadas_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Notas_Capturadas_V2(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date, ByVal intTipoNota As Integer) As clsNotasCapturadas()
            ' Sends strEstacion, intEstacion, intempresa, fecha and intTipoNota in that order; the
            ' reply is deserialized into a clsNotasCapturadas array.
            Dim results() As Object = Me.Invoke("Notas_Capturadas_V2", New Object() {strEstacion, intEstacion, intempresa, fecha, intTipoNota})
            ' A reply without the array element gives Nothing here, not a length-0 array.
            Return CType(results(0),clsNotasCapturadas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Notas_Capturadas_V2Async(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date, ByVal intTipoNota As Integer)
            ' Passes Nothing as userState to the full overload.
            Me.Notas_Capturadas_V2Async(strEstacion, intEstacion, intempresa, fecha, intTipoNota, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Notas_Capturadas_V2Async(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date, ByVal intTipoNota As Integer, ByVal userState As Object)
            If (Me.Notas_Capturadas_V2OperationCompleted Is Nothing) Then
                ' Binds the stored delegate to this instance's handler on first use.
                Me.Notas_Capturadas_V2OperationCompleted = AddressOf Me.OnNotas_Capturadas_V2OperationCompleted
            End If
            ' Metadata is found through the synchronous Notas_Capturadas_V2 by name, and the five
            ' values keep its parameter order.
            Me.InvokeAsync("Notas_Capturadas_V2", New Object() {strEstacion, intEstacion, intempresa, fecha, intTipoNota}, Me.Notas_Capturadas_V2OperationCompleted, userState)
        End Sub
        
        Private Sub OnNotas_Capturadas_V2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Notas_Capturadas_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The clsNotasCapturadas() reply is carried at index 0 of the Results passed on.
                RaiseEvent Notas_Capturadas_V2Completed(Me, New Notas_Capturadas_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Proceso_Poliza_V2_Multiprecio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Proceso_Poliza_V2_Multiprecio(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String) As clsPoliza()
            ' Same parameter list and reply type as Proceso_Poliza_V5, but the call targets a
            ' different operation name and a different SOAP action, so the two are separate
            ' requests despite matching signatures.
            Dim results() As Object = Me.Invoke("Proceso_Poliza_V2_Multiprecio", New Object() {strEstacion, fecha, strTipo})
            ' Cast to clsPoliza(), the same element type as the other poliza operation, so callers
            ' can handle both results alike.
            Return CType(results(0),clsPoliza())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Proceso_Poliza_V2_MultiprecioAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String)
            ' Short form; forwards with userState = Nothing.
            Me.Proceso_Poliza_V2_MultiprecioAsync(strEstacion, fecha, strTipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Proceso_Poliza_V2_MultiprecioAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String, ByVal userState As Object)
            If (Me.Proceso_Poliza_V2_MultiprecioOperationCompleted Is Nothing) Then
                ' One delegate per client for this operation, created on the first asynchronous
                ' call.
                Me.Proceso_Poliza_V2_MultiprecioOperationCompleted = AddressOf Me.OnProceso_Poliza_V2_MultiprecioOperationCompleted
            End If
            ' Uses the same three-value array as the synchronous call, with userState kept aside
            ' for the completion args.
            Me.InvokeAsync("Proceso_Poliza_V2_Multiprecio", New Object() {strEstacion, fecha, strTipo}, Me.Proceso_Poliza_V2_MultiprecioOperationCompleted, userState)
        End Sub
        
        Private Sub OnProceso_Poliza_V2_MultiprecioOperationCompleted(ByVal arg As Object)
            If (Not (Me.Proceso_Poliza_V2_MultiprecioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets Results with the clsPoliza() reply at index 0, or Error set if
                ' the request failed.
                RaiseEvent Proceso_Poliza_V2_MultiprecioCompleted(Me, New Proceso_Poliza_V2_MultiprecioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SIO_ConsultaCredencialesServers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SIO_ConsultaCredencialesServers(ByVal FolioPemex As String) As clsCredenciales()
            ' Sends a single string in a one-element array and expects an array of
            ' clsCredenciales.
            Dim results() As Object = Me.Invoke("SIO_ConsultaCredencialesServers", New Object() {FolioPemex})
            ' As with the other array replies, an absent value comes back as Nothing.
            Return CType(results(0),clsCredenciales())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SIO_ConsultaCredencialesServersAsync(ByVal FolioPemex As String)
            ' Short form; passes Nothing as userState.
            Me.SIO_ConsultaCredencialesServersAsync(FolioPemex, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SIO_ConsultaCredencialesServersAsync(ByVal FolioPemex As String, ByVal userState As Object)
            If (Me.SIO_ConsultaCredencialesServersOperationCompleted Is Nothing) Then
                Me.SIO_ConsultaCredencialesServersOperationCompleted = AddressOf Me.OnSIO_ConsultaCredencialesServersOperationCompleted
            End If
            ' The one-element array matches the synchronous call and is resolved through that
            ' method's metadata by name.
            Me.InvokeAsync("SIO_ConsultaCredencialesServers", New Object() {FolioPemex}, Me.SIO_ConsultaCredencialesServersOperationCompleted, userState)
        End Sub
        
        Private Sub OnSIO_ConsultaCredencialesServersOperationCompleted(ByVal arg As Object)
            If (Not (Me.SIO_ConsultaCredencialesServersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged to subscribers.
                RaiseEvent SIO_ConsultaCredencialesServersCompleted(Me, New SIO_ConsultaCredencialesServersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SIO_REGISTRAVENTACONDENSADO", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SIO_REGISTRAVENTACONDENSADO(ByVal Precios() As clsPreciosCondensado)
            ' This Sub ignores Invoke's result array because the operation returns nothing; a
            ' fault still surfaces as an exception, and catching it is the only way the caller
            ' learns of a failure. The whole clsPreciosCondensado array travels as one argument.
            Me.Invoke("SIO_REGISTRAVENTACONDENSADO", New Object() {Precios})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SIO_REGISTRAVENTACONDENSADOAsync(ByVal Precios() As clsPreciosCondensado)
            ' Short form; passes Nothing as userState.
            Me.SIO_REGISTRAVENTACONDENSADOAsync(Precios, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SIO_REGISTRAVENTACONDENSADOAsync(ByVal Precios() As clsPreciosCondensado, ByVal userState As Object)
            If (Me.SIO_REGISTRAVENTACONDENSADOOperationCompleted Is Nothing) Then
                ' Lazy creation of the completion delegate, reused by every later asynchronous
                ' call of this operation.
                Me.SIO_REGISTRAVENTACONDENSADOOperationCompleted = AddressOf Me.OnSIO_REGISTRAVENTACONDENSADOOperationCompleted
            End If
            ' The Precios array is wrapped as the single element of the argument array, just as in
            ' the synchronous call.
            Me.InvokeAsync("SIO_REGISTRAVENTACONDENSADO", New Object() {Precios}, Me.SIO_REGISTRAVENTACONDENSADOOperationCompleted, userState)
        End Sub
        
        Private Sub OnSIO_REGISTRAVENTACONDENSADOOperationCompleted(ByVal arg As Object)
            If (Not (Me.SIO_REGISTRAVENTACONDENSADOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No Results are passed because the operation has no return value; the plain
                ' AsyncCompletedEventArgs carries only Error, Cancelled and UserState.
                RaiseEvent SIO_REGISTRAVENTACONDENSADOCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SIO_ConsultaVentasCombustibles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SIO_ConsultaVentasCombustibles(ByVal Fecha As Date, ByVal Estacion As String) As clsVentasCombustible()
            ' Fecha comes before Estacion here, unlike the operations that begin with the station
            ' string, so callers must not assume the usual order.
            Dim results() As Object = Me.Invoke("SIO_ConsultaVentasCombustibles", New Object() {Fecha, Estacion})
            ' Gives a clsVentasCombustible array, or Nothing when the reply has no value.
            Return CType(results(0),clsVentasCombustible())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SIO_ConsultaVentasCombustiblesAsync(ByVal Fecha As Date, ByVal Estacion As String)
            ' Short form; forwards with userState = Nothing.
            Me.SIO_ConsultaVentasCombustiblesAsync(Fecha, Estacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SIO_ConsultaVentasCombustiblesAsync(ByVal Fecha As Date, ByVal Estacion As String, ByVal userState As Object)
            If (Me.SIO_ConsultaVentasCombustiblesOperationCompleted Is Nothing) Then
                ' Binds the delegate once, on first use.
                Me.SIO_ConsultaVentasCombustiblesOperationCompleted = AddressOf Me.OnSIO_ConsultaVentasCombustiblesOperationCompleted
            End If
            ' Keeps the Fecha, Estacion order of the synchronous call, since the values are paired
            ' by position with that method's metadata.
            Me.InvokeAsync("SIO_ConsultaVentasCombustibles", New Object() {Fecha, Estacion}, Me.SIO_ConsultaVentasCombustiblesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSIO_ConsultaVentasCombustiblesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SIO_ConsultaVentasCombustiblesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The clsVentasCombustible() reply sits at index 0 of Results.
                RaiseEvent SIO_ConsultaVentasCombustiblesCompleted(Me, New SIO_ConsultaVentasCombustiblesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Guardar_colecta_FinTurno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Guardar_colecta_FinTurno(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intFINturno As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer, ByVal montocorte As Decimal, ByVal montocolectas As Decimal, ByVal intTurno As Integer) As String
            ' Fourteen values are sent in parameter order, from idcolecta to intTurno; the name
            ' string must equal the method name for Invoke to find the metadata in the attribute
            ' above.
            Dim results() As Object = Me.Invoke("qrySIO8_Guardar_colecta_FinTurno", New Object() {idcolecta, strEstacion, datFecha, intFINturno, intFolioCorte, strDespachador, dblMonto, intActivo, strmaquina, version, intTPV, montocorte, montocolectas, intTurno})
            ' Returns the String at index 0, or Nothing if the reply has no value; a fault throws
            ' from Invoke instead.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
