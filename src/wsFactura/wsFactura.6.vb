' Client-side SOAP methods that send requests over HTTP to a remote service and turn each reply
' into typed values such as Cliente, Empresa, Ticket, Resultado, Boolean or arrays of history and
' print rows. Each remote operation appears as a blocking function built on Invoke, plus a pair of
' Async overloads in which the shorter one forwards with Nothing as the user state. The longer
' overload stores a callback delegate in a per-operation field the first time it is needed and
' hands it to InvokeAsync. When the call ends, the matching private handler wraps the results,
' error, cancellation flag and user state in event arguments and raises that operation's Completed
' event. The operation name string given to Invoke and InvokeAsync is how the inherited base class
' finds the method's SOAP attribute and parameter list. That is why those strings, the synchronous
' method names and the order of the argument arrays must stay in step.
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
        ''' The attribute fixes the SOAPAction header and the namespace of the request and response
        ''' wrapper elements. With Literal use and Wrapped style, each argument is written as a
        ''' child element named after the VB parameter, so renaming RFC, NoClienteUnico or
        ''' TipoBusqueda changes the XML the server receives, even though every caller still
        ''' compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneClienteSIO8", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneClienteSIO8(ByVal RFC As String, ByVal NoClienteUnico As Integer, ByVal TipoBusqueda As Integer) As Cliente
            ' Invoke blocks the calling thread until the reply arrives. It finds this method
            ' through the name string, serializes the array by position against the parameter
            ' list, and throws a SoapException when the server answers with a fault, so a failed
            ' call never reaches the return.
            Dim results() As Object = Me.Invoke("ObtieneClienteSIO8", New Object() {RFC, NoClienteUnico, TipoBusqueda})
            ' The value is the first element of the array Invoke gives back. CType raises
            ' InvalidCastException if it is some other type, and an empty result slot comes back
            ' as Nothing, which callers must test before using the Cliente.
            Return CType(results(0),Cliente)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state, so a handler receiving ObtieneClienteSIO8Completed
        ''' gets no token to tell overlapping calls of this operation apart.
        ''' </summary>
        Public Overloads Sub ObtieneClienteSIO8Async(ByVal RFC As String, ByVal NoClienteUnico As Integer, ByVal TipoBusqueda As Integer)
            Me.ObtieneClienteSIO8Async(RFC, NoClienteUnico, TipoBusqueda, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the outcome reaches callers only through the
        ''' ObtieneClienteSIO8Completed event. The userState object travels unchanged into the event
        ''' arguments, and the base class refuses a non-Nothing state that is already in use by a
        ''' call still pending.
        ''' </summary>
        Public Overloads Sub ObtieneClienteSIO8Async(ByVal RFC As String, ByVal NoClienteUnico As Integer, ByVal TipoBusqueda As Integer, ByVal userState As Object)
            ' The delegate is created on first use and kept in the field, so every later
            ' asynchronous call of this operation on the same instance reuses one callback.
            If (Me.ObtieneClienteSIO8OperationCompleted Is Nothing) Then
                Me.ObtieneClienteSIO8OperationCompleted = AddressOf Me.OnObtieneClienteSIO8OperationCompleted
            End If
            ' Passes the synchronous method's name because the base class reads the SOAP metadata
            ' from that method, so that method must remain even if only the asynchronous path is
            ' used.
            Me.InvokeAsync("ObtieneClienteSIO8", New Object() {RFC, NoClienteUnico, TipoBusqueda}, Me.ObtieneClienteSIO8OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the asynchronous call ends, whether it succeeded, failed
        ''' or was cancelled; arg is the InvokeCompletedEventArgs that InvokeAsync produces.
        ''' </summary>
        Private Sub OnObtieneClienteSIO8OperationCompleted(ByVal arg As Object)
            ' ObtieneClienteSIO8CompletedEvent is the hidden backing delegate VB creates for the
            ' event. When no handler is attached, the outcome is dropped without notice, including
            ' any error. Because the test runs only when the reply arrives, a handler attached
            ' after the call starts is still reached.
            If (Not (Me.ObtieneClienteSIO8CompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback signature takes Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed along untouched, so a handler must check them
                ' before reading the results. Under the event-based pattern, the event is raised
                ' on the synchronization context that was current when InvokeAsync was called,
                ' such as a UI thread.
                RaiseEvent ObtieneClienteSIO8Completed(Me, New ObtieneClienteSIO8CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the Estacion integer is sent, as the single child element of the wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneEmpresa", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneEmpresa(ByVal Estacion As Integer) As Empresa
            Dim results() As Object = Me.Invoke("ObtieneEmpresa", New Object() {Estacion})
            ' The result is an Empresa reference, or Nothing when the reply leaves the result slot
            ' empty.
            Return CType(results(0),Empresa)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state. Two overlapping calls through this overload therefore
        ''' reach the same handler with no way to match replies to requests.
        ''' </summary>
        Public Overloads Sub ObtieneEmpresaAsync(ByVal Estacion As Integer)
            Me.ObtieneEmpresaAsync(Estacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' A caller issuing several ObtieneEmpresa requests at once needs a distinct userState for
        ''' each, since a repeated non-Nothing state is refused while the first call is pending.
        ''' </summary>
        Public Overloads Sub ObtieneEmpresaAsync(ByVal Estacion As Integer, ByVal userState As Object)
            If (Me.ObtieneEmpresaOperationCompleted Is Nothing) Then
                Me.ObtieneEmpresaOperationCompleted = AddressOf Me.OnObtieneEmpresaOperationCompleted
            End If
            ' The one-element array carries Estacion in the position of the method's only
            ' parameter.
            Me.InvokeAsync("ObtieneEmpresa", New Object() {Estacion}, Me.ObtieneEmpresaOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneEmpresaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneEmpresaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneEmpresaCompleted(Me, New ObtieneEmpresaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A SOAP fault raises an exception here rather than returning False, so False only comes
        ''' from a reply whose result slot is false or empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmiteFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmiteFactura(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As Boolean
            Dim results() As Object = Me.Invoke("EmiteFactura", New Object() {Factura, LetraFolio, RFCEmpresa})
            ' In VB, CType of Nothing to Boolean yields False. An empty result slot therefore
            ' reads as False instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same arguments as the synchronous call, with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub EmiteFacturaAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            Me.EmiteFacturaAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Boolean outcome reaches callers only inside EmiteFacturaCompletedEventArgs, never as
        ''' a return value from this Sub.
        ''' </summary>
        Public Overloads Sub EmiteFacturaAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            If (Me.EmiteFacturaOperationCompleted Is Nothing) Then
                Me.EmiteFacturaOperationCompleted = AddressOf Me.OnEmiteFacturaOperationCompleted
            End If
            ' Factura, LetraFolio and RFCEmpresa go in the same order as in the synchronous
            ' EmiteFactura, so a change to one array must be copied to the other.
            Me.InvokeAsync("EmiteFactura", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.EmiteFacturaOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmiteFacturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmiteFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmiteFacturaCompleted(Me, New EmiteFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' IVA is declared Decimal, so its exact value goes into the request without passing
        ''' through a floating-point type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneTicket(ByVal Transaccion As Integer, ByVal Estacion As Integer, ByVal IVA As Decimal, ByVal DV As Integer) As Ticket
            ' The order must stay Transaccion, Estacion, IVA, DV. Transaccion, Estacion and DV are
            ' Integers, so any two of them swapped still compile and send the wrong values.
            Dim results() As Object = Me.Invoke("ObtieneTicket", New Object() {Transaccion, Estacion, IVA, DV})
            ' The result is a single Ticket, or Nothing if the reply carries none.
            Return CType(results(0),Ticket)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ObtieneTicketAsync(ByVal Transaccion As Integer, ByVal Estacion As Integer, ByVal IVA As Decimal, ByVal DV As Integer)
            Me.ObtieneTicketAsync(Transaccion, Estacion, IVA, DV, Nothing)
        End Sub
        
        ''' <summary>
        ''' A second call with the same non-Nothing userState while the first is still pending is
        ''' refused by the base class.
        ''' </summary>
        Public Overloads Sub ObtieneTicketAsync(ByVal Transaccion As Integer, ByVal Estacion As Integer, ByVal IVA As Decimal, ByVal DV As Integer, ByVal userState As Object)
            If (Me.ObtieneTicketOperationCompleted Is Nothing) Then
                Me.ObtieneTicketOperationCompleted = AddressOf Me.OnObtieneTicketOperationCompleted
            End If
            ' The asynchronous array repeats the four values in the synchronous order.
            Me.InvokeAsync("ObtieneTicket", New Object() {Transaccion, Estacion, IVA, DV}, Me.ObtieneTicketOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' With no handler attached, the Ticket delivered by the reply is discarded.
        ''' </summary>
        Private Sub OnObtieneTicketOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneTicketCompleted(Me, New ObtieneTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One header object and an array of detail rows are serialized in a single request, so the
        ''' whole invoice travels in one round trip and comes back as one Resultado.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaFactura(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet) As Resultado
            ' Detalles is written as repeated elements in array order, so the order in which the
            ' caller fills the array is the order in which the rows reach the server.
            Dim results() As Object = Me.Invoke("GuardaFactura", New Object() {EncFactura, Detalles})
            ' The Resultado is returned as it arrives; nothing in it is inspected here.
            Return CType(results(0),Resultado)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the state object.
        ''' </summary>
        Public Overloads Sub GuardaFacturaAsync(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet)
            Me.GuardaFacturaAsync(EncFactura, Detalles, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same header and detail array used by GuardaFactura are sent; the reply is read from
        ''' GuardaFacturaCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GuardaFacturaAsync(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal userState As Object)
            If (Me.GuardaFacturaOperationCompleted Is Nothing) Then
                Me.GuardaFacturaOperationCompleted = AddressOf Me.OnGuardaFacturaOperationCompleted
            End If
            ' The array is the same two elements, in the same order, as in the synchronous call.
            Me.InvokeAsync("GuardaFactura", New Object() {EncFactura, Detalles}, Me.GuardaFacturaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' A fault during the save shows up only as the Error of the event arguments, not as a
        ''' thrown exception on the caller's thread.
        ''' </summary>
        Private Sub OnGuardaFacturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaFacturaCompleted(Me, New GuardaFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Besides the header and details, the request carries four integer elements, each named
        ''' after its parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaFacturaCredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaFacturaCredito(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal ClienteWelridor As Integer, ByVal Area As Integer, ByVal Depto As Integer, ByVal DiasCredito As Integer) As Resultado
            ' Argument order must follow the parameter list. ClienteWelridor, Area, Depto and
            ' DiasCredito are all Integers, so swapping two of them still compiles and sends the
            ' wrong values.
            Dim results() As Object = Me.Invoke("GuardaFacturaCredito", New Object() {EncFactura, Detalles, ClienteWelridor, Area, Depto, DiasCredito})
            ' The Resultado comes back unchanged from the reply; no field in it is checked before
            ' returning.
            Return CType(results(0),Resultado)
        End Function
        
        ''' <summary>
        ''' Forwards all six values with a Nothing state.
        ''' </summary>
        Public Overloads Sub GuardaFacturaCreditoAsync(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal ClienteWelridor As Integer, ByVal Area As Integer, ByVal Depto As Integer, ByVal DiasCredito As Integer)
            Me.GuardaFacturaCreditoAsync(EncFactura, Detalles, ClienteWelridor, Area, Depto, DiasCredito, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result arrives only through GuardaFacturaCreditoCompleted; this overload itself
        ''' returns nothing.
        ''' </summary>
        Public Overloads Sub GuardaFacturaCreditoAsync(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal ClienteWelridor As Integer, ByVal Area As Integer, ByVal Depto As Integer, ByVal DiasCredito As Integer, ByVal userState As Object)
            If (Me.GuardaFacturaCreditoOperationCompleted Is Nothing) Then
                Me.GuardaFacturaCreditoOperationCompleted = AddressOf Me.OnGuardaFacturaCreditoOperationCompleted
            End If
            ' The asynchronous path builds the same six-element array in the same order as the
            ' synchronous one. A parameter added to either method must be added to both arrays at
            ' the matching position.
            Me.InvokeAsync("GuardaFacturaCredito", New Object() {EncFactura, Detalles, ClienteWelridor, Area, Depto, DiasCredito}, Me.GuardaFacturaCreditoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaFacturaCreditoOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the Resultado of the credit save is never seen by anyone.
            If (Not (Me.GuardaFacturaCreditoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaFacturaCreditoCompleted(Me, New GuardaFacturaCreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With no parameters, the request body holds only the empty wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaTipos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaTipos() As TipoPago()
            ' New Object(-1) {} declares an upper bound of -1, which in VB gives an array of
            ' length 0, matching the empty parameter list.
            Dim results() As Object = Me.Invoke("ListaTipos", New Object(-1) {})
            ' If the reply has no array, the function returns Nothing rather than an empty array,
            ' so a loop over the result must test for Nothing first.
            Return CType(results(0),TipoPago())
        End Function
        
        Public Overloads Sub ListaTiposAsync()
            ' Forwards with a Nothing state.
            Me.ListaTiposAsync(Nothing)
        End Sub
        
        Public Overloads Sub ListaTiposAsync(ByVal userState As Object)
            If (Me.ListaTiposOperationCompleted Is Nothing) Then
                Me.ListaTiposOperationCompleted = AddressOf Me.OnListaTiposOperationCompleted
            End If
            ' The same zero-length argument array is rebuilt for the asynchronous call.
            Me.InvokeAsync("ListaTipos", New Object(-1) {}, Me.ListaTiposOperationCompleted, userState)
        End Sub
        
        Private Sub OnListaTiposOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaTiposCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaTiposCompleted(Me, New ListaTiposCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' FI and FF are Date values, so they are always serialized: a Date cannot be Nothing, and
        ''' there is no way to leave either bound out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneHistorialFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneHistorialFactura(ByVal Filtro As Integer, ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFC As String, ByVal FI As Date, ByVal FF As Date) As FacturaHistorial()
            ' Filtro, Factura, LetraFolio, RFC, FI and FF are packed in declaration order. FI and
            ' FF share a type, so swapping them still compiles and sends the two dates reversed.
            Dim results() As Object = Me.Invoke("ObtieneHistorialFactura", New Object() {Filtro, Factura, LetraFolio, RFC, FI, FF})
            ' The FacturaHistorial array may be Nothing when the reply is empty.
            Return CType(results(0),FacturaHistorial())
        End Function
        
        Public Overloads Sub ObtieneHistorialFacturaAsync(ByVal Filtro As Integer, ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFC As String, ByVal FI As Date, ByVal FF As Date)
            ' Forwards all six filter values with a Nothing state.
            Me.ObtieneHistorialFacturaAsync(Filtro, Factura, LetraFolio, RFC, FI, FF, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneHistorialFacturaAsync(ByVal Filtro As Integer, ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFC As String, ByVal FI As Date, ByVal FF As Date, ByVal userState As Object)
            If (Me.ObtieneHistorialFacturaOperationCompleted Is Nothing) Then
                Me.ObtieneHistorialFacturaOperationCompleted = AddressOf Me.OnObtieneHistorialFacturaOperationCompleted
            End If
            ' The asynchronous array must keep the same six positions as the synchronous one.
            Me.InvokeAsync("ObtieneHistorialFactura", New Object() {Filtro, Factura, LetraFolio, RFC, FI, FF}, Me.ObtieneHistorialFacturaOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneHistorialFacturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneHistorialFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneHistorialFacturaCompleted(Me, New ObtieneHistorialFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneDetalleHistorialFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDetalleHistorialFactura(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As FacturaHistorialDet()
            ' The three key values use the same order as in EmiteFactura: number, letter string,
            ' company string.
            Dim results() As Object = Me.Invoke("ObtieneDetalleHistorialFactura", New Object() {Factura, LetraFolio, RFCEmpresa})
            ' Each detail element in the reply becomes one array entry, in the order the server
            ' wrote them.
            Return CType(results(0),FacturaHistorialDet())
        End Function
        
        Public Overloads Sub ObtieneDetalleHistorialFacturaAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            ' Forwards with Nothing as the user state.
            Me.ObtieneDetalleHistorialFacturaAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneDetalleHistorialFacturaAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            If (Me.ObtieneDetalleHistorialFacturaOperationCompleted Is Nothing) Then
                Me.ObtieneDetalleHistorialFacturaOperationCompleted = AddressOf Me.OnObtieneDetalleHistorialFacturaOperationCompleted
            End If
            ' Same three-element array as the synchronous call.
            Me.InvokeAsync("ObtieneDetalleHistorialFactura", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.ObtieneDetalleHistorialFacturaOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneDetalleHistorialFacturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneDetalleHistorialFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneDetalleHistorialFacturaCompleted(Me, New ObtieneDetalleHistorialFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mes and Anio are plain Integers with no range check here, so a value such as 13 or 0 is
        ''' sent as given and left to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneHistorialFacturaWEB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneHistorialFacturaWEB(ByVal RFC As String, ByVal Mes As Integer, ByVal Anio As Integer) As FacturaHistorial()
            ' RFC, Mes and Anio go in that order; Mes and Anio are both Integers, so swapping them
            ' still compiles.
            Dim results() As Object = Me.Invoke("ObtieneHistorialFacturaWEB", New Object() {RFC, Mes, Anio})
            ' The result type is the same FacturaHistorial array that ObtieneHistorialFactura
            ' returns, so the same handling of Nothing applies.
            Return CType(results(0),FacturaHistorial())
        End Function
        
        Public Overloads Sub ObtieneHistorialFacturaWEBAsync(ByVal RFC As String, ByVal Mes As Integer, ByVal Anio As Integer)
            Me.ObtieneHistorialFacturaWEBAsync(RFC, Mes, Anio, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneHistorialFacturaWEBAsync(ByVal RFC As String, ByVal Mes As Integer, ByVal Anio As Integer, ByVal userState As Object)
            If (Me.ObtieneHistorialFacturaWEBOperationCompleted Is Nothing) Then
                Me.ObtieneHistorialFacturaWEBOperationCompleted = AddressOf Me.OnObtieneHistorialFacturaWEBOperationCompleted
            End If
            ' The asynchronous array keeps the same order as the synchronous one.
            Me.InvokeAsync("ObtieneHistorialFacturaWEB", New Object() {RFC, Mes, Anio}, Me.ObtieneHistorialFacturaWEBOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneHistorialFacturaWEBOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneHistorialFacturaWEBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneHistorialFacturaWEBCompleted(Me, New ObtieneHistorialFacturaWEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three key arguments as EmiteFactura and ObtieneDetalleHistorialFactura,
        ''' in the same order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneDatosFacturaImp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDatosFacturaImp(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As FacturaIMP()
            Dim results() As Object = Me.Invoke("ObtieneDatosFacturaImp", New Object() {Factura, LetraFolio, RFCEmpresa})
            ' A FacturaIMP array, or Nothing when the reply carries none.
            Return CType(results(0),FacturaIMP())
        End Function
        
        Public Overloads Sub ObtieneDatosFacturaImpAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            Me.ObtieneDatosFacturaImpAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        ''' <summary>
        ''' The base class refuses a repeated non-Nothing userState while an earlier call with it is
        ''' pending.
        ''' </summary>
        Public Overloads Sub ObtieneDatosFacturaImpAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            If (Me.ObtieneDatosFacturaImpOperationCompleted Is Nothing) Then
                Me.ObtieneDatosFacturaImpOperationCompleted = AddressOf Me.OnObtieneDatosFacturaImpOperationCompleted
            End If
            Me.InvokeAsync("ObtieneDatosFacturaImp", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.ObtieneDatosFacturaImpOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneDatosFacturaImpOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneDatosFacturaImpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneDatosFacturaImpCompleted(Me, New ObtieneDatosFacturaImpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from ObtieneDatosFacturaImp only by the extra NoPartida integer and by the
        ''' operation name string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneDatosFacturaImpIUG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDatosFacturaImpIUG(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal NoPartida As Integer) As FacturaIMP()
            ' NoPartida stays last, after the three key values, to match its place in the
            ' parameter list.
            Dim results() As Object = Me.Invoke("ObtieneDatosFacturaImpIUG", New Object() {Factura, LetraFolio, RFCEmpresa, NoPartida})
            Return CType(results(0),FacturaIMP())
        End Function
        
        Public Overloads Sub ObtieneDatosFacturaImpIUGAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal NoPartida As Integer)
            Me.ObtieneDatosFacturaImpIUGAsync(Factura, LetraFolio, RFCEmpresa, NoPartida, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneDatosFacturaImpIUGAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal NoPartida As Integer, ByVal userState As Object)
            If (Me.ObtieneDatosFacturaImpIUGOperationCompleted Is Nothing) Then
                Me.ObtieneDatosFacturaImpIUGOperationCompleted = AddressOf Me.OnObtieneDatosFacturaImpIUGOperationCompleted
            End If
            ' The same four positions are used on the asynchronous path.
            Me.InvokeAsync("ObtieneDatosFacturaImpIUG", New Object() {Factura, LetraFolio, RFCEmpresa, NoPartida}, Me.ObtieneDatosFacturaImpIUGOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneDatosFacturaImpIUGOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneDatosFacturaImpIUGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneDatosFacturaImpIUGCompleted(Me, New ObtieneDatosFacturaImpIUGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nothing is returned, but the call still waits for the server's reply and surfaces a
        ''' fault as a SoapException.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegistrarMovimientos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RegistrarMovimientos(ByVal Usuario As String, ByVal Movimiento As String, ByVal Datos As String)
            ' The array Invoke returns is ignored because the operation has no return value.
            Me.Invoke("RegistrarMovimientos", New Object() {Usuario, Movimiento, Datos})
        End Sub
        
        Public Overloads Sub RegistrarMovimientosAsync(ByVal Usuario As String, ByVal Movimiento As String, ByVal Datos As String)
            Me.RegistrarMovimientosAsync(Usuario, Movimiento, Datos, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported only through RegistrarMovimientosCompleted; without a handler, an
        ''' error in the asynchronous call goes unnoticed.
        ''' </summary>
        Public Overloads Sub RegistrarMovimientosAsync(ByVal Usuario As String, ByVal Movimiento As String, ByVal Datos As String, ByVal userState As Object)
            If (Me.RegistrarMovimientosOperationCompleted Is Nothing) Then
                Me.RegistrarMovimientosOperationCompleted = AddressOf Me.OnRegistrarMovimientosOperationCompleted
            End If
            ' Usuario, Movimiento and Datos are all Strings, so their order here must match the
            ' parameter list exactly.
            Me.InvokeAsync("RegistrarMovimientos", New Object() {Usuario, Movimiento, Datos}, Me.RegistrarMovimientosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the other handlers, no results are wrapped, since the operation has no return
        ''' value to carry.
        ''' </summary>
        Private Sub OnRegistrarMovimientosOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegistrarMovimientosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' AsyncCompletedEventArgs carries only the error, the cancellation flag and the
                ' user state. A handler knows the call succeeded only when Error is Nothing and
                ' Cancelled is False.
                RaiseEvent RegistrarMovimientosCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
