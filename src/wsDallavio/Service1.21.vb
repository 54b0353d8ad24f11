' Calls remote SOAP operations over HTTP from the Service1 client class, with one set of members
' for each operation. Each operation has a blocking function that passes its arguments to the base
' class Invoke in declared order and casts the first element of the returned array to the
' operation's result type. Each of those shown with async members also has an Async overload pair
' that queues the same request through InvokeAsync and returns at once. A finished async request
' comes back through a private callback, which wraps the base class's InvokeCompletedEventArgs in
' an operation-specific args object and raises the matching Completed event. The callback delegate
' fields are filled on first async use and then reused by later calls of that operation on the
' same instance.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs when an async Consulta_DatoNotas request finishes. InvokeAsync hands the completion
        ''' data over typed as Object, so it has to be cast back before its parts can be read.
        ''' </summary>
        Private Sub OnConsulta_DatoNotasOperationCompleted(ByVal arg As Object)
            ' Consulta_DatoNotasCompletedEvent is the backing field Visual Basic creates for the
            ' Consulta_DatoNotasCompleted event. It is Nothing while no handler is attached, and
            ' in that case the outcome is dropped without building any event args.
            If (Not (Me.Consulta_DatoNotasCompletedEvent) Is Nothing) Then
                ' The cast expects an InvokeCompletedEventArgs; any other object passed to this
                ' callback would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded unchanged. A handler should check
                ' Error and Cancelled before reading the result, and can use UserState to tell
                ' overlapping requests apart.
                RaiseEvent Consulta_DatoNotasCompleted(Me, New Consulta_DatoNotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_qrySaldos_consignacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_qrySaldos_consignacion(ByVal dallavio As Integer) As clsSaldosConsignacion()
            ' Blocks until the response arrives. The string must equal this function's name so the
            ' base class finds the SoapDocumentMethod attribute above. dallavio becomes the only
            ' child of the wrapped request element. A SOAP fault or transport failure is thrown
            ' from this call rather than returned.
            Dim results() As Object = Me.Invoke("Consulta_qrySaldos_consignacion", New Object() {dallavio})
            ' results(0) holds the operation's return value. If that element is Nothing the cast
            ' yields Nothing, so callers should test for Nothing as well as for an empty array.
            Return CType(results(0),clsSaldosConsignacion())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_qrySaldos_consignacionAsync(ByVal dallavio As Integer)
            ' Forwards with Nothing as userState, which leaves a handler no token to match this
            ' request to its Completed event.
            Me.Consulta_qrySaldos_consignacionAsync(dallavio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_qrySaldos_consignacionAsync(ByVal dallavio As Integer, ByVal userState As Object)
            ' The completion delegate is created on the first async call and kept in the field, so
            ' later calls on this instance reuse it instead of building a new one.
            If (Me.Consulta_qrySaldos_consignacionOperationCompleted Is Nothing) Then
                Me.Consulta_qrySaldos_consignacionOperationCompleted = AddressOf Me.OnConsulta_qrySaldos_consignacionOperationCompleted
            End If
            ' Returns immediately while the request runs in the background. Its outcome reaches
            ' OnConsulta_qrySaldos_consignacionOperationCompleted through the delegate set just
            ' above, so that assignment must come before this call.
            Me.InvokeAsync("Consulta_qrySaldos_consignacion", New Object() {dallavio}, Me.Consulta_qrySaldos_consignacionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for Consulta_qrySaldos_consignacionAsync. It follows the same steps as
        ''' the other completion callbacks in the class and differs only in the event raised and the
        ''' args type built.
        ''' </summary>
        Private Sub OnConsulta_qrySaldos_consignacionOperationCompleted(ByVal arg As Object)
            ' With no subscriber to Consulta_qrySaldos_consignacionCompleted, the finished request
            ' is discarded silently, including any error it carried.
            If (Not (Me.Consulta_qrySaldos_consignacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed into the args object uncast, together with the
                ' error, cancel flag and caller's state.
                RaiseEvent Consulta_qrySaldos_consignacionCompleted(Me, New Consulta_qrySaldos_consignacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_qry_Revision_Unidades", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_qry_Revision_Unidades(ByVal dallavio As Integer, ByVal fecha As Date, ByVal vehiculo As Integer, ByVal salidas As Integer, ByVal tipo As Integer) As clsCalendarioUnidades()
            ' The five arguments go in declared order because the array is matched to the method's
            ' parameters by position. fecha is serialized as an XML date-time, so whether the Date
            ' is local, UTC or unspecified changes the text that is sent.
            Dim results() As Object = Me.Invoke("Consulta_qry_Revision_Unidades", New Object() {dallavio, fecha, vehiculo, salidas, tipo})
            ' Returns the clsCalendarioUnidades array from results(0), or Nothing when that
            ' element is Nothing.
            Return CType(results(0),clsCalendarioUnidades())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_qry_Revision_UnidadesAsync(ByVal dallavio As Integer, ByVal fecha As Date, ByVal vehiculo As Integer, ByVal salidas As Integer, ByVal tipo As Integer)
            ' Convenience overload that forwards all five values with a Nothing userState.
            Me.Consulta_qry_Revision_UnidadesAsync(dallavio, fecha, vehiculo, salidas, tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_qry_Revision_UnidadesAsync(ByVal dallavio As Integer, ByVal fecha As Date, ByVal vehiculo As Integer, ByVal salidas As Integer, ByVal tipo As Integer, ByVal userState As Object)
            ' The delegate is built lazily and shared by every later async call to this operation
            ' on the instance.
            If (Me.Consulta_qry_Revision_UnidadesOperationCompleted Is Nothing) Then
                Me.Consulta_qry_Revision_UnidadesOperationCompleted = AddressOf Me.OnConsulta_qry_Revision_UnidadesOperationCompleted
            End If
            ' This array must keep the same order as the one in Consulta_qry_Revision_Unidades.
            ' The two are built separately, so editing one without the other sends mismatched
            ' values from the async path only.
            Me.InvokeAsync("Consulta_qry_Revision_Unidades", New Object() {dallavio, fecha, vehiculo, salidas, tipo}, Me.Consulta_qry_Revision_UnidadesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of Consulta_qry_Revision_UnidadesAsync once the background request
        ''' has ended, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnConsulta_qry_Revision_UnidadesOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing is subscribed to
            ' Consulta_qry_Revision_UnidadesCompleted.
            If (Not (Me.Consulta_qry_Revision_UnidadesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the operation-specific args from the four parts of the base class's
                ' completion data and raises the event with this client as sender.
                RaiseEvent Consulta_qry_Revision_UnidadesCompleted(Me, New Consulta_qry_Revision_UnidadesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIE_App_NotasCredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIE_App_NotasCredito(ByVal dallavio As Integer, ByVal dblNota As Double, ByVal intEstacion As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFactura As Double, ByVal strLetraFolio As String, ByVal datFecha As Date, ByVal intTipoNota As Integer, ByVal strConcepto As String, ByVal dblSubtotal As Double, ByVal dblIVANota As Double, ByVal dblMontoNota As Double, ByVal strCantidadLetra As String, ByVal strUsuario As String, ByVal strMaquina As String, ByVal strCuentaPago As String, ByVal strMetodoPago As String, ByVal intPartida As Integer, ByVal dblCantidad As Double, ByVal dblPrecio As Double, ByVal dblPtajeIVA As Double, ByVal dblIVA As Double, ByVal Descripcion_nota As String, ByVal ejecutar_nota As Integer, ByVal agregar_detalle As Integer, ByVal agregar_encabezado As Integer) As String
            ' All 28 values are packed in the exact order of the signature. Swapping two of the
            ' same type, for example dblSubtotal and dblIVANota, or two of the three Integer
            ' values at the end, still compiles and sends without error, but each value lands in
            ' the other's element.
            Dim results() As Object = Me.Invoke("qrySIE_App_NotasCredito", New Object() {dallavio, dblNota, intEstacion, lngCliente, intArea, intDepto, dblFactura, strLetraFolio, datFecha, intTipoNota, strConcepto, dblSubtotal, dblIVANota, dblMontoNota, strCantidadLetra, strUsuario, strMaquina, strCuentaPago, strMetodoPago, intPartida, dblCantidad, dblPrecio, dblPtajeIVA, dblIVA, Descripcion_nota, ejecutar_nota, agregar_detalle, agregar_encabezado})
            ' The single String response is returned as is. This client does not interpret it, so
            ' any status text it holds is for the caller to read.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIE_App_NotasCreditoAsync(ByVal dallavio As Integer, ByVal dblNota As Double, ByVal intEstacion As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFactura As Double, ByVal strLetraFolio As String, ByVal datFecha As Date, ByVal intTipoNota As Integer, ByVal strConcepto As String, ByVal dblSubtotal As Double, ByVal dblIVANota As Double, ByVal dblMontoNota As Double, ByVal strCantidadLetra As String, ByVal strUsuario As String, ByVal strMaquina As String, ByVal strCuentaPago As String, ByVal strMetodoPago As String, ByVal intPartida As Integer, ByVal dblCantidad As Double, ByVal dblPrecio As Double, ByVal dblPtajeIVA As Double, ByVal dblIVA As Double, ByVal Descripcion_nota As String, ByVal ejecutar_nota As Integer, ByVal agregar_detalle As Integer, ByVal agregar_encabezado As Integer)
            ' Forwards all 28 values plus a Nothing userState, so this overload's parameter list
            ' must stay in step with the one below.
            Me.qrySIE_App_NotasCreditoAsync(dallavio, dblNota, intEstacion, lngCliente, intArea, intDepto, dblFactura, strLetraFolio, datFecha, intTipoNota, strConcepto, dblSubtotal, dblIVANota, dblMontoNota, strCantidadLetra, strUsuario, strMaquina, strCuentaPago, strMetodoPago, intPartida, dblCantidad, dblPrecio, dblPtajeIVA, dblIVA, Descripcion_nota, ejecutar_nota, agregar_detalle, agregar_encabezado, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIE_App_NotasCreditoAsync(ByVal dallavio As Integer, ByVal dblNota As Double, ByVal intEstacion As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFactura As Double, ByVal strLetraFolio As String, ByVal datFecha As Date, ByVal intTipoNota As Integer, ByVal strConcepto As String, ByVal dblSubtotal As Double, ByVal dblIVANota As Double, ByVal dblMontoNota As Double, ByVal strCantidadLetra As String, ByVal strUsuario As String, ByVal strMaquina As String, ByVal strCuentaPago As String, ByVal strMetodoPago As String, ByVal intPartida As Integer, ByVal dblCantidad As Double, ByVal dblPrecio As Double, ByVal dblPtajeIVA As Double, ByVal dblIVA As Double, ByVal Descripcion_nota As String, ByVal ejecutar_nota As Integer, ByVal agregar_detalle As Integer, ByVal agregar_encabezado As Integer, ByVal userState As Object)
            ' The delegate is assigned only on first use. Later calls find the field already set
            ' and pass the same delegate on.
            If (Me.qrySIE_App_NotasCreditoOperationCompleted Is Nothing) Then
                Me.qrySIE_App_NotasCreditoOperationCompleted = AddressOf Me.OnqrySIE_App_NotasCreditoOperationCompleted
            End If
            ' Uses the same 28-element order as qrySIE_App_NotasCredito. Because the list is
            ' repeated in three places, a parameter added or moved must be changed in each of
            ' them.
            Me.InvokeAsync("qrySIE_App_NotasCredito", New Object() {dallavio, dblNota, intEstacion, lngCliente, intArea, intDepto, dblFactura, strLetraFolio, datFecha, intTipoNota, strConcepto, dblSubtotal, dblIVANota, dblMontoNota, strCantidadLetra, strUsuario, strMaquina, strCuentaPago, strMetodoPago, intPartida, dblCantidad, dblPrecio, dblPtajeIVA, dblIVA, Descripcion_nota, ejecutar_nota, agregar_detalle, agregar_encabezado}, Me.qrySIE_App_NotasCreditoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for qrySIE_App_NotasCreditoAsync, which InvokeAsync calls after the
        ''' request finishes.
        ''' </summary>
        Private Sub OnqrySIE_App_NotasCreditoOperationCompleted(ByVal arg As Object)
            ' Without a handler on qrySIE_App_NotasCreditoCompleted, the returned string or error
            ' is dropped here.
            If (Not (Me.qrySIE_App_NotasCreditoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive Error, Cancelled and UserState unchanged alongside the uncast
                ' Results array.
                RaiseEvent qrySIE_App_NotasCreditoCompleted(Me, New qrySIE_App_NotasCreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ArchivoenBytes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ArchivoenBytes() As String
            ' New Object(-1) {} is an empty array, with upper bound -1 and zero elements, so the
            ' wrapped request element carries no parameters.
            Dim results() As Object = Me.Invoke("ArchivoenBytes", New Object(-1) {})
            ' The response is cast to String; a Nothing in results(0) comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ArchivoenBytesAsync()
            ' Starts the parameterless call with no userState.
            Me.ArchivoenBytesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ArchivoenBytesAsync(ByVal userState As Object)
            ' The delegate is created once, then reused by every later ArchivoenBytesAsync call on
            ' this instance.
            If (Me.ArchivoenBytesOperationCompleted Is Nothing) Then
                Me.ArchivoenBytesOperationCompleted = AddressOf Me.OnArchivoenBytesOperationCompleted
            End If
            ' Sends the same empty parameter array as the blocking call and returns without
            ' waiting.
            Me.InvokeAsync("ArchivoenBytes", New Object(-1) {}, Me.ArchivoenBytesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of an ArchivoenBytesAsync request.
        ''' </summary>
        Private Sub OnArchivoenBytesOperationCompleted(ByVal arg As Object)
            ' The event args are built only when ArchivoenBytesCompleted has at least one handler.
            If (Not (Me.ArchivoenBytesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in ArchivoenBytesCompletedEventArgs, keeping the
                ' caller's UserState so the handler can match it to the request.
                RaiseEvent ArchivoenBytesCompleted(Me, New ArchivoenBytesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExtraerFacturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtraerFacturas(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String) As ExtraerFacturas()
            ' The function and its result element type are both named ExtraerFacturas. The two
            ' date parameters are Strings, so their text reaches the server exactly as the caller
            ' formatted it, with no conversion here.
            Dim results() As Object = Me.Invoke("ExtraerFacturas", New Object() {RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal})
            ' Casts results(0) to an ExtraerFacturas array; Nothing passes through as Nothing.
            Return CType(results(0),ExtraerFacturas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExtraerFacturasAsync(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String)
            ' Forwards the six search values with a Nothing userState.
            Me.ExtraerFacturasAsync(RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExtraerFacturasAsync(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String, ByVal userState As Object)
            ' The delegate is set up lazily and shared across calls to this operation.
            If (Me.ExtraerFacturasOperationCompleted Is Nothing) Then
                Me.ExtraerFacturasOperationCompleted = AddressOf Me.OnExtraerFacturasOperationCompleted
            End If
            ' Uses the same order as ExtraerFacturas: RFCCliente, serie, the two folio bounds,
            ' then the two date strings.
            Me.InvokeAsync("ExtraerFacturas", New Object() {RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal}, Me.ExtraerFacturasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ExtraerFacturasAsync.
        ''' </summary>
        Private Sub OnExtraerFacturasOperationCompleted(ByVal arg As Object)
            ' Nothing is raised, and any error is lost, when ExtraerFacturasCompleted has no
            ' handler.
            If (Not (Me.ExtraerFacturasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object receives the uncast Results array together with Error, Cancelled
                ' and UserState.
                RaiseEvent ExtraerFacturasCompleted(Me, New ExtraerFacturasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExtraerFacturas_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtraerFacturas_V2(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String, ByVal RFCEmisor As String) As ExtraerFacturas()
            ' Takes the ExtraerFacturas argument list with RFCEmisor appended last. It returns the
            ' same ExtraerFacturas element type, so both results can be handled by one code path.
            Dim results() As Object = Me.Invoke("ExtraerFacturas_V2", New Object() {RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal, RFCEmisor})
            ' Same cast as the other ExtraerFacturas functions; Nothing in results(0) yields
            ' Nothing.
            Return CType(results(0),ExtraerFacturas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExtraerFacturas_V2Async(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String, ByVal RFCEmisor As String)
            ' Forwards all seven values with a Nothing userState.
            Me.ExtraerFacturas_V2Async(RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal, RFCEmisor, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExtraerFacturas_V2Async(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String, ByVal RFCEmisor As String, ByVal userState As Object)
            ' The delegate field is filled on first use and kept for later calls.
            If (Me.ExtraerFacturas_V2OperationCompleted Is Nothing) Then
                Me.ExtraerFacturas_V2OperationCompleted = AddressOf Me.OnExtraerFacturas_V2OperationCompleted
            End If
            ' RFCEmisor must remain the seventh element so it lines up with the signature of
            ' ExtraerFacturas_V2.
            Me.InvokeAsync("ExtraerFacturas_V2", New Object() {RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal, RFCEmisor}, Me.ExtraerFacturas_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished ExtraerFacturas_V2Async request.
        ''' </summary>
        Private Sub OnExtraerFacturas_V2OperationCompleted(ByVal arg As Object)
            ' Skips building event args when ExtraerFacturas_V2Completed has no subscriber.
            If (Not (Me.ExtraerFacturas_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ExtraerFacturas_V2Completed with this client as sender and the completion
                ' data wrapped in the operation's args type.
                RaiseEvent ExtraerFacturas_V2Completed(Me, New ExtraerFacturas_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExtraerFacturas_SD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtraerFacturas_SD(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal anio As String, ByVal mes As String) As ExtraerFacturas()
            ' anio and mes take the place of the two date strings of ExtraerFacturas and are also
            ' sent as Strings. Nothing here checks their range or format before sending.
            Dim results() As Object = Me.Invoke("ExtraerFacturas_SD", New Object() {RFCCliente, serie, folioinicial, foliofinal, anio, mes})
            ' Returns the same ExtraerFacturas element type as the date-range form.
            Return CType(results(0),ExtraerFacturas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExtraerFacturas_SDAsync(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal anio As String, ByVal mes As String)
            ' Forwards with a Nothing userState.
            Me.ExtraerFacturas_SDAsync(RFCCliente, serie, folioinicial, foliofinal, anio, mes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExtraerFacturas_SDAsync(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal anio As String, ByVal mes As String, ByVal userState As Object)
            ' The delegate is created once per instance for this operation.
            If (Me.ExtraerFacturas_SDOperationCompleted Is Nothing) Then
                Me.ExtraerFacturas_SDOperationCompleted = AddressOf Me.OnExtraerFacturas_SDOperationCompleted
            End If
            ' Array order must match the signature: anio fifth, mes sixth.
            Me.InvokeAsync("ExtraerFacturas_SD", New Object() {RFCCliente, serie, folioinicial, foliofinal, anio, mes}, Me.ExtraerFacturas_SDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ExtraerFacturas_SDAsync.
        ''' </summary>
        Private Sub OnExtraerFacturas_SDOperationCompleted(ByVal arg As Object)
            ' Returns without work when ExtraerFacturas_SDCompleted has no handler.
            If (Not (Me.ExtraerFacturas_SDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results uncast along with Error, Cancelled and UserState.
                RaiseEvent ExtraerFacturas_SDCompleted(Me, New ExtraerFacturas_SDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExtraerFacturas_CFD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtraerFacturas_CFD(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String) As ExtraerFacturas()
            ' Same argument list as ExtraerFacturas but names the ExtraerFacturas_CFD operation,
            ' and its result is cast to the same ExtraerFacturas array type.
            Dim results() As Object = Me.Invoke("ExtraerFacturas_CFD", New Object() {RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal})
            ' A Nothing value in results(0) gives Nothing.
            Return CType(results(0),ExtraerFacturas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExtraerFacturas_CFDAsync(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String)
            ' Forwards the six values with no userState.
            Me.ExtraerFacturas_CFDAsync(RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExtraerFacturas_CFDAsync(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String, ByVal userState As Object)
            ' The delegate is assigned on first use and then reused.
            If (Me.ExtraerFacturas_CFDOperationCompleted Is Nothing) Then
                Me.ExtraerFacturas_CFDOperationCompleted = AddressOf Me.OnExtraerFacturas_CFDOperationCompleted
            End If
            ' Must send the same six elements in the same order as ExtraerFacturas_CFD.
            Me.InvokeAsync("ExtraerFacturas_CFD", New Object() {RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal}, Me.ExtraerFacturas_CFDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of ExtraerFacturas_CFDAsync.
        ''' </summary>
        Private Sub OnExtraerFacturas_CFDOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when ExtraerFacturas_CFDCompleted has no subscriber.
            If (Not (Me.ExtraerFacturas_CFDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in ExtraerFacturas_CFDCompletedEventArgs and raises
                ' the event.
                RaiseEvent ExtraerFacturas_CFDCompleted(Me, New ExtraerFacturas_CFDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExtraerFacturas_CFD_SD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtraerFacturas_CFD_SD(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal anio As String, ByVal mes As String) As ExtraerFacturas()
            ' Year-and-month form of ExtraerFacturas_CFD: anio and mes are sent as Strings in
            ' place of the date range.
            Dim results() As Object = Me.Invoke("ExtraerFacturas_CFD_SD", New Object() {RFCCliente, serie, folioinicial, foliofinal, anio, mes})
            ' Returns an ExtraerFacturas array, or Nothing when results(0) is Nothing.
            Return CType(results(0),ExtraerFacturas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExtraerFacturas_CFD_SDAsync(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal anio As String, ByVal mes As String)
            ' Forwards with a Nothing userState.
            Me.ExtraerFacturas_CFD_SDAsync(RFCCliente, serie, folioinicial, foliofinal, anio, mes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExtraerFacturas_CFD_SDAsync(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal anio As String, ByVal mes As String, ByVal userState As Object)
            ' The delegate is set once and reused by later calls.
            If (Me.ExtraerFacturas_CFD_SDOperationCompleted Is Nothing) Then
                Me.ExtraerFacturas_CFD_SDOperationCompleted = AddressOf Me.OnExtraerFacturas_CFD_SDOperationCompleted
            End If
            ' Element order must match the signature, with anio and mes last.
            Me.InvokeAsync("ExtraerFacturas_CFD_SD", New Object() {RFCCliente, serie, folioinicial, foliofinal, anio, mes}, Me.ExtraerFacturas_CFD_SDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ExtraerFacturas_CFD_SDAsync.
        ''' </summary>
        Private Sub OnExtraerFacturas_CFD_SDOperationCompleted(ByVal arg As Object)
            ' No handler on ExtraerFacturas_CFD_SDCompleted means no event and no error report.
            If (Not (Me.ExtraerFacturas_CFD_SDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState into the operation's args type.
                RaiseEvent ExtraerFacturas_CFD_SDCompleted(Me, New ExtraerFacturas_CFD_SDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExtraerFacturasSIO8", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtraerFacturasSIO8(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String) As ExtraerFacturasSIO8()
            ' Takes the ExtraerFacturas arguments but returns the ExtraerFacturasSIO8 type.
            ' Results from the two families therefore need separate handling.
            Dim results() As Object = Me.Invoke("ExtraerFacturasSIO8", New Object() {RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal})
            ' Casts results(0) to an ExtraerFacturasSIO8 array; Nothing stays Nothing.
            Return CType(results(0),ExtraerFacturasSIO8())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExtraerFacturasSIO8Async(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String)
            ' Forwards the six values with a Nothing userState.
            Me.ExtraerFacturasSIO8Async(RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExtraerFacturasSIO8Async(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String, ByVal userState As Object)
            ' The delegate is created lazily and kept for later calls.
            If (Me.ExtraerFacturasSIO8OperationCompleted Is Nothing) Then
                Me.ExtraerFacturasSIO8OperationCompleted = AddressOf Me.OnExtraerFacturasSIO8OperationCompleted
            End If
            ' Same element order as ExtraerFacturasSIO8, so both places must change together.
            Me.InvokeAsync("ExtraerFacturasSIO8", New Object() {RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal}, Me.ExtraerFacturasSIO8OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of ExtraerFacturasSIO8Async.
        ''' </summary>
        Private Sub OnExtraerFacturasSIO8OperationCompleted(ByVal arg As Object)
            ' Returns early when ExtraerFacturasSIO8Completed has no subscriber.
            If (Not (Me.ExtraerFacturasSIO8CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the completion data wrapped in
                ' ExtraerFacturasSIO8CompletedEventArgs.
                RaiseEvent ExtraerFacturasSIO8Completed(Me, New ExtraerFacturasSIO8CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExtraerFacturasSIO8_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtraerFacturasSIO8_V2(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String, ByVal RFCEMISOR As String) As ExtraerFacturasSIO8()
            ' Like ExtraerFacturasSIO8 with RFCEMISOR added. It must stay the seventh array
            ' element to match the signature.
            Dim results() As Object = Me.Invoke("ExtraerFacturasSIO8_V2", New Object() {RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal, RFCEMISOR})
            ' Returns the ExtraerFacturasSIO8 array from results(0), or Nothing when that element
            ' is Nothing.
            Return CType(results(0),ExtraerFacturasSIO8())
        End Function
        
    End Class
    
End Namespace
