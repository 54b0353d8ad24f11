' Calls a remote SOAP web service over HTTP for twelve voucher-related operations, building on the
' SoapHttpClientProtocol base class. Each operation has the same four parts: a blocking function
' that sends the arguments through Invoke and casts the first result, a short async overload that
' passes Nothing as userState, a full async overload that starts InvokeAsync with a cached
' callback delegate, and a private completion handler that turns InvokeCompletedEventArgs into the
' operation's own Completed event. Async results therefore reach callers only through those
' events. CancelAsync exposes the base cancellation, keyed by the userState given when the call
' was started.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The action string is sent as the SOAPAction header, and with Wrapped document/literal
        ''' style the parameter names become the child element names inside the request wrapper, so
        ''' renaming Vales or FolioCompra changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GeneraVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GeneraVales(ByVal Vales As ValesAGenerar, ByVal FolioCompra As Integer) As clsValeGenerado()
            ' Invoke finds this method's SOAP metadata by the name string, so the string must
            ' equal the function name, and the array must list the arguments in declared order:
            ' Vales first, then FolioCompra.
            Dim results() As Object = Me.Invoke("GeneraVales", New Object() {Vales, FolioCompra})
            ' Element 0 of the results array is the deserialized return value; an array result can
            ' come back as Nothing, so callers should check it before looping.
            Return CType(results(0),clsValeGenerado())
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the event args carry no caller token and this call
        ''' cannot be told apart from others for CancelAsync.
        ''' </summary>
        Public Overloads Sub GeneraValesAsync(ByVal Vales As ValesAGenerar, ByVal FolioCompra As Integer)
            Me.GeneraValesAsync(Vales, FolioCompra, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is started; the outcome, including any SOAP or network
        ''' error, arrives later only through the GeneraValesCompleted event.
        ''' </summary>
        Public Overloads Sub GeneraValesAsync(ByVal Vales As ValesAGenerar, ByVal FolioCompra As Integer, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in the field, so later async
            ' calls reuse the same delegate instead of allocating a new one each time.
            If (Me.GeneraValesOperationCompleted Is Nothing) Then
                Me.GeneraValesOperationCompleted = AddressOf Me.OnGeneraValesOperationCompleted
            End If
            ' userState is handed to the base class unchanged; it comes back in the completion
            ' event args and is the key CancelAsync uses to find this pending call.
            Me.InvokeAsync("GeneraVales", New Object() {Vales, FolioCompra}, Me.GeneraValesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the async call; arg is always the
        ''' InvokeCompletedEventArgs built by InvokeAsync, which is why the direct cast below is
        ''' used.
        ''' </summary>
        Private Sub OnGeneraValesOperationCompleted(ByVal arg As Object)
            ' GeneraValesCompletedEvent is the backing field Visual Basic creates for the
            ' GeneraValesCompleted event; it is Nothing when no handler is attached, and in that
            ' case the result is discarded without being raised.
            If (Not (Me.GeneraValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors are not thrown here: a failed request shows up in invokeArgs.Error, and a
                ' cancelled one has Cancelled set, both passed on to the handler.
                RaiseEvent GeneraValesCompleted(Me, New GeneraValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as GeneraVales, but with a single wrapped parameter named Recepcion
        ''' and a string return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RecepcionVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RecepcionVales(ByVal Recepcion As tblRecepcionVales_Param) As String
            ' A one-element array carries the single Recepcion argument; a Nothing argument is
            ' still passed as that element.
            Dim results() As Object = Me.Invoke("RecepcionVales", New Object() {Recepcion})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorthand for the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub RecepcionValesAsync(ByVal Recepcion As tblRecepcionVales_Param)
            Me.RecepcionValesAsync(Recepcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts RecepcionVales without blocking; the returned string is delivered later in
        ''' RecepcionValesCompleted.
        ''' </summary>
        Public Overloads Sub RecepcionValesAsync(ByVal Recepcion As tblRecepcionVales_Param, ByVal userState As Object)
            If (Me.RecepcionValesOperationCompleted Is Nothing) Then
                Me.RecepcionValesOperationCompleted = AddressOf Me.OnRecepcionValesOperationCompleted
            End If
            Me.InvokeAsync("RecepcionVales", New Object() {Recepcion}, Me.RecepcionValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnRecepcionValesOperationCompleted(ByVal arg As Object)
            ' With no handler attached to RecepcionValesCompleted, the completed call's outcome,
            ' including any error, goes unseen.
            If (Not (Me.RecepcionValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RecepcionValesCompleted(Me, New RecepcionValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes no parameters, so its wrapped request element has no children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FolioCompra", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FolioCompra() As Integer
            ' New Object(-1) {} builds a zero-length array, since -1 is the upper bound; Invoke
            ' needs an array even when there are no arguments.
            Dim results() As Object = Me.Invoke("FolioCompra", New Object(-1) {})
            ' CType to Integer under Option Strict Off converts through the Visual Basic runtime;
            ' if results(0) were Nothing, the value returned would be 0 rather than an exception.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub FolioCompraAsync()
            Me.FolioCompraAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' As with the blocking call, the async request sends an empty argument array, and the
        ''' integer result reaches the FolioCompraCompleted event.
        ''' </summary>
        Public Overloads Sub FolioCompraAsync(ByVal userState As Object)
            If (Me.FolioCompraOperationCompleted Is Nothing) Then
                Me.FolioCompraOperationCompleted = AddressOf Me.OnFolioCompraOperationCompleted
            End If
            Me.InvokeAsync("FolioCompra", New Object(-1) {}, Me.FolioCompraOperationCompleted, userState)
        End Sub
        
        Private Sub OnFolioCompraOperationCompleted(ByVal arg As Object)
            If (Not (Me.FolioCompraCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FolioCompraCompleted(Me, New FolioCompraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same parameter type as RecepcionVales; only the action and operation name
        ''' differ, and those decide which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegresaVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegresaVales(ByVal Recepcion As tblRecepcionVales_Param) As String
            ' The name passed here is RegresaVales, so the RegresaVales metadata is used even
            ' though the argument could equally be sent to RecepcionVales.
            Dim results() As Object = Me.Invoke("RegresaVales", New Object() {Recepcion})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub RegresaValesAsync(ByVal Recepcion As tblRecepcionVales_Param)
            Me.RegresaValesAsync(Recepcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached RegresaValesOperationCompleted delegate is kept separate from the
        ''' RecepcionVales one, so each operation raises only its own event.
        ''' </summary>
        Public Overloads Sub RegresaValesAsync(ByVal Recepcion As tblRecepcionVales_Param, ByVal userState As Object)
            If (Me.RegresaValesOperationCompleted Is Nothing) Then
                Me.RegresaValesOperationCompleted = AddressOf Me.OnRegresaValesOperationCompleted
            End If
            Me.InvokeAsync("RegresaVales", New Object() {Recepcion}, Me.RegresaValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegresaValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegresaValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RegresaValesCompleted(Me, New RegresaValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless operation that returns an array of tblProductos elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneDenominacionesVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDenominacionesVales() As tblProductos()
            Dim results() As Object = Me.Invoke("ObtieneDenominacionesVales", New Object(-1) {})
            ' The cast needs the whole response array to be tblProductos; an empty or missing
            ' result yields an empty array or Nothing, and callers should handle both.
            Return CType(results(0),tblProductos())
        End Function
        
        Public Overloads Sub ObtieneDenominacionesValesAsync()
            Me.ObtieneDenominacionesValesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses an empty argument array like FolioCompraAsync; the product array arrives in
        ''' ObtieneDenominacionesValesCompleted.
        ''' </summary>
        Public Overloads Sub ObtieneDenominacionesValesAsync(ByVal userState As Object)
            If (Me.ObtieneDenominacionesValesOperationCompleted Is Nothing) Then
                Me.ObtieneDenominacionesValesOperationCompleted = AddressOf Me.OnObtieneDenominacionesValesOperationCompleted
            End If
            Me.InvokeAsync("ObtieneDenominacionesVales", New Object(-1) {}, Me.ObtieneDenominacionesValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneDenominacionesValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneDenominacionesValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneDenominacionesValesCompleted(Me, New ObtieneDenominacionesValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both integers go into the request as elements named intZona and Tipo, in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneUltimaRecepcionVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneUltimaRecepcionVales(ByVal intZona As Integer, ByVal Tipo As Integer) As tblRecepcionVales()
            ' Swapping intZona and Tipo in this array would send each value under the other's
            ' position, so the order must follow the signature.
            Dim results() As Object = Me.Invoke("ObtieneUltimaRecepcionVales", New Object() {intZona, Tipo})
            Return CType(results(0),tblRecepcionVales())
        End Function
        
        Public Overloads Sub ObtieneUltimaRecepcionValesAsync(ByVal intZona As Integer, ByVal Tipo As Integer)
            Me.ObtieneUltimaRecepcionValesAsync(intZona, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Boxes both integers into the argument array; the tblRecepcionVales array result is
        ''' raised later through ObtieneUltimaRecepcionValesCompleted.
        ''' </summary>
        Public Overloads Sub ObtieneUltimaRecepcionValesAsync(ByVal intZona As Integer, ByVal Tipo As Integer, ByVal userState As Object)
            If (Me.ObtieneUltimaRecepcionValesOperationCompleted Is Nothing) Then
                Me.ObtieneUltimaRecepcionValesOperationCompleted = AddressOf Me.OnObtieneUltimaRecepcionValesOperationCompleted
            End If
            Me.InvokeAsync("ObtieneUltimaRecepcionVales", New Object() {intZona, Tipo}, Me.ObtieneUltimaRecepcionValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneUltimaRecepcionValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneUltimaRecepcionValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneUltimaRecepcionValesCompleted(Me, New ObtieneUltimaRecepcionValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one ValidaVales_Param object and receives an integer; what the number means is
        ''' decided on the server side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidaVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaVales(ByVal Param As ValidaVales_Param) As Integer
            Dim results() As Object = Me.Invoke("ValidaVales", New Object() {Param})
            ' As with FolioCompra, a Nothing result would be converted to 0, which cannot be told
            ' apart from a real 0 reply.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub ValidaValesAsync(ByVal Param As ValidaVales_Param)
            Me.ValidaValesAsync(Param, Nothing)
        End Sub
        
        ''' <summary>
        ''' The integer result of the async form is read from the ValidaValesCompleted event args,
        ''' not returned here.
        ''' </summary>
        Public Overloads Sub ValidaValesAsync(ByVal Param As ValidaVales_Param, ByVal userState As Object)
            If (Me.ValidaValesOperationCompleted Is Nothing) Then
                Me.ValidaValesOperationCompleted = AddressOf Me.OnValidaValesOperationCompleted
            End If
            Me.InvokeAsync("ValidaVales", New Object() {Param}, Me.ValidaValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidaValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidaValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidaValesCompleted(Me, New ValidaValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one ValesADispersar object and gets back a string reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DispersaVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DispersaVales(ByVal Param As ValesADispersar) As String
            Dim results() As Object = Me.Invoke("DispersaVales", New Object() {Param})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DispersaValesAsync(ByVal Param As ValesADispersar)
            Me.DispersaValesAsync(Param, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts DispersaVales in the background; the string result and any fault both arrive in
        ''' DispersaValesCompleted.
        ''' </summary>
        Public Overloads Sub DispersaValesAsync(ByVal Param As ValesADispersar, ByVal userState As Object)
            If (Me.DispersaValesOperationCompleted Is Nothing) Then
                Me.DispersaValesOperationCompleted = AddressOf Me.OnDispersaValesOperationCompleted
            End If
            Me.InvokeAsync("DispersaVales", New Object() {Param}, Me.DispersaValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnDispersaValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.DispersaValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DispersaValesCompleted(Me, New DispersaValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes three integers, zone, product and folio, and returns a string reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidarValeACancelar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidarValeACancelar(ByVal intZona As Integer, ByVal intProducto As Integer, ByVal intFolio As Integer) As String
            ' The three values travel in the order intZona, intProducto, intFolio, which must
            ' match the parameter list.
            Dim results() As Object = Me.Invoke("ValidarValeACancelar", New Object() {intZona, intProducto, intFolio})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ValidarValeACancelarAsync(ByVal intZona As Integer, ByVal intProducto As Integer, ByVal intFolio As Integer)
            Me.ValidarValeACancelarAsync(intZona, intProducto, intFolio, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same three identifiers are forwarded unchanged; no range or sign check is done on
        ''' the client before sending.
        ''' </summary>
        Public Overloads Sub ValidarValeACancelarAsync(ByVal intZona As Integer, ByVal intProducto As Integer, ByVal intFolio As Integer, ByVal userState As Object)
            If (Me.ValidarValeACancelarOperationCompleted Is Nothing) Then
                Me.ValidarValeACancelarOperationCompleted = AddressOf Me.OnValidarValeACancelarOperationCompleted
            End If
            Me.InvokeAsync("ValidarValeACancelar", New Object() {intZona, intProducto, intFolio}, Me.ValidarValeACancelarOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidarValeACancelarOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidarValeACancelarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidarValeACancelarCompleted(Me, New ValidarValeACancelarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same three inputs as ValidarValeACancelar but returns an array of
        ''' ValesACancelar elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerValeACancelar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerValeACancelar(ByVal intZona As Integer, ByVal intProducto As Integer, ByVal intFolio As Integer) As ValesACancelar()
            Dim results() As Object = Me.Invoke("ObtenerValeACancelar", New Object() {intZona, intProducto, intFolio})
            ' A reply with no elements gives an empty array or Nothing, so callers should check
            ' before indexing item 0.
            Return CType(results(0),ValesACancelar())
        End Function
        
        Public Overloads Sub ObtenerValeACancelarAsync(ByVal intZona As Integer, ByVal intProducto As Integer, ByVal intFolio As Integer)
            Me.ObtenerValeACancelarAsync(intZona, intProducto, intFolio, Nothing)
        End Sub
        
        ''' <summary>
        ''' The ValesACancelar array for the async form comes through ObtenerValeACancelarCompleted.
        ''' </summary>
        Public Overloads Sub ObtenerValeACancelarAsync(ByVal intZona As Integer, ByVal intProducto As Integer, ByVal intFolio As Integer, ByVal userState As Object)
            If (Me.ObtenerValeACancelarOperationCompleted Is Nothing) Then
                Me.ObtenerValeACancelarOperationCompleted = AddressOf Me.OnObtenerValeACancelarOperationCompleted
            End If
            Me.InvokeAsync("ObtenerValeACancelar", New Object() {intZona, intProducto, intFolio}, Me.ObtenerValeACancelarOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerValeACancelarOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerValeACancelarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerValeACancelarCompleted(Me, New ObtenerValeACancelarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five integers define the report query: zone, station, a folio range from intFolioInicial
        ''' to intFolioFinal, and Denominacion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerReporteDetalladoValesPre", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerReporteDetalladoValesPre(ByVal intZona As Integer, ByVal intEstacion As Integer, ByVal intFolioInicial As Integer, ByVal intFolioFinal As Integer, ByVal Denominacion As Integer) As clsReporteValesPreDetallado()
            ' The folio bounds are sent exactly as given; an initial folio above the final one is
            ' not swapped or rejected here, so the server decides the result.
            Dim results() As Object = Me.Invoke("ObtenerReporteDetalladoValesPre", New Object() {intZona, intEstacion, intFolioInicial, intFolioFinal, Denominacion})
            Return CType(results(0),clsReporteValesPreDetallado())
        End Function
        
        Public Overloads Sub ObtenerReporteDetalladoValesPreAsync(ByVal intZona As Integer, ByVal intEstacion As Integer, ByVal intFolioInicial As Integer, ByVal intFolioFinal As Integer, ByVal Denominacion As Integer)
            Me.ObtenerReporteDetalladoValesPreAsync(intZona, intEstacion, intFolioInicial, intFolioFinal, Denominacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same five arguments as the blocking call, plus userState; the report rows reach
        ''' ObtenerReporteDetalladoValesPreCompleted.
        ''' </summary>
        Public Overloads Sub ObtenerReporteDetalladoValesPreAsync(ByVal intZona As Integer, ByVal intEstacion As Integer, ByVal intFolioInicial As Integer, ByVal intFolioFinal As Integer, ByVal Denominacion As Integer, ByVal userState As Object)
            If (Me.ObtenerReporteDetalladoValesPreOperationCompleted Is Nothing) Then
                Me.ObtenerReporteDetalladoValesPreOperationCompleted = AddressOf Me.OnObtenerReporteDetalladoValesPreOperationCompleted
            End If
            Me.InvokeAsync("ObtenerReporteDetalladoValesPre", New Object() {intZona, intEstacion, intFolioInicial, intFolioFinal, Denominacion}, Me.ObtenerReporteDetalladoValesPreOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerReporteDetalladoValesPreOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerReporteDetalladoValesPreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerReporteDetalladoValesPreCompleted(Me, New ObtenerReporteDetalladoValesPreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mixes three integer keys with two strings, Usuario and Motivo, and returns a string
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CancelaVale", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelaVale(ByVal intZona As Integer, ByVal intProducto As Integer, ByVal intFolio As Integer, ByVal Usuario As String, ByVal Motivo As String) As String
            ' The strings are serialized as the Usuario and Motivo elements after the three
            ' integers, in this order.
            Dim results() As Object = Me.Invoke("CancelaVale", New Object() {intZona, intProducto, intFolio, Usuario, Motivo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CancelaValeAsync(ByVal intZona As Integer, ByVal intProducto As Integer, ByVal intFolio As Integer, ByVal Usuario As String, ByVal Motivo As String)
            Me.CancelaValeAsync(intZona, intProducto, intFolio, Usuario, Motivo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async form raises CancelaValeCompleted with the reply string or the error.
        ''' </summary>
        Public Overloads Sub CancelaValeAsync(ByVal intZona As Integer, ByVal intProducto As Integer, ByVal intFolio As Integer, ByVal Usuario As String, ByVal Motivo As String, ByVal userState As Object)
            If (Me.CancelaValeOperationCompleted Is Nothing) Then
                Me.CancelaValeOperationCompleted = AddressOf Me.OnCancelaValeOperationCompleted
            End If
            Me.InvokeAsync("CancelaVale", New Object() {intZona, intProducto, intFolio, Usuario, Motivo}, Me.CancelaValeOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelaValeOperationCompleted(ByVal arg As Object)
            If (Not (Me.CancelaValeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelaValeCompleted(Me, New CancelaValeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base CancelAsync to make it public; it cancels the pending call started with
        ''' the same userState object, whose completion event then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for a localhost address on port 1024 or higher; anything else,
        ''' including an empty input, gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Returns False for a missing URL before any parsing is attempted.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string makes the Uri constructor throw instead of returning
            ' False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both tests must pass: a localhost URL on port 8080 gives True, one on the default
            ' HTTP port 80 gives False, and a different host on port 8080 also gives False; the
            ' host comparison ignores case, so LOCALHOST matches.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
