' Client-side SOAP proxy members for a remote invoicing web service: remote operations are exposed
' as a blocking call plus a pair of event-based asynchronous overloads. A blocking call packs its
' arguments into an object array in parameter order and passes it, with the operation name, to the
' inherited Invoke. It then casts the first element of the returned array to the declared return
' type. An asynchronous call stores a callback delegate in a per-operation field on first use,
' then starts InvokeAsync with that delegate and the caller's userState. When the base class fires
' the callback, the matching On...OperationCompleted handler wraps the outcome and raises that
' operation's Completed event. Operations without a return value report through plain
' AsyncCompletedEventArgs, so their subscribers get only Error, Cancelled and UserState.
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
        ''' Runs when an ObtieneVersionMinima asynchronous call finishes; the base class calls it
        ''' through the delegate stored by the matching Async overload and passes its completion
        ''' data typed as Object.
        ''' </summary>
        Private Sub OnObtieneVersionMinimaOperationCompleted(ByVal arg As Object)
            ' ObtieneVersionMinimaCompletedEvent is the backing field Visual Basic creates for the
            ' ObtieneVersionMinimaCompleted event. It is Nothing while no handler is attached, so
            ' this test skips building event args that nobody would receive.
            If (Not (Me.ObtieneVersionMinimaCompletedEvent) Is Nothing) Then
                ' The base class hands completion data over as InvokeCompletedEventArgs; CType
                ' unwraps it so that Results, Error, Cancelled and UserState can be copied into
                ' the typed args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on as the raw object array for the typed args class to read. A
                ' failed or cancelled call carries no server reply, so handlers should test Error
                ' and Cancelled before touching any result.
                RaiseEvent ObtieneVersionMinimaCompleted(Me, New ObtieneVersionMinimaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerAviso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerAviso() As String
            ' New Object(-1) {} has upper bound -1 and therefore zero elements, so the request
            ' wrapper is empty. The name string must equal this method's name, because Invoke
            ' finds this method's SoapDocumentMethodAttribute and return type by that name. A SOAP
            ' fault comes back here as a SoapException, and transport failures also throw from
            ' this call.
            Dim results() As Object = Me.Invoke("ObtenerAviso", New Object(-1) {})
            ' results(0) holds the single return element. If it is Nothing, CType to String yields
            ' Nothing without error, so callers must cope with a Nothing string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerAvisoAsync()
            ' Passing Nothing as userState leaves the Completed handler unable to tell overlapping
            ' calls apart. The base class also tracks pending calls by this object, so a second
            ' call started before the first ends needs the other overload with a distinct
            ' userState.
            Me.ObtenerAvisoAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerAvisoAsync(ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and kept in this
            ' field, so later calls reuse it instead of allocating a new one.
            If (Me.ObtenerAvisoOperationCompleted Is Nothing) Then
                Me.ObtenerAvisoOperationCompleted = AddressOf Me.OnObtenerAvisoOperationCompleted
            End If
            ' InvokeAsync returns at once and the request proceeds in the background. The stored
            ' delegate is later posted through the SynchronizationContext captured here, so a call
            ' started on a UI thread raises ObtenerAvisoCompleted on that same thread. userState
            ' comes back as UserState and can also be passed to CancelAsync.
            Me.InvokeAsync("ObtenerAviso", New Object(-1) {}, Me.ObtenerAvisoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ObtenerAviso; it has the same shape as the other handlers: skip
        ''' when unsubscribed, otherwise unwrap and raise.
        ''' </summary>
        Private Sub OnObtenerAvisoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerAvisoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The service's string sits in the first element of invokeArgs.Results, the same
                ' slot the blocking ObtenerAviso reads.
                RaiseEvent ObtenerAvisoCompleted(Me, New ObtenerAvisoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneServicio1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneServicio1() As String
            ' Same empty-argument shape as ObtenerAviso, sent as the ObtieneServicio1 operation
            ' with its own SOAP action.
            Dim results() As Object = Me.Invoke("ObtieneServicio1", New Object(-1) {})
            ' The returned element is cast without a check, so a Nothing reply reaches the caller
            ' as Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneServicio1Async()
            ' Forwards with Nothing as userState; the same rule on overlapping calls applies as
            ' for the other parameterless Async overloads.
            Me.ObtieneServicio1Async(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneServicio1Async(ByVal userState As Object)
            ' The ObtieneServicio1 callback field is filled on first use and then reused.
            If (Me.ObtieneServicio1OperationCompleted Is Nothing) Then
                Me.ObtieneServicio1OperationCompleted = AddressOf Me.OnObtieneServicio1OperationCompleted
            End If
            ' The empty argument array must match the blocking ObtieneServicio1, because
            ' InvokeAsync serializes it against that method's (empty) parameter list.
            Me.InvokeAsync("ObtieneServicio1", New Object(-1) {}, Me.ObtieneServicio1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ObtieneServicio1.
        ''' </summary>
        Private Sub OnObtieneServicio1OperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneServicio1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results; the returned string is in element 0.
                RaiseEvent ObtieneServicio1Completed(Me, New ObtieneServicio1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneServicio2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneServicio2() As String
            ' Differs from ObtieneServicio1 only in the operation name string and the SOAP action
            ' in its attribute.
            Dim results() As Object = Me.Invoke("ObtieneServicio2", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneServicio2Async()
            Me.ObtieneServicio2Async(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneServicio2Async(ByVal userState As Object)
            If (Me.ObtieneServicio2OperationCompleted Is Nothing) Then
                Me.ObtieneServicio2OperationCompleted = AddressOf Me.OnObtieneServicio2OperationCompleted
            End If
            ' Starts ObtieneServicio2 in the background; its completion arrives at
            ' OnObtieneServicio2OperationCompleted through the stored delegate.
            Me.InvokeAsync("ObtieneServicio2", New Object(-1) {}, Me.ObtieneServicio2OperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneServicio2OperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply is dropped here and is never read.
            If (Not (Me.ObtieneServicio2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneServicio2Completed(Me, New ObtieneServicio2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardarRazonSocial", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GuardarRazonSocial(ByVal RFCCliente As String, ByVal Razones As String())
            ' There is no return value, so Invoke's result array is discarded and success shows
            ' only as the absence of an exception. RFCCliente then Razones must stay in parameter
            ' order, because the base class pairs values with this method's parameters by
            ' position, and in the wrapped style each value becomes a child element named after
            ' its parameter.
            Me.Invoke("GuardarRazonSocial", New Object() {RFCCliente, Razones})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardarRazonSocialAsync(ByVal RFCCliente As String, ByVal Razones As String())
            ' Forwards with Nothing as userState to the overload below.
            Me.GuardarRazonSocialAsync(RFCCliente, Razones, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardarRazonSocialAsync(ByVal RFCCliente As String, ByVal Razones As String(), ByVal userState As Object)
            If (Me.GuardarRazonSocialOperationCompleted Is Nothing) Then
                Me.GuardarRazonSocialOperationCompleted = AddressOf Me.OnGuardarRazonSocialOperationCompleted
            End If
            ' The same positional order as GuardarRazonSocial is needed, since InvokeAsync
            ' serializes the array against that method's parameter list.
            Me.InvokeAsync("GuardarRazonSocial", New Object() {RFCCliente, Razones}, Me.GuardarRazonSocialOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardarRazonSocialOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardarRazonSocialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value, plain AsyncCompletedEventArgs is raised and
                ' invokeArgs.Results is dropped, so a handler learns of a server-side failure only
                ' through Error.
                RaiseEvent GuardarRazonSocialCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PrecioUnitario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrecioUnitario(ByVal Producto As Integer, ByVal IVA As Decimal, ByVal Fecha As Date, ByVal Monto As Decimal) As Decimal
            ' Sends Producto, IVA, Fecha and Monto in that order. IVA and Monto are both Decimal,
            ' so swapping them in this array would compile and still send. The IVA value would
            ' then travel under the Monto element, which is why the array order must track the
            ' parameter list.
            Dim results() As Object = Me.Invoke("PrecioUnitario", New Object() {Producto, IVA, Fecha, Monto})
            ' CType unboxes the returned Decimal. If results(0) were Nothing, Visual Basic would
            ' convert it to 0D rather than fail, so a missing value would read as a price of zero.
            Return CType(results(0),Decimal)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PrecioUnitarioAsync(ByVal Producto As Integer, ByVal IVA As Decimal, ByVal Fecha As Date, ByVal Monto As Decimal)
            ' Forwards with Nothing as userState, keeping the four price arguments in the same
            ' order.
            Me.PrecioUnitarioAsync(Producto, IVA, Fecha, Monto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrecioUnitarioAsync(ByVal Producto As Integer, ByVal IVA As Decimal, ByVal Fecha As Date, ByVal Monto As Decimal, ByVal userState As Object)
            If (Me.PrecioUnitarioOperationCompleted Is Nothing) Then
                Me.PrecioUnitarioOperationCompleted = AddressOf Me.OnPrecioUnitarioOperationCompleted
            End If
            ' The argument array mirrors the blocking PrecioUnitario exactly; the Decimal reply
            ' reaches handlers through PrecioUnitarioCompletedEventArgs.
            Me.InvokeAsync("PrecioUnitario", New Object() {Producto, IVA, Fecha, Monto}, Me.PrecioUnitarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnPrecioUnitarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.PrecioUnitarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion data for PrecioUnitario is wrapped with its raw Results; the Decimal
                ' is in element 0.
                RaiseEvent PrecioUnitarioCompleted(Me, New PrecioUnitarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PrecioProducto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrecioProducto(ByVal Producto As Integer, ByVal Estacion As Integer, ByVal Fecha As Date) As Decimal
            ' Producto and Estacion are both Integer, so mixing their positions here would go
            ' unnoticed by the compiler. Fecha is a Date and travels as an XML dateTime value.
            Dim results() As Object = Me.Invoke("PrecioProducto", New Object() {Producto, Estacion, Fecha})
            ' As with PrecioUnitario, a Nothing result would convert to 0D here.
            Return CType(results(0),Decimal)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PrecioProductoAsync(ByVal Producto As Integer, ByVal Estacion As Integer, ByVal Fecha As Date)
            Me.PrecioProductoAsync(Producto, Estacion, Fecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrecioProductoAsync(ByVal Producto As Integer, ByVal Estacion As Integer, ByVal Fecha As Date, ByVal userState As Object)
            If (Me.PrecioProductoOperationCompleted Is Nothing) Then
                Me.PrecioProductoOperationCompleted = AddressOf Me.OnPrecioProductoOperationCompleted
            End If
            ' Same three arguments in the same order as the blocking PrecioProducto.
            Me.InvokeAsync("PrecioProducto", New Object() {Producto, Estacion, Fecha}, Me.PrecioProductoOperationCompleted, userState)
        End Sub
        
        Private Sub OnPrecioProductoOperationCompleted(ByVal arg As Object)
            If (Not (Me.PrecioProductoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached; the Decimal price sits in the first
                ' Results element.
                RaiseEvent PrecioProductoCompleted(Me, New PrecioProductoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregarPago", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregarPago(ByVal RFC As String, ByVal Letra As String, ByVal Factura As Integer, ByVal TipoPago As Integer, ByVal Banco As Integer, ByVal Cuenta As String, ByVal Referencia As String, ByVal Total As Double)
            ' Eight values are packed in declared order. Four are String and three are Integer, so
            ' a positional slip in this array is silent. For example, exchanging Banco and
            ' TipoPago would send each under the other's element name. Total is a Double and is
            ' serialized as an XML double.
            Me.Invoke("AgregarPago", New Object() {RFC, Letra, Factura, TipoPago, Banco, Cuenta, Referencia, Total})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarPagoAsync(ByVal RFC As String, ByVal Letra As String, ByVal Factura As Integer, ByVal TipoPago As Integer, ByVal Banco As Integer, ByVal Cuenta As String, ByVal Referencia As String, ByVal Total As Double)
            ' Forwards all eight payment values unchanged, with Nothing as userState.
            Me.AgregarPagoAsync(RFC, Letra, Factura, TipoPago, Banco, Cuenta, Referencia, Total, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarPagoAsync(ByVal RFC As String, ByVal Letra As String, ByVal Factura As Integer, ByVal TipoPago As Integer, ByVal Banco As Integer, ByVal Cuenta As String, ByVal Referencia As String, ByVal Total As Double, ByVal userState As Object)
            If (Me.AgregarPagoOperationCompleted Is Nothing) Then
                Me.AgregarPagoOperationCompleted = AddressOf Me.OnAgregarPagoOperationCompleted
            End If
            ' The argument array must match the blocking AgregarPago position for position.
            Me.InvokeAsync("AgregarPago", New Object() {RFC, Letra, Factura, TipoPago, Banco, Cuenta, Referencia, Total}, Me.AgregarPagoOperationCompleted, userState)
        End Sub
        
        Private Sub OnAgregarPagoOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgregarPagoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' AgregarPago returns nothing, so only Error, Cancelled and UserState reach the
                ' handler.
                RaiseEvent AgregarPagoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardarVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GuardarVales(ByVal ListaVales As Vales)
            ' A single Vales object is sent as one element. Its XML shape comes from how the Vales
            ' type serializes, not from this method.
            Me.Invoke("GuardarVales", New Object() {ListaVales})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardarValesAsync(ByVal ListaVales As Vales)
            ' Forwards with Nothing as userState.
            Me.GuardarValesAsync(ListaVales, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardarValesAsync(ByVal ListaVales As Vales, ByVal userState As Object)
            If (Me.GuardarValesOperationCompleted Is Nothing) Then
                Me.GuardarValesOperationCompleted = AddressOf Me.OnGuardarValesOperationCompleted
            End If
            ' Starts GuardarVales in the background; the Vales object is serialized against the
            ' blocking method's parameter.
            Me.InvokeAsync("GuardarVales", New Object() {ListaVales}, Me.GuardarValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardarValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardarValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no reply value, so handlers see only the Error, Cancelled and UserState
                ' outcome.
                RaiseEvent GuardarValesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardarValesPreimpresos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GuardarValesPreimpresos(ByVal ListaVales As Vales)
            ' Same call shape as GuardarVales, so the service tells the two apart only by
            ' operation name and SOAP action.
            Me.Invoke("GuardarValesPreimpresos", New Object() {ListaVales})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardarValesPreimpresosAsync(ByVal ListaVales As Vales)
            Me.GuardarValesPreimpresosAsync(ListaVales, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardarValesPreimpresosAsync(ByVal ListaVales As Vales, ByVal userState As Object)
            If (Me.GuardarValesPreimpresosOperationCompleted Is Nothing) Then
                Me.GuardarValesPreimpresosOperationCompleted = AddressOf Me.OnGuardarValesPreimpresosOperationCompleted
            End If
            ' Uses its own callback field, so GuardarVales and GuardarValesPreimpresos completions
            ' never share a handler.
            Me.InvokeAsync("GuardarValesPreimpresos", New Object() {ListaVales}, Me.GuardarValesPreimpresosOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardarValesPreimpresosOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardarValesPreimpresosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Reports GuardarValesPreimpresos completion without results.
                RaiseEvent GuardarValesPreimpresosCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerFoliosAEntregarPre", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerFoliosAEntregarPre(ByVal NoEstacion As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer) As String
            ' NoEstacion, Producto and Cantidad are all Integer, so position alone binds each
            ' value to its element name. For example, NoEstacion 3, Producto 1 and Cantidad 50 go
            ' out as three elements in exactly that order.
            Dim results() As Object = Me.Invoke("ObtenerFoliosAEntregarPre", New Object() {NoEstacion, Producto, Cantidad})
            ' The reply is one string returned as is; any structure inside it is left to the
            ' caller to parse.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerFoliosAEntregarPreAsync(ByVal NoEstacion As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer)
            Me.ObtenerFoliosAEntregarPreAsync(NoEstacion, Producto, Cantidad, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerFoliosAEntregarPreAsync(ByVal NoEstacion As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer, ByVal userState As Object)
            If (Me.ObtenerFoliosAEntregarPreOperationCompleted Is Nothing) Then
                Me.ObtenerFoliosAEntregarPreOperationCompleted = AddressOf Me.OnObtenerFoliosAEntregarPreOperationCompleted
            End If
            ' Same three Integer arguments in the same order as the blocking call.
            Me.InvokeAsync("ObtenerFoliosAEntregarPre", New Object() {NoEstacion, Producto, Cantidad}, Me.ObtenerFoliosAEntregarPreOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerFoliosAEntregarPreOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerFoliosAEntregarPreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string reply is element 0 of the raw Results handed to the typed args.
                RaiseEvent ObtenerFoliosAEntregarPreCompleted(Me, New ObtenerFoliosAEntregarPreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerFoliosADispersarPre", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerFoliosADispersarPre(ByVal NoZona As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer) As String
            ' Same shape as ObtenerFoliosAEntregarPre, but the first value is NoZona, so it goes
            ' out under a different element name and operation.
            Dim results() As Object = Me.Invoke("ObtenerFoliosADispersarPre", New Object() {NoZona, Producto, Cantidad})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerFoliosADispersarPreAsync(ByVal NoZona As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer)
            Me.ObtenerFoliosADispersarPreAsync(NoZona, Producto, Cantidad, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerFoliosADispersarPreAsync(ByVal NoZona As Integer, ByVal Producto As Integer, ByVal Cantidad As Integer, ByVal userState As Object)
            If (Me.ObtenerFoliosADispersarPreOperationCompleted Is Nothing) Then
                Me.ObtenerFoliosADispersarPreOperationCompleted = AddressOf Me.OnObtenerFoliosADispersarPreOperationCompleted
            End If
            ' Keeps the NoZona, Producto, Cantidad order of the blocking method.
            Me.InvokeAsync("ObtenerFoliosADispersarPre", New Object() {NoZona, Producto, Cantidad}, Me.ObtenerFoliosADispersarPreOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerFoliosADispersarPreOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerFoliosADispersarPreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the string reply for ObtenerFoliosADispersarPre subscribers.
                RaiseEvent ObtenerFoliosADispersarPreCompleted(Me, New ObtenerFoliosADispersarPreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneValesDisponiblesADispersar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneValesDisponiblesADispersar(ByVal intZona As Integer) As ValesDisponiblesADispersar()
            ' intZona is the only argument. The base class deserializes the reply into this
            ' method's declared array return type before handing it back in results(0).
            Dim results() As Object = Me.Invoke("ObtieneValesDisponiblesADispersar", New Object() {intZona})
            ' CType only retypes the reference. If results(0) is Nothing, the result is Nothing
            ' rather than an empty array, so callers should test for Nothing before looping.
            Return CType(results(0),ValesDisponiblesADispersar())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneValesDisponiblesADispersarAsync(ByVal intZona As Integer)
            Me.ObtieneValesDisponiblesADispersarAsync(intZona, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneValesDisponiblesADispersarAsync(ByVal intZona As Integer, ByVal userState As Object)
            If (Me.ObtieneValesDisponiblesADispersarOperationCompleted Is Nothing) Then
                Me.ObtieneValesDisponiblesADispersarOperationCompleted = AddressOf Me.OnObtieneValesDisponiblesADispersarOperationCompleted
            End If
            ' One Integer argument, matching the blocking ObtieneValesDisponiblesADispersar.
            Me.InvokeAsync("ObtieneValesDisponiblesADispersar", New Object() {intZona}, Me.ObtieneValesDisponiblesADispersarOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneValesDisponiblesADispersarOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneValesDisponiblesADispersarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The array reply reaches subscribers through element 0 of the raw Results.
                RaiseEvent ObtieneValesDisponiblesADispersarCompleted(Me, New ObtieneValesDisponiblesADispersarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerValesXEstacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerValesXEstacion(ByVal NoEstacion As Integer) As DatoVale()
            ' Single NoEstacion argument; the reply is deserialized as a DatoVale array.
            Dim results() As Object = Me.Invoke("ObtenerValesXEstacion", New Object() {NoEstacion})
            ' As with the other array-returning calls, a Nothing element yields Nothing rather
            ' than an empty array.
            Return CType(results(0),DatoVale())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerValesXEstacionAsync(ByVal NoEstacion As Integer)
            Me.ObtenerValesXEstacionAsync(NoEstacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerValesXEstacionAsync(ByVal NoEstacion As Integer, ByVal userState As Object)
            If (Me.ObtenerValesXEstacionOperationCompleted Is Nothing) Then
                Me.ObtenerValesXEstacionOperationCompleted = AddressOf Me.OnObtenerValesXEstacionOperationCompleted
            End If
            ' Starts ObtenerValesXEstacion in the background with the same single argument.
            Me.InvokeAsync("ObtenerValesXEstacion", New Object() {NoEstacion}, Me.ObtenerValesXEstacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerValesXEstacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerValesXEstacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerValesXEstacionCompleted(Me, New ObtenerValesXEstacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerBancos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerBancos() As Banco()
            ' No arguments are sent; the array reply comes back in results(0).
            Dim results() As Object = Me.Invoke("ObtenerBancos", New Object(-1) {})
            ' A Nothing reply gives Nothing here, not an empty Banco array.
            Return CType(results(0),Banco())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerBancosAsync()
            Me.ObtenerBancosAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerBancosAsync(ByVal userState As Object)
            If (Me.ObtenerBancosOperationCompleted Is Nothing) Then
                Me.ObtenerBancosOperationCompleted = AddressOf Me.OnObtenerBancosOperationCompleted
            End If
            ' The empty argument array matches the parameterless blocking ObtenerBancos.
            Me.InvokeAsync("ObtenerBancos", New Object(-1) {}, Me.ObtenerBancosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerBancosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerBancosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Banco array reply travels as element 0 of the raw Results.
                RaiseEvent ObtenerBancosCompleted(Me, New ObtenerBancosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneValesDatosImp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneValesDatosImp(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As DatoValeImp()
            ' Factura, LetraFolio and RFCEmpresa are sent in that order: one Integer followed by
            ' two Strings. Swapping the two Strings would compile but send each under the other's
            ' element name.
            Dim results() As Object = Me.Invoke("ObtieneValesDatosImp", New Object() {Factura, LetraFolio, RFCEmpresa})
            ' The DatoValeImp array reply is cast as is, so a Nothing reply passes through
            ' unchanged.
            Return CType(results(0),DatoValeImp())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneValesDatosImpAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            ' Forwards to the overload that also takes userState, passing Nothing, so overlapping
            ' calls through this overload cannot be told apart.
            Me.ObtieneValesDatosImpAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
    End Class
    
End Namespace
