' Client-side proxy for a SOAP web service. Each remote operation appears three ways: a blocking
' function, a pair of async overloads, and a private completion callback. The blocking function
' passes the operation name and a positional argument array to the base class's Invoke and returns
' the first result. The async overload stores a callback delegate in a per-operation field on
' first use and hands it to InvokeAsync. When the call finishes, that callback wraps the outcome
' in the operation's own event args and raises its Completed event, but only if a handler is
' attached. Callers must therefore subscribe before starting an async call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Passes Nothing as userState, so the handler receives Nothing in UserState and cannot
        ''' tell this call apart from another one started through this overload.
        ''' </summary>
        Public Overloads Sub Verifica_SerieAsync(ByVal intDallavio As Integer, ByVal serie As String, ByVal intllanta As Integer)
            Me.Verifica_SerieAsync(intDallavio, serie, intllanta, Nothing)
        End Sub
        
        Public Overloads Sub Verifica_SerieAsync(ByVal intDallavio As Integer, ByVal serie As String, ByVal intllanta As Integer, ByVal userState As Object)
            ' The delegate is created on the first async call and kept in this field, so every
            ' later Verifica_SerieAsync call on this instance reuses it. Every other operation
            ' below follows the same lazy pattern with its own field.
            If (Me.Verifica_SerieOperationCompleted Is Nothing) Then
                Me.Verifica_SerieOperationCompleted = AddressOf Me.OnVerifica_SerieOperationCompleted
            End If
            ' InvokeAsync finds the operation by this string among this class's methods that carry
            ' a SOAP method attribute. The string must be spelled exactly as that method name. The
            ' array must list the values in that method's parameter order: intDallavio, serie,
            ' intllanta.
            Me.InvokeAsync("Verifica_Serie", New Object() {intDallavio, serie, intllanta}, Me.Verifica_SerieOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this callback once per Verifica_Serie request, passing that request's
        ''' outcome in arg. It converts the outcome into Verifica_SerieCompletedEventArgs and raises
        ''' Verifica_SerieCompleted.
        ''' </summary>
        Private Sub OnVerifica_SerieOperationCompleted(ByVal arg As Object)
            ' Verifica_SerieCompletedEvent is the delegate behind the Verifica_SerieCompleted
            ' event and is Nothing while no handler is attached. In that case the result,
            ' including any error it carries, is dropped without notice.
            If (Not (Me.Verifica_SerieCompletedEvent) Is Nothing) Then
                ' InvokeAsync always supplies an InvokeCompletedEventArgs to its callback. CType
                ' would throw InvalidCastException if anything else arrived here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged. When Error is set
                ' or Cancelled is True, Results holds no usable return value, so handlers should
                ' check those two first.
                RaiseEvent Verifica_SerieCompleted(Me, New Verifica_SerieCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the wire format: the SOAPAction header value, the namespace of the
        ''' request and response elements, literal encoding, and wrapped style. In wrapped style the
        ''' parameters travel as child elements of one element named after the operation. Editing
        ''' any of these values changes the message the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Verifica_remision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Verifica_remision(ByVal remision As Integer) As String
            ' Invoke blocks the calling thread until the response arrives. It finds this method by
            ' the name string and serializes the array's single value as remision. A SOAP fault
            ' returned by the service is thrown here as a SoapException.
            Dim results() As Object = Me.Invoke("Verifica_remision", New Object() {remision})
            ' In wrapped style the one return value sits at index 0. If the response carries no
            ' value, CType turns Nothing into a Nothing String, not an empty one.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Returns at once without a result. The answer arrives only through
        ''' Verifica_remisionCompleted, with UserState Nothing.
        ''' </summary>
        Public Overloads Sub Verifica_remisionAsync(ByVal remision As Integer)
            Me.Verifica_remisionAsync(remision, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: after Verifica_remisionAsync(42, "first") and Verifica_remisionAsync(43,
        ''' "second"), a single handler can tell the two answers apart by reading e.UserState.
        ''' </summary>
        Public Overloads Sub Verifica_remisionAsync(ByVal remision As Integer, ByVal userState As Object)
            If (Me.Verifica_remisionOperationCompleted Is Nothing) Then
                Me.Verifica_remisionOperationCompleted = AddressOf Me.OnVerifica_remisionOperationCompleted
            End If
            ' The name string must match the blocking Verifica_remision method, whose attribute
            ' supplies the SOAPAction and namespaces. The array holds just remision, matching that
            ' method's only parameter.
            Me.InvokeAsync("Verifica_remision", New Object() {remision}, Me.Verifica_remisionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same completion path as the other operations, but it raises Verifica_remisionCompleted.
        ''' Handlers attached to another operation's event never see this result.
        ''' </summary>
        Private Sub OnVerifica_remisionOperationCompleted(ByVal arg As Object)
            If (Not (Me.Verifica_remisionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Verifica_remisionCompleted(Me, New Verifica_remisionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction and operation name start with a lowercase v here, unlike the neighbouring
        ''' operations. The name strings below must keep exactly this casing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/verifica_factura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function verifica_factura(ByVal intdallavio As Integer, ByVal intcliente As Integer) As String
            ' The order here is intdallavio then intcliente, matching the parameter list above; it
            ' must stay aligned with that list because values are matched by position.
            Dim results() As Object = Me.Invoke("verifica_factura", New Object() {intdallavio, intcliente})
            ' The result is cast to String, as in the other check operations. An empty response
            ' gives Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts verifica_factura without a state object. The handler for
        ''' verifica_facturaCompleted then gets Nothing in UserState.
        ''' </summary>
        Public Overloads Sub verifica_facturaAsync(ByVal intdallavio As Integer, ByVal intcliente As Integer)
            Me.verifica_facturaAsync(intdallavio, intcliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same positional order as the blocking call, intdallavio then intcliente. Both
        ''' are Integer, so reversing them compiles.
        ''' </summary>
        Public Overloads Sub verifica_facturaAsync(ByVal intdallavio As Integer, ByVal intcliente As Integer, ByVal userState As Object)
            If (Me.verifica_facturaOperationCompleted Is Nothing) Then
                Me.verifica_facturaOperationCompleted = AddressOf Me.Onverifica_facturaOperationCompleted
            End If
            ' "verifica_factura" here must be spelled exactly like the blocking method, lowercase
            ' v included, or InvokeAsync cannot find the operation.
            Me.InvokeAsync("verifica_factura", New Object() {intdallavio, intcliente}, Me.verifica_facturaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises verifica_facturaCompleted only when at least one handler is attached. Otherwise
        ''' the answer is discarded.
        ''' </summary>
        Private Sub Onverifica_facturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.verifica_facturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent verifica_facturaCompleted(Me, New verifica_facturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same SOAP settings as the other operations, with its own SOAPAction. The order of the
        ''' values in the array below defines the order of the child elements in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Verifica_ultima_factura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Verifica_ultima_factura(ByVal lngCliente As Integer, ByVal intdallavio As Integer) As String
            ' This operation takes the customer first and intdallavio second, the reverse of
            ' verifica_factura. Both are Integer, so swapped arguments compile and are sent
            ' without complaint. lngCliente is an Integer despite its prefix, so no value above
            ' Integer.MaxValue can be passed.
            Dim results() As Object = Me.Invoke("Verifica_ultima_factura", New Object() {lngCliente, intdallavio})
            ' The answer is returned as the service's string, with no parsing or checking in the
            ' proxy.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Keeps the customer-first order of the blocking method. A caller used to
        ''' verifica_factura's order must swap the arguments here.
        ''' </summary>
        Public Overloads Sub Verifica_ultima_facturaAsync(ByVal lngCliente As Integer, ByVal intdallavio As Integer)
            Me.Verifica_ultima_facturaAsync(lngCliente, intdallavio, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: Verifica_ultima_facturaAsync(500, 3, token) sends lngCliente 500 and
        ''' intdallavio 3, and hands token back in the completed event's UserState.
        ''' </summary>
        Public Overloads Sub Verifica_ultima_facturaAsync(ByVal lngCliente As Integer, ByVal intdallavio As Integer, ByVal userState As Object)
            If (Me.Verifica_ultima_facturaOperationCompleted Is Nothing) Then
                Me.Verifica_ultima_facturaOperationCompleted = AddressOf Me.OnVerifica_ultima_facturaOperationCompleted
            End If
            ' The array order, lngCliente then intdallavio, must stay identical to the blocking
            ' method's parameter list.
            Me.InvokeAsync("Verifica_ultima_factura", New Object() {lngCliente, intdallavio}, Me.Verifica_ultima_facturaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Has its own callback field and event, so results of this operation never reach
        ''' verifica_factura or V2 handlers.
        ''' </summary>
        Private Sub OnVerifica_ultima_facturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Verifica_ultima_facturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Verifica_ultima_facturaCompleted(Me, New Verifica_ultima_facturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' V2 takes the same two Integers in the same order as Verifica_ultima_factura, then serie
        ''' as a third value. It is a separate operation with its own SOAPAction, so calling one
        ''' never reaches the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Verifica_ultima_facturaV2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Verifica_ultima_facturaV2(ByVal lngCliente As Integer, ByVal intdallavio As Integer, ByVal serie As String) As String
            ' Three positional values: lngCliente, intdallavio, serie. A Nothing serie is passed
            ' to the serializer as given.
            Dim results() As Object = Me.Invoke("Verifica_ultima_facturaV2", New Object() {lngCliente, intdallavio, serie})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Verifica_ultima_facturaV2Async(ByVal lngCliente As Integer, ByVal intdallavio As Integer, ByVal serie As String)
            Me.Verifica_ultima_facturaV2Async(lngCliente, intdallavio, serie, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own field, Verifica_ultima_facturaV2OperationCompleted, which is separate from
        ''' the one used by Verifica_ultima_facturaAsync.
        ''' </summary>
        Public Overloads Sub Verifica_ultima_facturaV2Async(ByVal lngCliente As Integer, ByVal intdallavio As Integer, ByVal serie As String, ByVal userState As Object)
            If (Me.Verifica_ultima_facturaV2OperationCompleted Is Nothing) Then
                Me.Verifica_ultima_facturaV2OperationCompleted = AddressOf Me.OnVerifica_ultima_facturaV2OperationCompleted
            End If
            ' The operation name includes the V2 suffix. Dropping it would route the call to the
            ' older two-argument operation, whose attribute and parameter list differ.
            Me.InvokeAsync("Verifica_ultima_facturaV2", New Object() {lngCliente, intdallavio, serie}, Me.Verifica_ultima_facturaV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the outcome in Verifica_ultima_facturaV2CompletedEventArgs, a type distinct from
        ''' the non-V2 event args.
        ''' </summary>
        Private Sub OnVerifica_ultima_facturaV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Verifica_ultima_facturaV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Verifica_ultima_facturaV2Completed(Me, New Verifica_ultima_facturaV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal format, with a single Integer child element in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Verifica_ultima_notacredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Verifica_ultima_notacredito(ByVal intdallavio As Integer) As String
            ' Takes only intdallavio, unlike the invoice checks, which also take a customer.
            Dim results() As Object = Me.Invoke("Verifica_ultima_notacredito", New Object() {intdallavio})
            ' A Nothing return means the response carried no value. It is not converted to an
            ' empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Single-argument form with Nothing as state.
        ''' </summary>
        Public Overloads Sub Verifica_ultima_notacreditoAsync(ByVal intdallavio As Integer)
            Me.Verifica_ultima_notacreditoAsync(intdallavio, Nothing)
        End Sub
        
        ''' <summary>
        ''' With only one Integer to send, the userState argument is the only way a handler can
        ''' match a reply to its request.
        ''' </summary>
        Public Overloads Sub Verifica_ultima_notacreditoAsync(ByVal intdallavio As Integer, ByVal userState As Object)
            If (Me.Verifica_ultima_notacreditoOperationCompleted Is Nothing) Then
                Me.Verifica_ultima_notacreditoOperationCompleted = AddressOf Me.OnVerifica_ultima_notacreditoOperationCompleted
            End If
            ' The one-element array matches the single parameter of Verifica_ultima_notacredito.
            Me.InvokeAsync("Verifica_ultima_notacredito", New Object() {intdallavio}, Me.Verifica_ultima_notacreditoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Drops the result when no handler is attached, like every completion callback in this
        ''' class.
        ''' </summary>
        Private Sub OnVerifica_ultima_notacreditoOperationCompleted(ByVal arg As Object)
            If (Not (Me.Verifica_ultima_notacreditoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Verifica_ultima_notacreditoCompleted(Me, New Verifica_ultima_notacreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A write operation with seven positional values. KM_inicial and KM_final are Double, and
        ''' the proxy sends both bounds exactly as given without comparing them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaCondicionKM", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaCondicionKM(ByVal intDallavio As Integer, ByVal intid As Integer, ByVal strDescripcion As String, ByVal KM_inicial As Double, ByVal KM_final As Double, ByVal strcolor As String, ByVal intActivo As Integer) As String
            ' The order is intDallavio, intid, strDescripcion, KM_inicial, KM_final, strcolor,
            ' intActivo. Swapping the two Double values or the two String values still compiles,
            ' so positions must be checked by hand.
            Dim results() As Object = Me.Invoke("GuardaCondicionKM", New Object() {intDallavio, intid, strDescripcion, KM_inicial, KM_final, strcolor, intActivo})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all seven values plus Nothing. Keep this overload's parameter order in step
        ''' with the blocking method.
        ''' </summary>
        Public Overloads Sub GuardaCondicionKMAsync(ByVal intDallavio As Integer, ByVal intid As Integer, ByVal strDescripcion As String, ByVal KM_inicial As Double, ByVal KM_final As Double, ByVal strcolor As String, ByVal intActivo As Integer)
            Me.GuardaCondicionKMAsync(intDallavio, intid, strDescripcion, KM_inicial, KM_final, strcolor, intActivo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState parameter comes last, after the seven operation values, and is not sent to
        ''' the service. It is only handed back in the completed event.
        ''' </summary>
        Public Overloads Sub GuardaCondicionKMAsync(ByVal intDallavio As Integer, ByVal intid As Integer, ByVal strDescripcion As String, ByVal KM_inicial As Double, ByVal KM_final As Double, ByVal strcolor As String, ByVal intActivo As Integer, ByVal userState As Object)
            If (Me.GuardaCondicionKMOperationCompleted Is Nothing) Then
                Me.GuardaCondicionKMOperationCompleted = AddressOf Me.OnGuardaCondicionKMOperationCompleted
            End If
            ' The array must list the same seven values in the same order as the blocking
            ' GuardaCondicionKM.
            Me.InvokeAsync("GuardaCondicionKM", New Object() {intDallavio, intid, strDescripcion, KM_inicial, KM_final, strcolor, intActivo}, Me.GuardaCondicionKMOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GuardaCondicionKMCompleted with the typed args. Error in those args carries any
        ''' failure of the save.
        ''' </summary>
        Private Sub OnGuardaCondicionKMOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaCondicionKMCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaCondicionKMCompleted(Me, New GuardaCondicionKMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter shape as GuardaCondicionKM, with prof_inicial and prof_final in place of
        ''' the KM bounds. Only the operation name tells the two apart, so a call to the wrong one
        ''' compiles and is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaCondicionProf", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaCondicionProf(ByVal intDallavio As Integer, ByVal intid As Integer, ByVal strDescripcion As String, ByVal prof_inicial As Double, ByVal prof_final As Double, ByVal strcolor As String, ByVal intActivo As Integer) As String
            ' The order is intDallavio, intid, strDescripcion, prof_inicial, prof_final, strcolor,
            ' intActivo, mirroring GuardaCondicionKM position for position.
            Dim results() As Object = Me.Invoke("GuardaCondicionProf", New Object() {intDallavio, intid, strDescripcion, prof_inicial, prof_final, strcolor, intActivo})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the eight-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GuardaCondicionProfAsync(ByVal intDallavio As Integer, ByVal intid As Integer, ByVal strDescripcion As String, ByVal prof_inicial As Double, ByVal prof_final As Double, ByVal strcolor As String, ByVal intActivo As Integer)
            Me.GuardaCondicionProfAsync(intDallavio, intid, strDescripcion, prof_inicial, prof_final, strcolor, intActivo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the GuardaCondicionProf callback field on first use. It is separate from the
        ''' GuardaCondicionKM field even though the signatures match.
        ''' </summary>
        Public Overloads Sub GuardaCondicionProfAsync(ByVal intDallavio As Integer, ByVal intid As Integer, ByVal strDescripcion As String, ByVal prof_inicial As Double, ByVal prof_final As Double, ByVal strcolor As String, ByVal intActivo As Integer, ByVal userState As Object)
            If (Me.GuardaCondicionProfOperationCompleted Is Nothing) Then
                Me.GuardaCondicionProfOperationCompleted = AddressOf Me.OnGuardaCondicionProfOperationCompleted
            End If
            ' The name string must be GuardaCondicionProf. Using GuardaCondicionKM here would send
            ' these depth values to the kilometre operation.
            Me.InvokeAsync("GuardaCondicionProf", New Object() {intDallavio, intid, strDescripcion, prof_inicial, prof_final, strcolor, intActivo}, Me.GuardaCondicionProfOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes the outcome to GuardaCondicionProfCompleted only.
        ''' </summary>
        Private Sub OnGuardaCondicionProfOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaCondicionProfCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaCondicionProfCompleted(Me, New GuardaCondicionProfCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the check operations, this one is declared to return Object. The caller receives
        ''' whatever the serializer produced for the response's return element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaMarcaLlanta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaMarcaLlanta(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String) As Object
            ' The value order is id, descripcion, activo, dallavio, maquina, usuario. maquina
            ' comes before usuario here.
            Dim results() As Object = Me.Invoke("GuardaMarcaLlanta", New Object() {id, descripcion, activo, dallavio, maquina, usuario})
            ' results(0) is returned without a cast, so callers must test its runtime type
            ' themselves.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Six values plus Nothing as state.
        ''' </summary>
        Public Overloads Sub GuardaMarcaLlantaAsync(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String)
            Me.GuardaMarcaLlantaAsync(id, descripcion, activo, dallavio, maquina, usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps the maquina-then-usuario order of the blocking method. Both are String, so a swap
        ''' compiles.
        ''' </summary>
        Public Overloads Sub GuardaMarcaLlantaAsync(ByVal id As Integer, ByVal descripcion As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            If (Me.GuardaMarcaLlantaOperationCompleted Is Nothing) Then
                Me.GuardaMarcaLlantaOperationCompleted = AddressOf Me.OnGuardaMarcaLlantaOperationCompleted
            End If
            ' The same six values in the same order as the blocking GuardaMarcaLlanta.
            Me.InvokeAsync("GuardaMarcaLlanta", New Object() {id, descripcion, activo, dallavio, maquina, usuario}, Me.GuardaMarcaLlantaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GuardaMarcaLlantaCompleted. The event args carry the uncast Object result.
        ''' </summary>
        Private Sub OnGuardaMarcaLlantaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaMarcaLlantaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaMarcaLlantaCompleted(Me, New GuardaMarcaLlantaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' KMS is Decimal, so the proxy sends the value without Double rounding. TAD and EESS are
        ''' passed as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryGuardarKMSEESS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryGuardarKMSEESS(ByVal intDallavio As Integer, ByVal TAD As String, ByVal EESS As String, ByVal KMS As Decimal) As Object
            Dim results() As Object = Me.Invoke("qryGuardarKMSEESS", New Object() {intDallavio, TAD, EESS, KMS})
            ' Returns the raw Object result, as GuardaMarcaLlanta does.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Forwards to the five-argument overload with Nothing as state.
        ''' </summary>
        Public Overloads Sub qryGuardarKMSEESSAsync(ByVal intDallavio As Integer, ByVal TAD As String, ByVal EESS As String, ByVal KMS As Decimal)
            Me.qryGuardarKMSEESSAsync(intDallavio, TAD, EESS, KMS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own callback field, qryGuardarKMSEESSOperationCompleted.
        ''' </summary>
        Public Overloads Sub qryGuardarKMSEESSAsync(ByVal intDallavio As Integer, ByVal TAD As String, ByVal EESS As String, ByVal KMS As Decimal, ByVal userState As Object)
            If (Me.qryGuardarKMSEESSOperationCompleted Is Nothing) Then
                Me.qryGuardarKMSEESSOperationCompleted = AddressOf Me.OnqryGuardarKMSEESSOperationCompleted
            End If
            ' The value order is intDallavio, TAD, EESS, KMS. Since TAD and EESS are both String,
            ' swapping them compiles.
            Me.InvokeAsync("qryGuardarKMSEESS", New Object() {intDallavio, TAD, EESS, KMS}, Me.qryGuardarKMSEESSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises qryGuardarKMSEESSCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnqryGuardarKMSEESSOperationCompleted(ByVal arg As Object)
            If (Not (Me.qryGuardarKMSEESSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qryGuardarKMSEESSCompleted(Me, New qryGuardarKMSEESSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dblKms, dblImporteM3 and dblImporteLitro are Decimal despite their prefix. Passing a
        ''' Double from the caller converts it to Decimal before sending.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaKMSPEMEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaKMSPEMEX(ByVal id As Integer, ByVal dblKms As Decimal, ByVal dblImporteM3 As Decimal, ByVal dblImporteLitro As Decimal, ByVal intactivo As Integer, ByVal maquina As String, ByVal usuario As String) As Object
            ' Seven values: three Decimals between id and intactivo, then maquina and usuario in
            ' that order.
            Dim results() As Object = Me.Invoke("GuardaKMSPEMEX", New Object() {id, dblKms, dblImporteM3, dblImporteLitro, intactivo, maquina, usuario})
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Forwards to the eight-argument overload with Nothing as state.
        ''' </summary>
        Public Overloads Sub GuardaKMSPEMEXAsync(ByVal id As Integer, ByVal dblKms As Decimal, ByVal dblImporteM3 As Decimal, ByVal dblImporteLitro As Decimal, ByVal intactivo As Integer, ByVal maquina As String, ByVal usuario As String)
            Me.GuardaKMSPEMEXAsync(id, dblKms, dblImporteM3, dblImporteLitro, intactivo, maquina, usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Decimal order dblKms, dblImporteM3, dblImporteLitro must match the blocking method.
        ''' All three share a type, so misordering is not caught.
        ''' </summary>
        Public Overloads Sub GuardaKMSPEMEXAsync(ByVal id As Integer, ByVal dblKms As Decimal, ByVal dblImporteM3 As Decimal, ByVal dblImporteLitro As Decimal, ByVal intactivo As Integer, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            If (Me.GuardaKMSPEMEXOperationCompleted Is Nothing) Then
                Me.GuardaKMSPEMEXOperationCompleted = AddressOf Me.OnGuardaKMSPEMEXOperationCompleted
            End If
            ' The array order must stay identical to the blocking GuardaKMSPEMEX.
            Me.InvokeAsync("GuardaKMSPEMEX", New Object() {id, dblKms, dblImporteM3, dblImporteLitro, intactivo, maquina, usuario}, Me.GuardaKMSPEMEXOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GuardaKMSPEMEXCompleted with the untyped Object result.
        ''' </summary>
        Private Sub OnGuardaKMSPEMEXOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaKMSPEMEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaKMSPEMEXCompleted(Me, New GuardaKMSPEMEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' usuario comes before maquina here, the reverse of GuardaMarcaLlanta and GuardaKMSPEMEX.
        ''' Both are String, so copying a call from one of those compiles but swaps the values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaCiudad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaCiudad(ByVal intDallavio As Integer, ByVal intCiudad As Integer, ByVal descripcion As String, ByVal intEstado As Integer, ByVal usuario As String, ByVal maquina As String) As Object
            ' The value order is intDallavio, intCiudad, descripcion, intEstado, usuario, maquina.
            Dim results() As Object = Me.Invoke("GuardaCiudad", New Object() {intDallavio, intCiudad, descripcion, intEstado, usuario, maquina})
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Forwards to the seven-argument overload with Nothing as state.
        ''' </summary>
        Public Overloads Sub GuardaCiudadAsync(ByVal intDallavio As Integer, ByVal intCiudad As Integer, ByVal descripcion As String, ByVal intEstado As Integer, ByVal usuario As String, ByVal maquina As String)
            Me.GuardaCiudadAsync(intDallavio, intCiudad, descripcion, intEstado, usuario, maquina, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps usuario before maquina, as the blocking GuardaCiudad does.
        ''' </summary>
        Public Overloads Sub GuardaCiudadAsync(ByVal intDallavio As Integer, ByVal intCiudad As Integer, ByVal descripcion As String, ByVal intEstado As Integer, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            If (Me.GuardaCiudadOperationCompleted Is Nothing) Then
                Me.GuardaCiudadOperationCompleted = AddressOf Me.OnGuardaCiudadOperationCompleted
            End If
            ' The same six values in the same order as the blocking method.
            Me.InvokeAsync("GuardaCiudad", New Object() {intDallavio, intCiudad, descripcion, intEstado, usuario, maquina}, Me.GuardaCiudadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GuardaCiudadCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnGuardaCiudadOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaCiudadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaCiudadCompleted(Me, New GuardaCiudadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five values, with usuario before maquina as in GuardaCiudad. There is no separate state
        ''' code beyond intestado.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaEstado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaEstado(ByVal intDallavio As Integer, ByVal intestado As Integer, ByVal descripcion As String, ByVal usuario As String, ByVal maquina As String) As Object
            ' The value order is intDallavio, intestado, descripcion, usuario, maquina.
            Dim results() As Object = Me.Invoke("GuardaEstado", New Object() {intDallavio, intestado, descripcion, usuario, maquina})
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Forwards to the six-argument overload with Nothing as state.
        ''' </summary>
        Public Overloads Sub GuardaEstadoAsync(ByVal intDallavio As Integer, ByVal intestado As Integer, ByVal descripcion As String, ByVal usuario As String, ByVal maquina As String)
            Me.GuardaEstadoAsync(intDallavio, intestado, descripcion, usuario, maquina, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates GuardaEstadoOperationCompleted on the first async call and reuses it after that.
        ''' </summary>
        Public Overloads Sub GuardaEstadoAsync(ByVal intDallavio As Integer, ByVal intestado As Integer, ByVal descripcion As String, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            If (Me.GuardaEstadoOperationCompleted Is Nothing) Then
                Me.GuardaEstadoOperationCompleted = AddressOf Me.OnGuardaEstadoOperationCompleted
            End If
            ' The same five values in the same order as the blocking GuardaEstado.
            Me.InvokeAsync("GuardaEstado", New Object() {intDallavio, intestado, descripcion, usuario, maquina}, Me.GuardaEstadoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GuardaEstadoCompleted. Without a handler, the result and any error are lost.
        ''' </summary>
        Private Sub OnGuardaEstadoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaEstadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaEstadoCompleted(Me, New GuardaEstadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
