' Client proxy for a SOAP web service that gives each remote operation a blocking function and a
' pair of asynchronous overloads, all built on SoapHttpClientProtocol. A blocking function passes
' the operation name and an object array of arguments to Invoke, which sends a document/literal
' wrapped request and returns the deserialized response parts; element 0 is cast to the
' operation's result array. The short Async overload forwards with a Nothing user state. The long
' one caches a completion delegate in a per-operation field on first use and calls InvokeAsync,
' and the matching On...OperationCompleted handler later repackages the outcome and raises that
' operation's Completed event if anything is subscribed.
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
        ''' Starts ClientesCondiciones without blocking and sends dallavio as its only argument. The
        ''' userState object comes back unchanged in the completed event args, so a caller running
        ''' several requests at once can tell which one finished.
        ''' </summary>
        Public Overloads Sub ClientesCondicionesAsync(ByVal dallavio As Integer, ByVal userState As Object)
            ' The delegate is built on the first call and then reused by every later
            ' ClientesCondiciones call on this instance, so repeated calls do not create a new
            ' callback each time.
            If (Me.ClientesCondicionesOperationCompleted Is Nothing) Then
                Me.ClientesCondicionesOperationCompleted = AddressOf Me.OnClientesCondicionesOperationCompleted
            End If
            ' The name given to InvokeAsync must match the name of the attributed method for this
            ' operation, because the base class takes the SOAP action, namespaces and element
            ' layout from that method's attributes.
            Me.InvokeAsync("ClientesCondiciones", New Object() {dallavio}, Me.ClientesCondicionesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once when an asynchronous ClientesCondiciones call ends, whether it succeeded,
        ''' failed or was cancelled. arg is typed Object because it arrives through the
        ''' SendOrPostCallback that InvokeAsync takes.
        ''' </summary>
        Private Sub OnClientesCondicionesOperationCompleted(ByVal arg As Object)
            ' ClientesCondicionesCompletedEvent is the hidden backing field VB creates for the
            ' ClientesCondicionesCompleted event, and it stays Nothing while no handler is
            ' attached. Is binds tighter than Not, so this reads as "a handler exists". With no
            ' handler the outcome, including any error, is discarded.
            If (Not (Me.ClientesCondicionesCompletedEvent) Is Nothing) Then
                ' For calls started by ClientesCondicionesAsync the cast holds, because
                ' InvokeAsync completes by handing an InvokeCompletedEventArgs to the callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied one by one into the
                ' operation-specific args type, which is the only thing subscribers receive. A
                ' failed call reaches them through Error rather than as a thrown exception.
                RaiseEvent ClientesCondicionesCompleted(Me, New ClientesCondicionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI and namespaces must match the service's. With Literal and Wrapped, each
        ''' argument goes inside an element named after the operation, under a child element named
        ''' after the VB parameter. Renaming dallavio or descripcion here changes the request the
        ''' service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesCiudades", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesCiudades(ByVal dallavio As Integer, ByVal descripcion As String) As ClientesCiudades()
            ' Invoke blocks the calling thread until the response arrives. A SOAP fault from the
            ' service surfaces as a SoapException and a transport failure as a WebException, so no
            ' value is returned in either case.
            Dim results() As Object = Me.Invoke("ClientesCiudades", New Object() {dallavio, descripcion})
            ' Index 0 of the results holds the return value, and no out parameters exist here. If
            ' that element is Nothing, CType yields Nothing rather than an empty array, so callers
            ' have to check for Nothing before reading Length.
            Return CType(results(0),ClientesCiudades())
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing. Completions of overlapping calls made through this
        ''' overload therefore carry no state to tell them apart.
        ''' </summary>
        Public Overloads Sub ClientesCiudadesAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.ClientesCiudadesAsync(dallavio, descripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends dallavio and descripcion in the same order as the synchronous ClientesCiudades, so
        ''' both paths build the same request body.
        ''' </summary>
        Public Overloads Sub ClientesCiudadesAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            ' The cached delegate is shared by every asynchronous ClientesCiudades call on this
            ' instance and is created only once.
            If (Me.ClientesCiudadesOperationCompleted Is Nothing) Then
                Me.ClientesCiudadesOperationCompleted = AddressOf Me.OnClientesCiudadesOperationCompleted
            End If
            ' The argument array is built fresh for each call. Its positions, not the parameter
            ' names of this overload, decide which XML element each value fills.
            Me.InvokeAsync("ClientesCiudades", New Object() {dallavio, descripcion}, Me.ClientesCiudadesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ClientesCiudadesAsync. It follows the same steps as the other
        ''' handlers: check for subscribers, cast, re-wrap, raise.
        ''' </summary>
        Private Sub OnClientesCiudadesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClientesCiudadesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with Me as sender, so a handler shared by several proxy
                ' instances can tell which one completed.
                RaiseEvent ClientesCiudadesCompleted(Me, New ClientesCiudadesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Ciudades takes the same two arguments as ClientesCiudades and deserializes into the same
        ''' ClientesCiudades element type. It posts to its own SOAP action, though, so the service
        ''' treats it as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Ciudades", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Ciudades(ByVal dallavio As Integer, ByVal descripcion As String) As ClientesCiudades()
            ' The string "Ciudades" must stay equal to this function's name, which is how Invoke
            ' finds the attributes above.
            Dim results() As Object = Me.Invoke("Ciudades", New Object() {dallavio, descripcion})
            Return CType(results(0),ClientesCiudades())
        End Function
        
        ''' <summary>
        ''' Forwards with no user state to the three-argument CiudadesAsync.
        ''' </summary>
        Public Overloads Sub CiudadesAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.CiudadesAsync(dallavio, descripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Raises CiudadesCompleted, not ClientesCiudadesCompleted, even though both operations
        ''' return the same element type, so handlers must be attached to the right event.
        ''' </summary>
        Public Overloads Sub CiudadesAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.CiudadesOperationCompleted Is Nothing) Then
                Me.CiudadesOperationCompleted = AddressOf Me.OnCiudadesOperationCompleted
            End If
            ' The argument order matches Ciudades: dallavio first, descripcion second.
            Me.InvokeAsync("Ciudades", New Object() {dallavio, descripcion}, Me.CiudadesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs only for Ciudades calls, because CiudadesOperationCompleted is wired solely to this
        ''' method.
        ''' </summary>
        Private Sub OnCiudadesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CiudadesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CiudadesCompleted(Me, New CiudadesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most operations here, ClientesEstados returns Estados(), a type whose name
        ''' differs from the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesEstados", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesEstados(ByVal dallavio As Integer, ByVal descripcion As String) As Estados()
            ' dallavio comes first and descripcion second, as in the signature.
            Dim results() As Object = Me.Invoke("ClientesEstados", New Object() {dallavio, descripcion})
            ' The response is cast to Estados(). Changing the declared return type without
            ' changing this cast would make the conversion fail at run time.
            Return CType(results(0),Estados())
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing to the three-argument overload.
        ''' </summary>
        Public Overloads Sub ClientesEstadosAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.ClientesEstadosAsync(dallavio, descripcion, Nothing)
        End Sub
        
        Public Overloads Sub ClientesEstadosAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous ClientesEstados call and reused
            ' afterwards.
            If (Me.ClientesEstadosOperationCompleted Is Nothing) Then
                Me.ClientesEstadosOperationCompleted = AddressOf Me.OnClientesEstadosOperationCompleted
            End If
            Me.InvokeAsync("ClientesEstados", New Object() {dallavio, descripcion}, Me.ClientesEstadosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the outcome in ClientesEstadosCompletedEventArgs, the type handlers of
        ''' ClientesEstadosCompleted receive.
        ''' </summary>
        Private Sub OnClientesEstadosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClientesEstadosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ClientesEstadosCompleted(Me, New ClientesEstadosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Bancos takes only dallavio. The function name and the returned array type share the same
        ''' identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Bancos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Bancos(ByVal dallavio As Integer) As Bancos()
            ' A one-element argument array. Adding a parameter to Bancos means changing this array
            ' and the one in BancosAsync together, so that both paths keep sending the same
            ' request.
            Dim results() As Object = Me.Invoke("Bancos", New Object() {dallavio})
            ' Inside CType the name Bancos is read in a type context, so it resolves to the Bancos
            ' class and not to the function's implicit return variable.
            Return CType(results(0),Bancos())
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub BancosAsync(ByVal dallavio As Integer)
            Me.BancosAsync(dallavio, Nothing)
        End Sub
        
        Public Overloads Sub BancosAsync(ByVal dallavio As Integer, ByVal userState As Object)
            ' The delegate is built once and shared by all asynchronous Bancos calls on this
            ' instance.
            If (Me.BancosOperationCompleted Is Nothing) Then
                Me.BancosOperationCompleted = AddressOf Me.OnBancosOperationCompleted
            End If
            ' Sends dallavio alone, as the synchronous Bancos does.
            Me.InvokeAsync("Bancos", New Object() {dallavio}, Me.BancosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises BancosCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnBancosOperationCompleted(ByVal arg As Object)
            If (Not (Me.BancosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BancosCompleted(Me, New BancosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends three integers, as elements named dallavio, intCliente and intArea.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaldosCteDeptoArea", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaldosCteDeptoArea(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal intArea As Integer) As SaldosCteDeptoArea()
            ' The order here must follow the declared order: dallavio, then intCliente, then
            ' intArea.
            Dim results() As Object = Me.Invoke("SaldosCteDeptoArea", New Object() {dallavio, intCliente, intArea})
            Return CType(results(0),SaldosCteDeptoArea())
        End Function
        
        Public Overloads Sub SaldosCteDeptoAreaAsync(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal intArea As Integer)
            ' Forwards to the four-argument overload with userState Nothing.
            Me.SaldosCteDeptoAreaAsync(dallavio, intCliente, intArea, Nothing)
        End Sub
        
        Public Overloads Sub SaldosCteDeptoAreaAsync(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal intArea As Integer, ByVal userState As Object)
            If (Me.SaldosCteDeptoAreaOperationCompleted Is Nothing) Then
                Me.SaldosCteDeptoAreaOperationCompleted = AddressOf Me.OnSaldosCteDeptoAreaOperationCompleted
            End If
            ' Keeps the same three-integer order as the synchronous SaldosCteDeptoArea.
            Me.InvokeAsync("SaldosCteDeptoArea", New Object() {dallavio, intCliente, intArea}, Me.SaldosCteDeptoAreaOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaldosCteDeptoAreaOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed to SaldosCteDeptoAreaCompleted, the result of the call is
            ' discarded.
            If (Not (Me.SaldosCteDeptoAreaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaldosCteDeptoAreaCompleted(Me, New SaldosCteDeptoAreaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only dallavio and returns TiposPagos().
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiposPagos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiposPagos(ByVal dallavio As Integer) As TiposPagos()
            ' dallavio is the only value sent.
            Dim results() As Object = Me.Invoke("TiposPagos", New Object() {dallavio})
            ' As with Bancos, TiposPagos inside CType names the result class, not the function.
            Return CType(results(0),TiposPagos())
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub TiposPagosAsync(ByVal dallavio As Integer)
            Me.TiposPagosAsync(dallavio, Nothing)
        End Sub
        
        Public Overloads Sub TiposPagosAsync(ByVal dallavio As Integer, ByVal userState As Object)
            ' The delegate is lazily created and then reused for every asynchronous TiposPagos
            ' call.
            If (Me.TiposPagosOperationCompleted Is Nothing) Then
                Me.TiposPagosOperationCompleted = AddressOf Me.OnTiposPagosOperationCompleted
            End If
            Me.InvokeAsync("TiposPagos", New Object() {dallavio}, Me.TiposPagosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the outcome in TiposPagosCompletedEventArgs and raises TiposPagosCompleted.
        ''' </summary>
        Private Sub OnTiposPagosOperationCompleted(ByVal arg As Object)
            If (Not (Me.TiposPagosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TiposPagosCompleted(Me, New TiposPagosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' TiposClientes takes no arguments, and its element type clsTiposClientes carries a prefix
        ''' the operation name lacks.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiposClientes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiposClientes() As clsTiposClientes()
            ' New Object(-1) {} declares an upper bound of -1, so its length is -1 + 1 = 0. The
            ' wrapper element therefore goes out with no child elements.
            Dim results() As Object = Me.Invoke("TiposClientes", New Object(-1) {})
            Return CType(results(0),clsTiposClientes())
        End Function
        
        ''' <summary>
        ''' Forwards to the one-argument overload with userState Nothing, the only data that
        ''' overload takes.
        ''' </summary>
        Public Overloads Sub TiposClientesAsync()
            Me.TiposClientesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' With no operation arguments, userState is the only value the caller supplies.
        ''' </summary>
        Public Overloads Sub TiposClientesAsync(ByVal userState As Object)
            If (Me.TiposClientesOperationCompleted Is Nothing) Then
                Me.TiposClientesOperationCompleted = AddressOf Me.OnTiposClientesOperationCompleted
            End If
            ' Builds its own zero-length array, the same shape as the one the synchronous
            ' TiposClientes sends.
            Me.InvokeAsync("TiposClientes", New Object(-1) {}, Me.TiposClientesOperationCompleted, userState)
        End Sub
        
        Private Sub OnTiposClientesOperationCompleted(ByVal arg As Object)
            ' Raises TiposClientesCompleted with the re-wrapped results once a handler exists.
            If (Not (Me.TiposClientesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TiposClientesCompleted(Me, New TiposClientesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ITLOG sends four integers and one string. The code puts no range on accion, autoconsumos
        ''' or correo, so any Integer value, negatives included, is serialized as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ITLOG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ITLOG(ByVal dallavio As Integer, ByVal accion As Integer, ByVal autoconsumos As Integer, ByVal correo As Integer, ByVal unidad As String) As ITLOG()
            ' The order dallavio, accion, autoconsumos, correo, unidad must match the parameter
            ' list exactly.
            Dim results() As Object = Me.Invoke("ITLOG", New Object() {dallavio, accion, autoconsumos, correo, unidad})
            ' ITLOG in the CType is again read as the result class, because it sits in a type
            ' context.
            Return CType(results(0),ITLOG())
        End Function
        
        ''' <summary>
        ''' Forwards all five values plus a Nothing user state.
        ''' </summary>
        Public Overloads Sub ITLOGAsync(ByVal dallavio As Integer, ByVal accion As Integer, ByVal autoconsumos As Integer, ByVal correo As Integer, ByVal unidad As String)
            Me.ITLOGAsync(dallavio, accion, autoconsumos, correo, unidad, Nothing)
        End Sub
        
        ''' <summary>
        ''' unidad is the only string among the five arguments, and it goes last.
        ''' </summary>
        Public Overloads Sub ITLOGAsync(ByVal dallavio As Integer, ByVal accion As Integer, ByVal autoconsumos As Integer, ByVal correo As Integer, ByVal unidad As String, ByVal userState As Object)
            If (Me.ITLOGOperationCompleted Is Nothing) Then
                Me.ITLOGOperationCompleted = AddressOf Me.OnITLOGOperationCompleted
            End If
            ' The positions here must stay aligned with the synchronous ITLOG. Swapping two of the
            ' integers would still compile but would send each value under the wrong element.
            Me.InvokeAsync("ITLOG", New Object() {dallavio, accion, autoconsumos, correo, unidad}, Me.ITLOGOperationCompleted, userState)
        End Sub
        
        Private Sub OnITLOGOperationCompleted(ByVal arg As Object)
            ' Handler for ITLOGAsync. It raises ITLOGCompleted only if a handler is attached.
            If (Not (Me.ITLOGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ITLOGCompleted(Me, New ITLOGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Vendedores returns ClientesVendedores(), so its element type and operation name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Vendedores", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Vendedores(ByVal dallavio As Integer) As ClientesVendedores()
            Dim results() As Object = Me.Invoke("Vendedores", New Object() {dallavio})
            ' The cast targets ClientesVendedores(), which must agree with the declared return
            ' type.
            Return CType(results(0),ClientesVendedores())
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub VendedoresAsync(ByVal dallavio As Integer)
            Me.VendedoresAsync(dallavio, Nothing)
        End Sub
        
        Public Overloads Sub VendedoresAsync(ByVal dallavio As Integer, ByVal userState As Object)
            If (Me.VendedoresOperationCompleted Is Nothing) Then
                Me.VendedoresOperationCompleted = AddressOf Me.OnVendedoresOperationCompleted
            End If
            ' Sends dallavio alone, matching the synchronous Vendedores.
            Me.InvokeAsync("Vendedores", New Object() {dallavio}, Me.VendedoresOperationCompleted, userState)
        End Sub
        
        Private Sub OnVendedoresOperationCompleted(ByVal arg As Object)
            ' Raises VendedoresCompleted with the re-wrapped outcome.
            If (Not (Me.VendedoresCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VendedoresCompleted(Me, New VendedoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ZonaCobranza returns ClientesZonaCobranza() and takes only dallavio.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ZonaCobranza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ZonaCobranza(ByVal dallavio As Integer) As ClientesZonaCobranza()
            Dim results() As Object = Me.Invoke("ZonaCobranza", New Object() {dallavio})
            ' The result is cast to ClientesZonaCobranza().
            Return CType(results(0),ClientesZonaCobranza())
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub ZonaCobranzaAsync(ByVal dallavio As Integer)
            Me.ZonaCobranzaAsync(dallavio, Nothing)
        End Sub
        
        Public Overloads Sub ZonaCobranzaAsync(ByVal dallavio As Integer, ByVal userState As Object)
            If (Me.ZonaCobranzaOperationCompleted Is Nothing) Then
                Me.ZonaCobranzaOperationCompleted = AddressOf Me.OnZonaCobranzaOperationCompleted
            End If
            ' The single argument keeps the request the same as the synchronous ZonaCobranza.
            Me.InvokeAsync("ZonaCobranza", New Object() {dallavio}, Me.ZonaCobranzaOperationCompleted, userState)
        End Sub
        
        Private Sub OnZonaCobranzaOperationCompleted(ByVal arg As Object)
            ' When ZonaCobranzaCompleted has no handler, the result is dropped.
            If (Not (Me.ZonaCobranzaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ZonaCobranzaCompleted(Me, New ZonaCobranzaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and the Invoke string spell AutoconsumosCliente with a lowercase c, and
        ''' that spelling is what travels over the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AutoconsumosCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutoconsumosCliente(ByVal dallavio As Integer) As AutoConsumosCliente()
            Dim results() As Object = Me.Invoke("AutoconsumosCliente", New Object() {dallavio})
            ' VB identifiers ignore case, so the class AutoConsumosCliente shares its name with
            ' this function, and the type context here selects the class.
            Return CType(results(0),AutoConsumosCliente())
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub AutoconsumosClienteAsync(ByVal dallavio As Integer)
            Me.AutoconsumosClienteAsync(dallavio, Nothing)
        End Sub
        
        Public Overloads Sub AutoconsumosClienteAsync(ByVal dallavio As Integer, ByVal userState As Object)
            If (Me.AutoconsumosClienteOperationCompleted Is Nothing) Then
                Me.AutoconsumosClienteOperationCompleted = AddressOf Me.OnAutoconsumosClienteOperationCompleted
            End If
            ' The "AutoconsumosCliente" string must keep matching the attributed function's name
            ' for InvokeAsync to find its metadata.
            Me.InvokeAsync("AutoconsumosCliente", New Object() {dallavio}, Me.AutoconsumosClienteOperationCompleted, userState)
        End Sub
        
        Private Sub OnAutoconsumosClienteOperationCompleted(ByVal arg As Object)
            ' Raises AutoconsumosClienteCompleted with the re-wrapped results.
            If (Not (Me.AutoconsumosClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AutoconsumosClienteCompleted(Me, New AutoconsumosClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter names intDallavio and Nocliente differ from the ones used elsewhere. They
        ''' are the XML element names, so aligning them with the other methods changes the request.
        ''' The result uses the same ClientesAreas() type as ClientesAreas and ClientesAreasV2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesAreas_WEB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesAreas_WEB(ByVal intDallavio As Integer, ByVal Nocliente As Integer, ByVal intArea As Integer) As ClientesAreas()
            ' Sends intDallavio, Nocliente and intArea in that order.
            Dim results() As Object = Me.Invoke("ClientesAreas_WEB", New Object() {intDallavio, Nocliente, intArea})
            ' Casts to ClientesAreas(), the same element type that ClientesAreas and
            ' ClientesAreasV2 return.
            Return CType(results(0),ClientesAreas())
        End Function
        
        Public Overloads Sub ClientesAreas_WEBAsync(ByVal intDallavio As Integer, ByVal Nocliente As Integer, ByVal intArea As Integer)
            ' Forwards with userState Nothing and keeps the intDallavio, Nocliente, intArea order.
            Me.ClientesAreas_WEBAsync(intDallavio, Nocliente, intArea, Nothing)
        End Sub
        
        Public Overloads Sub ClientesAreas_WEBAsync(ByVal intDallavio As Integer, ByVal Nocliente As Integer, ByVal intArea As Integer, ByVal userState As Object)
            If (Me.ClientesAreas_WEBOperationCompleted Is Nothing) Then
                Me.ClientesAreas_WEBOperationCompleted = AddressOf Me.OnClientesAreas_WEBOperationCompleted
            End If
            ' The third value here is an integer, intArea, whereas ClientesAreas sends a
            ' descripcion string in that position, so the two operations are not interchangeable.
            Me.InvokeAsync("ClientesAreas_WEB", New Object() {intDallavio, Nocliente, intArea}, Me.ClientesAreas_WEBOperationCompleted, userState)
        End Sub
        
        Private Sub OnClientesAreas_WEBOperationCompleted(ByVal arg As Object)
            ' Raises ClientesAreas_WEBCompleted only when a handler is attached.
            If (Not (Me.ClientesAreas_WEBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ClientesAreas_WEBCompleted(Me, New ClientesAreas_WEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the only operation here keyed by intPedido instead of dallavio.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstatusPedidos_WEB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstatusPedidos_WEB(ByVal intPedido As Integer) As EstatusPedidos()
            ' intPedido is the only value sent.
            Dim results() As Object = Me.Invoke("EstatusPedidos_WEB", New Object() {intPedido})
            Return CType(results(0),EstatusPedidos())
        End Function
        
        Public Overloads Sub EstatusPedidos_WEBAsync(ByVal intPedido As Integer)
            ' Forwards with no user state.
            Me.EstatusPedidos_WEBAsync(intPedido, Nothing)
        End Sub
        
        Public Overloads Sub EstatusPedidos_WEBAsync(ByVal intPedido As Integer, ByVal userState As Object)
            If (Me.EstatusPedidos_WEBOperationCompleted Is Nothing) Then
                Me.EstatusPedidos_WEBOperationCompleted = AddressOf Me.OnEstatusPedidos_WEBOperationCompleted
            End If
            ' Sends intPedido alone, matching the synchronous EstatusPedidos_WEB.
            Me.InvokeAsync("EstatusPedidos_WEB", New Object() {intPedido}, Me.EstatusPedidos_WEBOperationCompleted, userState)
        End Sub
        
        Private Sub OnEstatusPedidos_WEBOperationCompleted(ByVal arg As Object)
            ' Wraps the outcome in EstatusPedidos_WEBCompletedEventArgs before raising the event.
            If (Not (Me.EstatusPedidos_WEBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EstatusPedidos_WEBCompleted(Me, New EstatusPedidos_WEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ClientesAreas and ClientesAreasV2 have identical signatures and result types. The SOAP
        ''' action URI is all that routes a request to one or the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesAreas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesAreas(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal descripcion As String) As ClientesAreas()
            ' Sends dallavio, intCliente and descripcion in declared order.
            Dim results() As Object = Me.Invoke("ClientesAreas", New Object() {dallavio, intCliente, descripcion})
            ' The result is cast to ClientesAreas(), the class, not this function.
            Return CType(results(0),ClientesAreas())
        End Function
        
        Public Overloads Sub ClientesAreasAsync(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal descripcion As String)
            ' Forwards with userState Nothing.
            Me.ClientesAreasAsync(dallavio, intCliente, descripcion, Nothing)
        End Sub
        
        Public Overloads Sub ClientesAreasAsync(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.ClientesAreasOperationCompleted Is Nothing) Then
                Me.ClientesAreasOperationCompleted = AddressOf Me.OnClientesAreasOperationCompleted
            End If
            ' Keeps dallavio, intCliente and descripcion in the same positions as the synchronous
            ' call.
            Me.InvokeAsync("ClientesAreas", New Object() {dallavio, intCliente, descripcion}, Me.ClientesAreasOperationCompleted, userState)
        End Sub
        
        Private Sub OnClientesAreasOperationCompleted(ByVal arg As Object)
            ' Raises ClientesAreasCompleted, which is a different event from the one
            ' ClientesAreasV2 uses.
            If (Not (Me.ClientesAreasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ClientesAreasCompleted(Me, New ClientesAreasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Posts to the ClientesAreasV2 action with the same three arguments as ClientesAreas.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientesAreasV2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientesAreasV2(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal descripcion As String) As ClientesAreas()
            ' The argument order dallavio, intCliente, descripcion matches ClientesAreas, so
            ' switching between the two calls needs no change to the arguments.
            Dim results() As Object = Me.Invoke("ClientesAreasV2", New Object() {dallavio, intCliente, descripcion})
            ' Deserializes into ClientesAreas(), shared with ClientesAreas and ClientesAreas_WEB.
            Return CType(results(0),ClientesAreas())
        End Function
        
        ''' <summary>
        ''' Starts ClientesAreasV2 without blocking and with no user state.
        ''' </summary>
        Public Overloads Sub ClientesAreasV2Async(ByVal dallavio As Integer, ByVal intCliente As Integer, ByVal descripcion As String)
            ' Passes Nothing as userState to the four-argument overload, so completion args for
            ' this call carry no caller state.
            Me.ClientesAreasV2Async(dallavio, intCliente, descripcion, Nothing)
        End Sub
        
    End Class
    
End Namespace
