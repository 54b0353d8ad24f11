' Exposes the operations of a remote SOAP service as typed methods on a SoapHttpClientProtocol
' proxy class. Most operations come as a blocking function plus a pair of Async subs. The function
' calls Invoke and casts element 0 of the returned array to the result type. The Async subs start
' the same operation through InvokeAsync, and their completion goes through a private
' On...OperationCompleted handler. That handler is held in a per-operation delegate field, repacks
' the base class's InvokeCompletedEventArgs into an operation-specific args object and raises the
' matching ...Completed event. The name string passed to Invoke and InvokeAsync must equal the
' name of a function here that carries the SoapDocumentMethod attribute.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts ObtieneValesDatosImp without blocking the caller. Factura, LetraFolio and
        ''' RFCEmpresa go into the request in that order, which must match the parameter order of
        ''' the ObtieneValesDatosImp function signature. userState is handed back unchanged in the
        ''' completion event args, so a caller running several calls at once can tell the results
        ''' apart.
        ''' </summary>
        Public Overloads Sub ObtieneValesDatosImpAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            ' The completion delegate is built only on the first call and then kept in the field,
            ' so every later call reuses the same delegate instead of allocating a new one.
            If (Me.ObtieneValesDatosImpOperationCompleted Is Nothing) Then
                Me.ObtieneValesDatosImpOperationCompleted = AddressOf Me.OnObtieneValesDatosImpOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response, a fault or a cancellation arrives,
            ' the base class calls the stored delegate with an InvokeCompletedEventArgs, posted to
            ' the synchronization context that was current when this call began.
            Me.InvokeAsync("ObtieneValesDatosImp", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.ObtieneValesDatosImpOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for every finished ObtieneValesDatosImp call, whether it succeeded, failed or
        ''' was cancelled; it only forwards what the base class reports.
        ''' </summary>
        Private Sub OnObtieneValesDatosImpOperationCompleted(ByVal arg As Object)
            ' ObtieneValesDatosImpCompletedEvent is the backing delegate of the
            ' ObtieneValesDatosImpCompleted event. With no subscribers it is Nothing, and the
            ' outcome is dropped without building any event args.
            If (Not (Me.ObtieneValesDatosImpCompletedEvent) Is Nothing) Then
                ' The Object argument is the InvokeCompletedEventArgs that the base class hands to
                ' the callback. It carries the raw result array, any exception, the cancel flag
                ' and the user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A failed
                ' call therefore reaches subscribers through Error instead of as an exception
                ' thrown in this handler.
                RaiseEvent ObtieneValesDatosImpCompleted(Me, New ObtieneValesDatosImpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal with wrapped parameters: the request body is a single element named
        ''' after the operation, with each argument as a child element. The action and both
        ''' namespaces must match the service contract, or the server cannot match the request to
        ''' its operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaEstaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaEstaciones() As Estacion()
            ' New Object(-1) {} is a zero-length array, so the request carries no parameters.
            ' Invoke blocks until the reply arrives and throws instead of returning when the call
            ' fails, for example a SoapException for a SOAP fault.
            Dim results() As Object = Me.Invoke("ListaEstaciones", New Object(-1) {})
            ' Element 0 of the array is the operation's return value. CType throws
            ' InvalidCastException if the deserialized value is not an Estacion array.
            Return CType(results(0),Estacion())
        End Function
        
        ''' <summary>
        ''' Shorthand overload that starts the call with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ListaEstacionesAsync()
            Me.ListaEstacionesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async subs. Each operation has its own delegate
        ''' field and handler, so completions of different operations never share an event.
        ''' </summary>
        Public Overloads Sub ListaEstacionesAsync(ByVal userState As Object)
            If (Me.ListaEstacionesOperationCompleted Is Nothing) Then
                Me.ListaEstacionesOperationCompleted = AddressOf Me.OnListaEstacionesOperationCompleted
            End If
            ' The string "ListaEstaciones" must stay identical to the synchronous function's name.
            ' The base class looks up that function's SOAP attribute and return type by this name
            ' to build the request and read the reply.
            Me.InvokeAsync("ListaEstaciones", New Object(-1) {}, Me.ListaEstacionesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ListaEstacionesCompleted only when at least one handler is attached.
        ''' </summary>
        Private Sub OnListaEstacionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaEstacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object wraps the raw Results array; the cast to Estacion() is left to
                ' that args type rather than done here.
                RaiseEvent ListaEstacionesCompleted(Me, New ListaEstacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding style as ListaEstaciones; it differs only in the SOAP action and in sending
        ''' one string argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaEstaciones_Desktop", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaEstaciones_Desktop(ByVal Usuario As String) As Estacion()
            ' Usuario is the only child element of the wrapped request.
            Dim results() As Object = Me.Invoke("ListaEstaciones_Desktop", New Object() {Usuario})
            Return CType(results(0),Estacion())
        End Function
        
        ''' <summary>
        ''' Forwards to the two-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ListaEstaciones_DesktopAsync(ByVal Usuario As String)
            Me.ListaEstaciones_DesktopAsync(Usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Usuario value is captured into the argument array at call time, so changing the
        ''' caller's variable afterwards does not affect the request already queued.
        ''' </summary>
        Public Overloads Sub ListaEstaciones_DesktopAsync(ByVal Usuario As String, ByVal userState As Object)
            If (Me.ListaEstaciones_DesktopOperationCompleted Is Nothing) Then
                Me.ListaEstaciones_DesktopOperationCompleted = AddressOf Me.OnListaEstaciones_DesktopOperationCompleted
            End If
            ' The operation name here must match ListaEstaciones_Desktop exactly, underscore
            ' included.
            Me.InvokeAsync("ListaEstaciones_Desktop", New Object() {Usuario}, Me.ListaEstaciones_DesktopOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ListaEstaciones_Desktop, independent of the plain ListaEstaciones
        ''' handler even though both return Estacion arrays.
        ''' </summary>
        Private Sub OnListaEstaciones_DesktopOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaEstaciones_DesktopCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaEstaciones_DesktopCompleted(Me, New ListaEstaciones_DesktopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No-argument operation whose result is deserialized into BusquedaCliente items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaClientes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaClientes() As BusquedaCliente()
            ' The empty argument array matches the function's empty parameter list; adding a
            ' parameter to the function requires adding it here in the same position.
            Dim results() As Object = Me.Invoke("ListaClientes", New Object(-1) {})
            Return CType(results(0),BusquedaCliente())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ListaClientesAsync()
            Me.ListaClientesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates OnListaClientesOperationCompleted's delegate once, then starts the call.
        ''' </summary>
        Public Overloads Sub ListaClientesAsync(ByVal userState As Object)
            If (Me.ListaClientesOperationCompleted Is Nothing) Then
                Me.ListaClientesOperationCompleted = AddressOf Me.OnListaClientesOperationCompleted
            End If
            Me.InvokeAsync("ListaClientes", New Object(-1) {}, Me.ListaClientesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Skips building event args when no handler is attached to ListaClientesCompleted.
        ''' </summary>
        Private Sub OnListaClientesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaClientesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaClientesCompleted(Me, New ListaClientesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven arguments are sent as child elements in declaration order. The two Date values are
        ''' serialized by the XML serializer as date-time values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaFacturaCreditos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaFacturaCreditos(ByVal strEstacion As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal folio_inicial As Integer, ByVal folio_final As Integer, ByVal serie As String, ByVal rfccliente As String) As FacturaEnc()
            ' The array order must mirror the signature (strEstacion, fecha_inicial, fecha_final,
            ' folio_inicial, folio_final, serie, rfccliente), because values are matched to
            ' parameters by position. Swapping two entries sends them under the wrong element
            ' names.
            Dim results() As Object = Me.Invoke("ListaFacturaCreditos", New Object() {strEstacion, fecha_inicial, fecha_final, folio_inicial, folio_final, serie, rfccliente})
            ' The reply's element 0 is cast to FacturaEnc(). A fault or transport error has
            ' already thrown in Invoke before this line runs.
            Return CType(results(0),FacturaEnc())
        End Function
        
        ''' <summary>
        ''' Forwards all seven arguments unchanged and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub ListaFacturaCreditosAsync(ByVal strEstacion As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal folio_inicial As Integer, ByVal folio_final As Integer, ByVal serie As String, ByVal rfccliente As String)
            Me.ListaFacturaCreditosAsync(strEstacion, fecha_inicial, fecha_final, folio_inicial, folio_final, serie, rfccliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array must be built in the same order as in the synchronous function, or
        ''' the async path sends a different request from the blocking one.
        ''' </summary>
        Public Overloads Sub ListaFacturaCreditosAsync(ByVal strEstacion As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal folio_inicial As Integer, ByVal folio_final As Integer, ByVal serie As String, ByVal rfccliente As String, ByVal userState As Object)
            If (Me.ListaFacturaCreditosOperationCompleted Is Nothing) Then
                Me.ListaFacturaCreditosOperationCompleted = AddressOf Me.OnListaFacturaCreditosOperationCompleted
            End If
            ' Queues the request; nothing is validated here, so the date and folio ranges reach
            ' the service exactly as given.
            Me.InvokeAsync("ListaFacturaCreditos", New Object() {strEstacion, fecha_inicial, fecha_final, folio_inicial, folio_final, serie, rfccliente}, Me.ListaFacturaCreditosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completed FacturaEnc lookup to ListaFacturaCreditosCompleted subscribers.
        ''' </summary>
        Private Sub OnListaFacturaCreditosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaFacturaCreditosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaFacturaCreditosCompleted(Me, New ListaFacturaCreditosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a text filter and an integer type selector, both forwarded as they stand.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscaClientes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuscaClientes(ByVal Filtro As String, ByVal Tipo As Integer) As BusquedaCliente()
            ' Filtro goes first and Tipo second, in the function's parameter order.
            Dim results() As Object = Me.Invoke("BuscaClientes", New Object() {Filtro, Tipo})
            ' Returns the same element type as ListaClientes, so callers can treat both results
            ' alike.
            Return CType(results(0),BusquedaCliente())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub BuscaClientesAsync(ByVal Filtro As String, ByVal Tipo As Integer)
            Me.BuscaClientesAsync(Filtro, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the BuscaClientes completion delegate on first use only.
        ''' </summary>
        Public Overloads Sub BuscaClientesAsync(ByVal Filtro As String, ByVal Tipo As Integer, ByVal userState As Object)
            If (Me.BuscaClientesOperationCompleted Is Nothing) Then
                Me.BuscaClientesOperationCompleted = AddressOf Me.OnBuscaClientesOperationCompleted
            End If
            Me.InvokeAsync("BuscaClientes", New Object() {Filtro, Tipo}, Me.BuscaClientesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises BuscaClientesCompleted with the raw results, error, cancel flag and user state.
        ''' </summary>
        Private Sub OnBuscaClientesOperationCompleted(ByVal arg As Object)
            If (Not (Me.BuscaClientesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BuscaClientesCompleted(Me, New BuscaClientesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A single integer Tipo chooses what the service returns; the result is read as a Catalogo
        ''' array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaCatalogo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaCatalogo(ByVal Tipo As Integer) As Catalogo()
            ' Tipo is boxed into the Object array and serialized as an integer element.
            Dim results() As Object = Me.Invoke("ListaCatalogo", New Object() {Tipo})
            Return CType(results(0),Catalogo())
        End Function
        
        ''' <summary>
        ''' Shorthand overload without a user state.
        ''' </summary>
        Public Overloads Sub ListaCatalogoAsync(ByVal Tipo As Integer)
            Me.ListaCatalogoAsync(Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses the stored delegate after the first call.
        ''' </summary>
        Public Overloads Sub ListaCatalogoAsync(ByVal Tipo As Integer, ByVal userState As Object)
            If (Me.ListaCatalogoOperationCompleted Is Nothing) Then
                Me.ListaCatalogoOperationCompleted = AddressOf Me.OnListaCatalogoOperationCompleted
            End If
            Me.InvokeAsync("ListaCatalogo", New Object() {Tipo}, Me.ListaCatalogoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises ListaCatalogoCompleted only when someone listens.
        ''' </summary>
        Private Sub OnListaCatalogoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaCatalogoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaCatalogoCompleted(Me, New ListaCatalogoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless lookup whose reply is read as a Ciudad array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaCiudades", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaCiudades() As Ciudad()
            ' Sends an empty wrapped request element.
            Dim results() As Object = Me.Invoke("ListaCiudades", New Object(-1) {})
            Return CType(results(0),Ciudad())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ListaCiudadesAsync()
            Me.ListaCiudadesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets up the delegate lazily, then queues ListaCiudades.
        ''' </summary>
        Public Overloads Sub ListaCiudadesAsync(ByVal userState As Object)
            If (Me.ListaCiudadesOperationCompleted Is Nothing) Then
                Me.ListaCiudadesOperationCompleted = AddressOf Me.OnListaCiudadesOperationCompleted
            End If
            Me.InvokeAsync("ListaCiudades", New Object(-1) {}, Me.ListaCiudadesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the ListaCiudades outcome to its own event, separate from ListaCiudades2.
        ''' </summary>
        Private Sub OnListaCiudadesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaCiudadesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaCiudadesCompleted(Me, New ListaCiudadesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns Ciudad items like the city lookups, so the caller gets the same element type
        ''' from this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaPaises", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaPaises() As Ciudad()
            ' No parameters; the reply's element 0 is cast to Ciudad().
            Dim results() As Object = Me.Invoke("ListaPaises", New Object(-1) {})
            Return CType(results(0),Ciudad())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ListaPaisesAsync()
            Me.ListaPaisesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate pattern, for the ListaPaises field.
        ''' </summary>
        Public Overloads Sub ListaPaisesAsync(ByVal userState As Object)
            If (Me.ListaPaisesOperationCompleted Is Nothing) Then
                Me.ListaPaisesOperationCompleted = AddressOf Me.OnListaPaisesOperationCompleted
            End If
            Me.InvokeAsync("ListaPaises", New Object(-1) {}, Me.ListaPaisesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ListaPaisesCompleted, building args only when there are subscribers.
        ''' </summary>
        Private Sub OnListaPaisesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaPaisesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaPaisesCompleted(Me, New ListaPaisesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the integer Pais as its single argument and, like the operations above, yields a
        ''' Ciudad array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaEstados", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaEstados(ByVal Pais As Integer) As Ciudad()
            ' Pais is sent as the only child element of the request.
            Dim results() As Object = Me.Invoke("ListaEstados", New Object() {Pais})
            Return CType(results(0),Ciudad())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ListaEstadosAsync(ByVal Pais As Integer)
            Me.ListaEstadosAsync(Pais, Nothing)
        End Sub
        
        ''' <summary>
        ''' Pais is copied into the argument array when the call is queued.
        ''' </summary>
        Public Overloads Sub ListaEstadosAsync(ByVal Pais As Integer, ByVal userState As Object)
            If (Me.ListaEstadosOperationCompleted Is Nothing) Then
                Me.ListaEstadosOperationCompleted = AddressOf Me.OnListaEstadosOperationCompleted
            End If
            Me.InvokeAsync("ListaEstados", New Object() {Pais}, Me.ListaEstadosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ListaEstados.
        ''' </summary>
        Private Sub OnListaEstadosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaEstadosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaEstadosCompleted(Me, New ListaEstadosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an integer Estado key and returns Ciudad items, under an operation name separate
        ''' from the parameterless ListaCiudades.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaCiudades2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaCiudades2(ByVal Estado As Integer) As Ciudad()
            ' The action and name "ListaCiudades2" must stay distinct from "ListaCiudades" so each
            ' call reaches its own server operation.
            Dim results() As Object = Me.Invoke("ListaCiudades2", New Object() {Estado})
            Return CType(results(0),Ciudad())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ListaCiudades2Async(ByVal Estado As Integer)
            Me.ListaCiudades2Async(Estado, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own delegate field, so completions never mix with ListaCiudades.
        ''' </summary>
        Public Overloads Sub ListaCiudades2Async(ByVal Estado As Integer, ByVal userState As Object)
            If (Me.ListaCiudades2OperationCompleted Is Nothing) Then
                Me.ListaCiudades2OperationCompleted = AddressOf Me.OnListaCiudades2OperationCompleted
            End If
            Me.InvokeAsync("ListaCiudades2", New Object() {Estado}, Me.ListaCiudades2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ListaCiudades2Completed with the untouched result array.
        ''' </summary>
        Private Sub OnListaCiudades2OperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaCiudades2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaCiudades2Completed(Me, New ListaCiudades2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns one String rather than an array, so the cast below expects a plain text value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerDatsCiudad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerDatsCiudad(ByVal Ciudad As Integer) As String
            ' The integer Ciudad argument is sent under the element name Ciudad.
            Dim results() As Object = Me.Invoke("ObtenerDatsCiudad", New Object() {Ciudad})
            ' CType to String: a missing return element yields Nothing rather than an empty
            ' string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerDatsCiudadAsync(ByVal Ciudad As Integer)
            Me.ObtenerDatsCiudadAsync(Ciudad, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the delegate once, then starts the call.
        ''' </summary>
        Public Overloads Sub ObtenerDatsCiudadAsync(ByVal Ciudad As Integer, ByVal userState As Object)
            If (Me.ObtenerDatsCiudadOperationCompleted Is Nothing) Then
                Me.ObtenerDatsCiudadOperationCompleted = AddressOf Me.OnObtenerDatsCiudadOperationCompleted
            End If
            Me.InvokeAsync("ObtenerDatsCiudad", New Object() {Ciudad}, Me.ObtenerDatsCiudadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ObtenerDatsCiudadCompleted; the String result stays inside the Results array
        ''' until the args type reads it.
        ''' </summary>
        Private Sub OnObtenerDatsCiudadOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerDatsCiudadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerDatsCiudadCompleted(Me, New ObtenerDatsCiudadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Integer Cliente key in, Direccion array out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneDirecciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDirecciones(ByVal Cliente As Integer) As Direccion()
            ' Cliente is the only request element.
            Dim results() As Object = Me.Invoke("ObtieneDirecciones", New Object() {Cliente})
            Return CType(results(0),Direccion())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtieneDireccionesAsync(ByVal Cliente As Integer)
            Me.ObtieneDireccionesAsync(Cliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup shared by every ObtieneDirecciones call on this proxy instance.
        ''' </summary>
        Public Overloads Sub ObtieneDireccionesAsync(ByVal Cliente As Integer, ByVal userState As Object)
            If (Me.ObtieneDireccionesOperationCompleted Is Nothing) Then
                Me.ObtieneDireccionesOperationCompleted = AddressOf Me.OnObtieneDireccionesOperationCompleted
            End If
            Me.InvokeAsync("ObtieneDirecciones", New Object() {Cliente}, Me.ObtieneDireccionesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the Direccion lookup to ObtieneDireccionesCompleted subscribers.
        ''' </summary>
        Private Sub OnObtieneDireccionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneDireccionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneDireccionesCompleted(Me, New ObtieneDireccionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up Correo records by the integer Cliente key. ObtieneCorreosCB returns the same
        ''' type but is keyed by a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneCorreos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneCorreos(ByVal Cliente As Integer) As Correo()
            ' Sends Cliente as the single parameter.
            Dim results() As Object = Me.Invoke("ObtieneCorreos", New Object() {Cliente})
            Return CType(results(0),Correo())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtieneCorreosAsync(ByVal Cliente As Integer)
            Me.ObtieneCorreosAsync(Cliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses the delegate stored in ObtieneCorreosOperationCompleted after the first call.
        ''' </summary>
        Public Overloads Sub ObtieneCorreosAsync(ByVal Cliente As Integer, ByVal userState As Object)
            If (Me.ObtieneCorreosOperationCompleted Is Nothing) Then
                Me.ObtieneCorreosOperationCompleted = AddressOf Me.OnObtieneCorreosOperationCompleted
            End If
            Me.InvokeAsync("ObtieneCorreos", New Object() {Cliente}, Me.ObtieneCorreosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ObtieneCorreosCompleted only when handlers are attached.
        ''' </summary>
        Private Sub OnObtieneCorreosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneCorreosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneCorreosCompleted(Me, New ObtieneCorreosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same Correo() result as ObtieneCorreos, but keyed by the string Codigo and sent under a
        ''' different action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneCorreosCB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneCorreosCB(ByVal Codigo As String) As Correo()
            ' Codigo is serialized as a string element named Codigo.
            Dim results() As Object = Me.Invoke("ObtieneCorreosCB", New Object() {Codigo})
            Return CType(results(0),Correo())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtieneCorreosCBAsync(ByVal Codigo As String)
            Me.ObtieneCorreosCBAsync(Codigo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Has its own delegate and event, so its completions are not reported through
        ''' ObtieneCorreosCompleted.
        ''' </summary>
        Public Overloads Sub ObtieneCorreosCBAsync(ByVal Codigo As String, ByVal userState As Object)
            If (Me.ObtieneCorreosCBOperationCompleted Is Nothing) Then
                Me.ObtieneCorreosCBOperationCompleted = AddressOf Me.OnObtieneCorreosCBOperationCompleted
            End If
            Me.InvokeAsync("ObtieneCorreosCB", New Object() {Codigo}, Me.ObtieneCorreosCBOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ObtieneCorreosCB.
        ''' </summary>
        Private Sub OnObtieneCorreosCBOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneCorreosCBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneCorreosCBCompleted(Me, New ObtieneCorreosCBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single Cliente object instead of an array. RFC, NoClienteUnico and
        ''' TipoBusqueda are all sent on every call, whichever one the service uses.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneCliente(ByVal RFC As String, ByVal NoClienteUnico As Integer, ByVal TipoBusqueda As Integer) As Cliente
            ' Order RFC, NoClienteUnico, TipoBusqueda must match the signature, because arguments
            ' are bound by position.
            Dim results() As Object = Me.Invoke("ObtieneCliente", New Object() {RFC, NoClienteUnico, TipoBusqueda})
            ' Casts element 0 to Cliente; an empty reply element gives Nothing rather than an
            ' exception.
            Return CType(results(0),Cliente)
        End Function
        
        ''' <summary>
        ''' Forwards the three search arguments with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtieneClienteAsync(ByVal RFC As String, ByVal NoClienteUnico As Integer, ByVal TipoBusqueda As Integer)
            Me.ObtieneClienteAsync(RFC, NoClienteUnico, TipoBusqueda, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array is built in the same order as in the synchronous ObtieneCliente.
        ''' </summary>
        Public Overloads Sub ObtieneClienteAsync(ByVal RFC As String, ByVal NoClienteUnico As Integer, ByVal TipoBusqueda As Integer, ByVal userState As Object)
            If (Me.ObtieneClienteOperationCompleted Is Nothing) Then
                Me.ObtieneClienteOperationCompleted = AddressOf Me.OnObtieneClienteOperationCompleted
            End If
            Me.InvokeAsync("ObtieneCliente", New Object() {RFC, NoClienteUnico, TipoBusqueda}, Me.ObtieneClienteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last completion handler: it raises ObtieneClienteCompleted with the raw results, error,
        ''' cancel flag and user state.
        ''' </summary>
        Private Sub OnObtieneClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneClienteCompleted(Me, New ObtieneClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
