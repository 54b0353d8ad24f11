' Client-side SOAP proxy that calls remote invoice, voucher, user and catalog operations over HTTP
' by inheriting SoapHttpClientProtocol. Each remote operation has a synchronous method that passes
' the operation name and an ordered argument array to Invoke, then casts element 0 of the reply.
' Each also has an event-based asynchronous pair: the overload without userState forwards Nothing
' to the overload that takes it. That overload creates a per-operation completion delegate on
' first use and hands it to InvokeAsync. When the call ends, the base class calls that delegate,
' which unpacks InvokeCompletedEventArgs and raises the matching Completed event, but only if a
' handler is attached.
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
        
        '''<remarks/>
        Public Event GeneraValesCompleted As GeneraValesCompletedEventHandler
        
        '''<remarks/>
        Public Event RecepcionValesCompleted As RecepcionValesCompletedEventHandler
        
        '''<remarks/>
        Public Event FolioCompraCompleted As FolioCompraCompletedEventHandler
        
        '''<remarks/>
        Public Event RegresaValesCompleted As RegresaValesCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtieneDenominacionesValesCompleted As ObtieneDenominacionesValesCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtieneUltimaRecepcionValesCompleted As ObtieneUltimaRecepcionValesCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidaValesCompleted As ValidaValesCompletedEventHandler
        
        '''<remarks/>
        Public Event DispersaValesCompleted As DispersaValesCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidarValeACancelarCompleted As ValidarValeACancelarCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtenerValeACancelarCompleted As ObtenerValeACancelarCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtenerReporteDetalladoValesPreCompleted As ObtenerReporteDetalladoValesPreCompletedEventHandler
        
        '''<remarks/>
        Public Event CancelaValeCompleted As CancelaValeCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Obtie"& _ 
            "neDatosFacturaImpECN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDatosFacturaImpECN(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As FacturaIMPECN()
            ' Invoke finds the SoapDocumentMethod attribute through the method named by this
            ' string, so the string must match this method's name exactly. The array must follow
            ' the parameter order: with Factura 150 and LetraFolio "B", those values become the
            ' first and second child elements of the wrapped request, followed by RFCEmpresa. A
            ' SOAP fault or a transport failure surfaces here as an exception, not as a return
            ' value.
            Dim results() As Object = Me.Invoke("ObtieneDatosFacturaImpECN", New Object() {Factura, LetraFolio, RFCEmpresa})
            ' In the wrapped style, element 0 of the reply holds the return value, already
            ' deserialized by XmlSerializer as the declared array type. CType therefore only
            ' converts the boxed reference to the array type.
            Return CType(results(0),FacturaIMPECN())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneDatosFacturaImpECNAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            ' Forwarding Nothing as userState gives up the caller's way to tell concurrent
            ' completions apart. Callers that need to match a completion to its request, or to
            ' cancel one call through the base class CancelAsync, should use the overload that
            ' takes userState.
            Me.ObtieneDatosFacturaImpECNAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneDatosFacturaImpECNAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and kept in the
            ' field. Later calls reuse that one delegate instead of allocating a new one each
            ' time.
            If (Me.ObtieneDatosFacturaImpECNOperationCompleted Is Nothing) Then
                Me.ObtieneDatosFacturaImpECNOperationCompleted = AddressOf Me.OnObtieneDatosFacturaImpECNOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background. The base class
            ' later calls the stored delegate through the synchronization context captured here,
            ' so in a UI application the completion runs on the calling thread.
            Me.InvokeAsync("ObtieneDatosFacturaImpECN", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.ObtieneDatosFacturaImpECNOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped base-class callback to the public typed event for this operation.
        ''' arg is the completion data that InvokeAsync passes back.
        ''' </summary>
        Private Sub OnObtieneDatosFacturaImpECNOperationCompleted(ByVal arg As Object)
            ' ObtieneDatosFacturaImpECNCompletedEvent is the hidden delegate field that Visual
            ' Basic creates for the event. When no handler is attached, the result is dropped
            ' here, and so is any error or cancellation.
            If (Not (Me.ObtieneDatosFacturaImpECNCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync handing this callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. A handler must
                ' check Error and Cancelled before reading the result, because a failed call still
                ' reaches it.
                RaiseEvent ObtieneDatosFacturaImpECNCompleted(Me, New ObtieneDatosFacturaImpECNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Obtie"& _ 
            "neDatosFacturaImpECNRemision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDatosFacturaImpECNRemision(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As FacturaIMPECN()
            ' The request shape matches ObtieneDatosFacturaImpECN, but the operation name and SOAP
            ' action differ, so the server treats this as a separate operation. The reply is again
            ' read from element 0 as a FacturaIMPECN array.
            Dim results() As Object = Me.Invoke("ObtieneDatosFacturaImpECNRemision", New Object() {Factura, LetraFolio, RFCEmpresa})
            Return CType(results(0),FacturaIMPECN())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneDatosFacturaImpECNRemisionAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            ' Same forwarding as the other parameterless-state overloads. The three arguments keep
            ' their order.
            Me.ObtieneDatosFacturaImpECNRemisionAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneDatosFacturaImpECNRemisionAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            ' The delegate field is separate from the one for ObtieneDatosFacturaImpECN, so each
            ' operation raises only its own Completed event.
            If (Me.ObtieneDatosFacturaImpECNRemisionOperationCompleted Is Nothing) Then
                Me.ObtieneDatosFacturaImpECNRemisionOperationCompleted = AddressOf Me.OnObtieneDatosFacturaImpECNRemisionOperationCompleted
            End If
            Me.InvokeAsync("ObtieneDatosFacturaImpECNRemision", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.ObtieneDatosFacturaImpECNRemisionOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneDatosFacturaImpECNRemisionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneDatosFacturaImpECNRemisionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneDatosFacturaImpECNRemisionCompleted(Me, New ObtieneDatosFacturaImpECNRemisionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RFCExcluirIEPSVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RFCExcluirIEPSVales() As String()
            ' New Object(-1) {} builds a zero-length array, because an upper bound of -1 gives no
            ' elements. The operation takes no parameters, so the request wrapper element is
            ' empty.
            Dim results() As Object = Me.Invoke("RFCExcluirIEPSVales", New Object(-1) {})
            ' The reply's element 0 is read as a String array.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub RFCExcluirIEPSValesAsync()
            Me.RFCExcluirIEPSValesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RFCExcluirIEPSValesAsync(ByVal userState As Object)
            If (Me.RFCExcluirIEPSValesOperationCompleted Is Nothing) Then
                Me.RFCExcluirIEPSValesOperationCompleted = AddressOf Me.OnRFCExcluirIEPSValesOperationCompleted
            End If
            ' The empty argument array matches the parameterless synchronous call. Only userState
            ' distinguishes one outstanding call from another.
            Me.InvokeAsync("RFCExcluirIEPSVales", New Object(-1) {}, Me.RFCExcluirIEPSValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnRFCExcluirIEPSValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.RFCExcluirIEPSValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RFCExcluirIEPSValesCompleted(Me, New RFCExcluirIEPSValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Agreg"& _ 
            "arUsuarioIUG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregarUsuarioIUG(ByVal Usuario As String, ByVal Nombre As String, ByVal LetraFolio As String, ByVal TodasLetras As Boolean, ByVal Zona As Integer)
            ' A Sub has no return value, so the results array from Invoke is discarded. Success is
            ' signaled only by the absence of an exception. The Boolean TodasLetras and the
            ' Integer Zona are boxed into the array in signature order.
            Me.Invoke("AgregarUsuarioIUG", New Object() {Usuario, Nombre, LetraFolio, TodasLetras, Zona})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarUsuarioIUGAsync(ByVal Usuario As String, ByVal Nombre As String, ByVal LetraFolio As String, ByVal TodasLetras As Boolean, ByVal Zona As Integer)
            Me.AgregarUsuarioIUGAsync(Usuario, Nombre, LetraFolio, TodasLetras, Zona, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarUsuarioIUGAsync(ByVal Usuario As String, ByVal Nombre As String, ByVal LetraFolio As String, ByVal TodasLetras As Boolean, ByVal Zona As Integer, ByVal userState As Object)
            If (Me.AgregarUsuarioIUGOperationCompleted Is Nothing) Then
                Me.AgregarUsuarioIUGOperationCompleted = AddressOf Me.OnAgregarUsuarioIUGOperationCompleted
            End If
            ' All five arguments go into the array in the same order as in the synchronous call.
            ' Reordering them would send values under the wrong element names.
            Me.InvokeAsync("AgregarUsuarioIUG", New Object() {Usuario, Nombre, LetraFolio, TodasLetras, Zona}, Me.AgregarUsuarioIUGOperationCompleted, userState)
        End Sub
        
        Private Sub OnAgregarUsuarioIUGOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgregarUsuarioIUGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value there is nothing to wrap, so the plain
                ' AsyncCompletedEventArgs carries only Error, Cancelled and UserState.
                ' invokeArgs.Results is not passed on.
                RaiseEvent AgregarUsuarioIUGCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Obten"& _ 
            "erUsuarioIUG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerUsuarioIUG(ByVal Usuario As String) As DatosUsuarioIUG
            ' Usuario is the only argument. Element 0 of the reply is a single DatosUsuarioIUG
            ' object rather than an array, unlike most operations here.
            Dim results() As Object = Me.Invoke("ObtenerUsuarioIUG", New Object() {Usuario})
            Return CType(results(0),DatosUsuarioIUG)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerUsuarioIUGAsync(ByVal Usuario As String)
            Me.ObtenerUsuarioIUGAsync(Usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerUsuarioIUGAsync(ByVal Usuario As String, ByVal userState As Object)
            If (Me.ObtenerUsuarioIUGOperationCompleted Is Nothing) Then
                Me.ObtenerUsuarioIUGOperationCompleted = AddressOf Me.OnObtenerUsuarioIUGOperationCompleted
            End If
            Me.InvokeAsync("ObtenerUsuarioIUG", New Object() {Usuario}, Me.ObtenerUsuarioIUGOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerUsuarioIUGOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerUsuarioIUGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed argument object receives the raw Results array. A handler still has to
                ' check Error before using the user data.
                RaiseEvent ObtenerUsuarioIUGCompleted(Me, New ObtenerUsuarioIUGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Guard"& _ 
            "aFacturaOtros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaFacturaOtros(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal ClienteExxsys As Integer, ByVal Area As Integer, ByVal Depto As Integer, ByVal DiasCredito As Integer) As Resultado
            ' The header object, the Detalles array and the four integers travel in one request,
            ' so the server receives the whole invoice in a single call. The Resultado object in
            ' element 0 is the server's reply to that save.
            Dim results() As Object = Me.Invoke("GuardaFacturaOtros", New Object() {EncFactura, Detalles, ClienteExxsys, Area, Depto, DiasCredito})
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaFacturaOtrosAsync(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal ClienteExxsys As Integer, ByVal Area As Integer, ByVal Depto As Integer, ByVal DiasCredito As Integer)
            Me.GuardaFacturaOtrosAsync(EncFactura, Detalles, ClienteExxsys, Area, Depto, DiasCredito, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaFacturaOtrosAsync(ByVal EncFactura As FacturaEnc, ByVal Detalles() As FacturaDet, ByVal ClienteExxsys As Integer, ByVal Area As Integer, ByVal Depto As Integer, ByVal DiasCredito As Integer, ByVal userState As Object)
            If (Me.GuardaFacturaOtrosOperationCompleted Is Nothing) Then
                Me.GuardaFacturaOtrosOperationCompleted = AddressOf Me.OnGuardaFacturaOtrosOperationCompleted
            End If
            ' The argument array is built the same way as in the synchronous GuardaFacturaOtros.
            ' EncFactura and Detalles are serialized when the background request is written, not
            ' when this line runs.
            Me.InvokeAsync("GuardaFacturaOtros", New Object() {EncFactura, Detalles, ClienteExxsys, Area, Depto, DiasCredito}, Me.GuardaFacturaOtrosOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaFacturaOtrosOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaFacturaOtrosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaFacturaOtrosCompleted(Me, New GuardaFacturaOtrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstaA"& _ 
            "ctivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstaActivo() As Boolean
            Dim results() As Object = Me.Invoke("EstaActivo", New Object(-1) {})
            ' The reply's Boolean arrives boxed in element 0, and CType unboxes it. If the service
            ' cannot be reached, Invoke throws before this line, so this method never reports
            ' False for a service that did not answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EstaActivoAsync()
            Me.EstaActivoAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EstaActivoAsync(ByVal userState As Object)
            If (Me.EstaActivoOperationCompleted Is Nothing) Then
                Me.EstaActivoOperationCompleted = AddressOf Me.OnEstaActivoOperationCompleted
            End If
            ' The operation has no arguments, so concurrent calls can only be told apart by
            ' userState.
            Me.InvokeAsync("EstaActivo", New Object(-1) {}, Me.EstaActivoOperationCompleted, userState)
        End Sub
        
        Private Sub OnEstaActivoOperationCompleted(ByVal arg As Object)
            If (Not (Me.EstaActivoCompletedEvent) Is Nothing) Then
                ' The same cast as in the other completion callbacks. The typed EstaActivo
                ' argument object receives the raw Results.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EstaActivoCompleted(Me, New EstaActivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consu"& _ 
            "ltaRazonSocial", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultaRazonSocial(ByVal RFCCliente As String) As String()
            ' RFCCliente is sent as the only element. The reply in element 0 is a String array.
            Dim results() As Object = Me.Invoke("ConsultaRazonSocial", New Object() {RFCCliente})
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConsultaRazonSocialAsync(ByVal RFCCliente As String)
            Me.ConsultaRazonSocialAsync(RFCCliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConsultaRazonSocialAsync(ByVal RFCCliente As String, ByVal userState As Object)
            If (Me.ConsultaRazonSocialOperationCompleted Is Nothing) Then
                Me.ConsultaRazonSocialOperationCompleted = AddressOf Me.OnConsultaRazonSocialOperationCompleted
            End If
            ' As in the synchronous call, RFCCliente is the only element of the argument array.
            Me.InvokeAsync("ConsultaRazonSocial", New Object() {RFCCliente}, Me.ConsultaRazonSocialOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsultaRazonSocialOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultaRazonSocialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConsultaRazonSocialCompleted(Me, New ConsultaRazonSocialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Obten"& _ 
            "erCatalogo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerCatalogo(ByVal Cat As Catalogos) As CatalogoGenerico()
            ' XmlSerializer serializes Cat according to its Catalogos type, so that type must
            ' match the service's schema for this parameter. Element 0 of the reply is read as an
            ' array of CatalogoGenerico.
            Dim results() As Object = Me.Invoke("ObtenerCatalogo", New Object() {Cat})
            Return CType(results(0),CatalogoGenerico())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerCatalogoAsync(ByVal Cat As Catalogos)
            Me.ObtenerCatalogoAsync(Cat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerCatalogoAsync(ByVal Cat As Catalogos, ByVal userState As Object)
            If (Me.ObtenerCatalogoOperationCompleted Is Nothing) Then
                Me.ObtenerCatalogoOperationCompleted = AddressOf Me.OnObtenerCatalogoOperationCompleted
            End If
            ' The Cat value is boxed into the array at this call.
            Me.InvokeAsync("ObtenerCatalogo", New Object() {Cat}, Me.ObtenerCatalogoOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerCatalogoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerCatalogoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerCatalogoCompleted(Me, New ObtenerCatalogoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Repor"& _ 
            "teClientesVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReporteClientesVales(ByVal Zona As String) As clsReporteClientesVales()
            ' Zona is passed here as a String, while AgregarUsuarioIUG takes Zona as an Integer.
            ' Each follows its own operation's declared parameter type.
            Dim results() As Object = Me.Invoke("ReporteClientesVales", New Object() {Zona})
            Return CType(results(0),clsReporteClientesVales())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReporteClientesValesAsync(ByVal Zona As String)
            Me.ReporteClientesValesAsync(Zona, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReporteClientesValesAsync(ByVal Zona As String, ByVal userState As Object)
            If (Me.ReporteClientesValesOperationCompleted Is Nothing) Then
                Me.ReporteClientesValesOperationCompleted = AddressOf Me.OnReporteClientesValesOperationCompleted
            End If
            ' Zona goes into the argument array as the same String the synchronous call sends.
            Me.InvokeAsync("ReporteClientesVales", New Object() {Zona}, Me.ReporteClientesValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnReporteClientesValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReporteClientesValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed report argument object wraps Results, Error, Cancelled and UserState
                ' unchanged from the base class.
                RaiseEvent ReporteClientesValesCompleted(Me, New ReporteClientesValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Obtie"& _ 
            "neVersionMinima", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneVersionMinima() As String
            ' The request carries no parameters.
            Dim results() As Object = Me.Invoke("ObtieneVersionMinima", New Object(-1) {})
            ' Element 0 is the version text exactly as the server sends it. Any comparison with
            ' the running client's version is left to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneVersionMinimaAsync()
            ' Forwards Nothing as userState, like the other parameterless overloads.
            Me.ObtieneVersionMinimaAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneVersionMinimaAsync(ByVal userState As Object)
            ' Same lazy setup as the other asynchronous methods. The delegate targets
            ' OnObtieneVersionMinimaOperationCompleted.
            If (Me.ObtieneVersionMinimaOperationCompleted Is Nothing) Then
                Me.ObtieneVersionMinimaOperationCompleted = AddressOf Me.OnObtieneVersionMinimaOperationCompleted
            End If
            ' The empty argument array matches the parameterless synchronous ObtieneVersionMinima,
            ' and userState rides along unchanged to the completion callback.
            Me.InvokeAsync("ObtieneVersionMinima", New Object(-1) {}, Me.ObtieneVersionMinimaOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
