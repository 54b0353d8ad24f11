' Client-side SOAP proxy for a remote invoicing service: each operation has a blocking call and
' event-based asynchronous overloads. A blocking call passes the operation name and a positional
' argument array to the inherited Invoke, then casts the first element of the returned array to
' the result type. An async call creates its completion delegate on first use and stores it in a
' per-operation field. It then starts InvokeAsync with that delegate and the caller's userState.
' When the call ends, the delegate raises the matching Completed event with the result, error,
' cancellation flag and userState. Operations share no state beyond what the
' SoapHttpClientProtocol base class holds.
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
        Public Overloads Sub CancelarFacturaAsync(ByVal RFCEmpresa As String, ByVal LetraFolio As String, ByVal Factura As Integer, ByVal UsuarioCancelacion As String, ByVal MaquinaCancelacion As String, ByVal Tipo As Integer, ByVal userState As Object)
            ' The completion delegate is created on the first async CancelarFactura call and
            ' reused by every later one on this proxy instance, so overlapping calls reach the
            ' same callback and can only be told apart through the userState they passed.
            If (Me.CancelarFacturaOperationCompleted Is Nothing) Then
                Me.CancelarFacturaOperationCompleted = AddressOf Me.OnCancelarFacturaOperationCompleted
            End If
            ' The base class serializes the array by position into the wrapped SOAP body, so the
            ' order must match the parameter list of the SOAP-attributed method named
            ' CancelarFactura: six values here. userState is not sent; it is only handed back in
            ' the completion args.
            Me.InvokeAsync("CancelarFactura", New Object() {RFCEmpresa, LetraFolio, Factura, UsuarioCancelacion, MaquinaCancelacion, Tipo}, Me.CancelarFacturaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether the call succeeded, faulted or was cancelled.
        ''' arg is the InvokeCompletedEventArgs the base class builds for that call.
        ''' </summary>
        Private Sub OnCancelarFacturaOperationCompleted(ByVal arg As Object)
            ' CancelarFacturaCompletedEvent is the backing delegate VB generates for the
            ' CancelarFacturaCompleted event. With no handler attached, the whole outcome is
            ' discarded, including any server error.
            If (Not (Me.CancelarFacturaCompletedEvent) Is Nothing) Then
                ' Results carries the response values, Error the fault or transport exception, and
                ' Cancelled whether the call was aborted before completing.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the outcome as CancelarFacturaCompletedEventArgs so handlers get an
                ' operation-specific type. Handlers should check Error and Cancelled before using
                ' any result.
                RaiseEvent CancelarFacturaCompleted(Me, New CancelarFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegenerarFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegenerarFactura(ByVal RFCEmpresa As String, ByVal LetraFolio As String, ByVal Factura As Integer) As Resultado
            ' Invoke blocks the calling thread until the response arrives. It throws, for example
            ' SoapException on a server fault or WebException on a transport failure, instead of
            ' returning, so no Resultado comes back on error.
            Dim results() As Object = Me.Invoke("RegenerarFactura", New Object() {RFCEmpresa, LetraFolio, Factura})
            ' Element 0 is the operation's return value; out parameters would follow it, and this
            ' operation has none. If the response carries no result element, the value is Nothing
            ' and so is the return.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RegenerarFacturaAsync(ByVal RFCEmpresa As String, ByVal LetraFolio As String, ByVal Factura As Integer)
            ' Passing Nothing as userState means handlers cannot tell this call apart from other
            ' RegenerarFactura calls started through this overload.
            Me.RegenerarFacturaAsync(RFCEmpresa, LetraFolio, Factura, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RegenerarFacturaAsync(ByVal RFCEmpresa As String, ByVal LetraFolio As String, ByVal Factura As Integer, ByVal userState As Object)
            ' Same lazy setup as the other operations. The field keeps one delegate per operation,
            ' so RegenerarFactura completions never reach another operation's event.
            If (Me.RegenerarFacturaOperationCompleted Is Nothing) Then
                Me.RegenerarFacturaOperationCompleted = AddressOf Me.OnRegenerarFacturaOperationCompleted
            End If
            ' Three values in parameter order: company RFC, folio letter and invoice number. For
            ' example, ("X", "A", 15) goes out as a RegenerarFactura element holding RFCEmpresa,
            ' LetraFolio and Factura children in the tempuri namespace.
            Me.InvokeAsync("RegenerarFactura", New Object() {RFCEmpresa, LetraFolio, Factura}, Me.RegenerarFacturaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for RegenerarFactura. It follows the same route as every other operation
        ''' here, and only the event and args type differ.
        ''' </summary>
        Private Sub OnRegenerarFacturaOperationCompleted(ByVal arg As Object)
            ' The completion is dropped silently unless some handler has subscribed to
            ' RegenerarFacturaCompleted.
            If (Not (Me.RegenerarFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array goes to RegenerarFacturaCompletedEventArgs, which gives
                ' handlers access to the Resultado the server returned.
                RaiseEvent RegenerarFacturaCompleted(Me, New RegenerarFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EliminaDirecciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EliminaDirecciones(ByVal Cliente As Integer) As Resultado
            ' One integer client id makes up the whole request. EliminaDirecciones(42) sends a
            ' wrapped EliminaDirecciones element containing a single Cliente element with the
            ' value 42.
            Dim results() As Object = Me.Invoke("EliminaDirecciones", New Object() {Cliente})
            ' The Resultado is cast as-is. Any success or failure the service reports inside it
            ' has to be inspected by the caller, because only transport failures and SOAP faults
            ' throw.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EliminaDireccionesAsync(ByVal Cliente As Integer)
            ' Forwards to the two-argument overload with a Nothing userState.
            Me.EliminaDireccionesAsync(Cliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EliminaDireccionesAsync(ByVal Cliente As Integer, ByVal userState As Object)
            ' The delegate field stays Nothing until the first asynchronous EliminaDirecciones
            ' call and is never reset afterwards.
            If (Me.EliminaDireccionesOperationCompleted Is Nothing) Then
                Me.EliminaDireccionesOperationCompleted = AddressOf Me.OnEliminaDireccionesOperationCompleted
            End If
            ' Returns at once; the outcome arrives only through the EliminaDireccionesCompleted
            ' event, so a caller needing the Resultado must subscribe before starting the call.
            Me.InvokeAsync("EliminaDirecciones", New Object() {Cliente}, Me.EliminaDireccionesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class after the EliminaDirecciones request ends in any way.
        ''' </summary>
        Private Sub OnEliminaDireccionesOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the completion is ignored, and a failed call produces no
            ' visible error.
            If (Not (Me.EliminaDireccionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array from the base args goes into the operation-specific args so
                ' that handlers can read the Resultado.
                RaiseEvent EliminaDireccionesCompleted(Me, New EliminaDireccionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EliminaCorreos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EliminaCorreos(ByVal Cliente As Integer) As Resultado
            ' Same shape as EliminaDirecciones, with a different operation name. A client id of 0
            ' or a negative one is sent unchanged, because nothing here checks it.
            Dim results() As Object = Me.Invoke("EliminaCorreos", New Object() {Cliente})
            ' The first response element is cast to Resultado; it is Nothing when the response has
            ' no result element.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EliminaCorreosAsync(ByVal Cliente As Integer)
            ' Starts the call without a userState.
            Me.EliminaCorreosAsync(Cliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EliminaCorreosAsync(ByVal Cliente As Integer, ByVal userState As Object)
            ' Created lazily, and reused for every later EliminaCorreos call on this instance.
            If (Me.EliminaCorreosOperationCompleted Is Nothing) Then
                Me.EliminaCorreosOperationCompleted = AddressOf Me.OnEliminaCorreosOperationCompleted
            End If
            ' Single-element array holding the client id; userState is passed through to the
            ' completion args untouched.
            Me.InvokeAsync("EliminaCorreos", New Object() {Cliente}, Me.EliminaCorreosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for EliminaCorreos.
        ''' </summary>
        Private Sub OnEliminaCorreosOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.EliminaCorreosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results from the base args are passed on so the handler can read the returned
                ' Resultado.
                RaiseEvent EliminaCorreosCompleted(Me, New EliminaCorreosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReenviarFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReenviarFactura(ByVal RFC As String, ByVal letrafolio As String, ByVal factura As Integer)
            ' A Sub: the array Invoke returns is ignored, because the operation declares no return
            ' value. Success is signalled only by Invoke returning without an exception.
            Me.Invoke("ReenviarFactura", New Object() {RFC, letrafolio, factura})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReenviarFacturaAsync(ByVal RFC As String, ByVal letrafolio As String, ByVal factura As Integer)
            ' Forwards with Nothing as userState.
            Me.ReenviarFacturaAsync(RFC, letrafolio, factura, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReenviarFacturaAsync(ByVal RFC As String, ByVal letrafolio As String, ByVal factura As Integer, ByVal userState As Object)
            ' Lazy one-time creation of the ReenviarFactura completion delegate.
            If (Me.ReenviarFacturaOperationCompleted Is Nothing) Then
                Me.ReenviarFacturaOperationCompleted = AddressOf Me.OnReenviarFacturaOperationCompleted
            End If
            ' Sends RFC, folio letter and invoice number, in that order, matching the
            ' ReenviarFactura parameter list.
            Me.InvokeAsync("ReenviarFactura", New Object() {RFC, letrafolio, factura}, Me.ReenviarFacturaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for a call with no result value.
        ''' </summary>
        Private Sub OnReenviarFacturaOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the outcome, including errors, is discarded.
            If (Not (Me.ReenviarFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is used because there is no result to carry.
                ' Invoke results are not read, and only error, cancellation and userState reach
                ' the handler.
                RaiseEvent ReenviarFacturaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BorrarPDF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub BorrarPDF(ByVal filename As String)
            ' Sends only a file name string, without inspecting it, and returns nothing. Any
            ' problem surfaces only as an exception from Invoke.
            Me.Invoke("BorrarPDF", New Object() {filename})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BorrarPDFAsync(ByVal filename As String)
            ' Forwards with Nothing userState.
            Me.BorrarPDFAsync(filename, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BorrarPDFAsync(ByVal filename As String, ByVal userState As Object)
            ' Delegate created on first use and kept for later BorrarPDF calls.
            If (Me.BorrarPDFOperationCompleted Is Nothing) Then
                Me.BorrarPDFOperationCompleted = AddressOf Me.OnBorrarPDFOperationCompleted
            End If
            ' One-element array with the file name.
            Me.InvokeAsync("BorrarPDF", New Object() {filename}, Me.BorrarPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for BorrarPDF.
        ''' </summary>
        Private Sub OnBorrarPDFOperationCompleted(ByVal arg As Object)
            ' Fires only when a handler is attached.
            If (Not (Me.BorrarPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Carries no result, so the base-library AsyncCompletedEventArgs is enough;
                ' handlers learn success only from a Nothing Error and Cancelled being False.
                RaiseEvent BorrarPDFCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtienePermisosFac", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtienePermisosFac(ByVal Usuario As String) As Permisos
            ' Takes a user name and returns a Permisos object describing that user's access. The
            ' object is deserialized from the response, so changing it locally does not affect the
            ' server.
            Dim results() As Object = Me.Invoke("ObtienePermisosFac", New Object() {Usuario})
            ' Cast of the first response element; Nothing if the service returns no Permisos
            ' element.
            Return CType(results(0),Permisos)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtienePermisosFacAsync(ByVal Usuario As String)
            ' Starts the permissions query without a userState.
            Me.ObtienePermisosFacAsync(Usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtienePermisosFacAsync(ByVal Usuario As String, ByVal userState As Object)
            ' Lazily created and reused completion delegate for ObtienePermisosFac.
            If (Me.ObtienePermisosFacOperationCompleted Is Nothing) Then
                Me.ObtienePermisosFacOperationCompleted = AddressOf Me.OnObtienePermisosFacOperationCompleted
            End If
            ' Single argument, the user name.
            Me.InvokeAsync("ObtienePermisosFac", New Object() {Usuario}, Me.ObtienePermisosFacOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the permissions query.
        ''' </summary>
        Private Sub OnObtienePermisosFacOperationCompleted(ByVal arg As Object)
            ' Discarded when nobody subscribes to ObtienePermisosFacCompleted.
            If (Not (Me.ObtienePermisosFacCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is passed on so the handler's args can expose the Permisos
                ' value.
                RaiseEvent ObtienePermisosFacCompleted(Me, New ObtienePermisosFacCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerPermisosEspeciales(ByVal Modulo As String, ByVal Usuario As String) As PermisosEspeciales
            ' Two strings in order, module first and then user. Swapping them would still
            ' serialize, but under the wrong element names, so argument order matters.
            Dim results() As Object = Me.Invoke("ObtenerPermisosEspeciales", New Object() {Modulo, Usuario})
            ' The first response element is cast to PermisosEspeciales.
            Return CType(results(0),PermisosEspeciales)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerPermisosEspecialesAsync(ByVal Modulo As String, ByVal Usuario As String)
            ' Forwards with Nothing as userState.
            Me.ObtenerPermisosEspecialesAsync(Modulo, Usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerPermisosEspecialesAsync(ByVal Modulo As String, ByVal Usuario As String, ByVal userState As Object)
            ' Created once and reused for every later ObtenerPermisosEspeciales call.
            If (Me.ObtenerPermisosEspecialesOperationCompleted Is Nothing) Then
                Me.ObtenerPermisosEspecialesOperationCompleted = AddressOf Me.OnObtenerPermisosEspecialesOperationCompleted
            End If
            ' Two-element array, Modulo then Usuario, in the declared parameter order.
            Me.InvokeAsync("ObtenerPermisosEspeciales", New Object() {Modulo, Usuario}, Me.ObtenerPermisosEspecialesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the special-permissions query.
        ''' </summary>
        Private Sub OnObtenerPermisosEspecialesOperationCompleted(ByVal arg As Object)
            ' Raised only for attached handlers.
            If (Not (Me.ObtenerPermisosEspecialesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are handed to ObtenerPermisosEspecialesCompletedEventArgs for typed
                ' access by handlers.
                RaiseEvent ObtenerPermisosEspecialesCompleted(Me, New ObtenerPermisosEspecialesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneConfEst", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneConfEst(ByVal Estacion As Integer) As ConfEstaciones
            ' Reads a station's configuration by integer id. The returned ConfEstaciones has the
            ' same type that GuardaConfEstacion accepts, so a value read here can be edited and
            ' sent back.
            Dim results() As Object = Me.Invoke("ObtieneConfEst", New Object() {Estacion})
            ' Cast of element 0 to ConfEstaciones.
            Return CType(results(0),ConfEstaciones)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneConfEstAsync(ByVal Estacion As Integer)
            ' Forwards with Nothing userState.
            Me.ObtieneConfEstAsync(Estacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneConfEstAsync(ByVal Estacion As Integer, ByVal userState As Object)
            ' Lazy creation of the ObtieneConfEst completion delegate.
            If (Me.ObtieneConfEstOperationCompleted Is Nothing) Then
                Me.ObtieneConfEstOperationCompleted = AddressOf Me.OnObtieneConfEstOperationCompleted
            End If
            ' Single integer station id.
            Me.InvokeAsync("ObtieneConfEst", New Object() {Estacion}, Me.ObtieneConfEstOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the station configuration query.
        ''' </summary>
        Private Sub OnObtieneConfEstOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is subscribed.
            If (Not (Me.ObtieneConfEstCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are passed on so handlers can read the ConfEstaciones value.
                RaiseEvent ObtieneConfEstCompleted(Me, New ObtieneConfEstCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregaPermisoEstacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregaPermisoEstacion(ByVal Usuario As String, ByVal Estacion() As Integer)
            ' The station ids are sent as one serialized integer array rather than as separate
            ' values, so a single call covers several stations; an empty array still produces a
            ' request.
            Me.Invoke("AgregaPermisoEstacion", New Object() {Usuario, Estacion})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregaPermisoEstacionAsync(ByVal Usuario As String, ByVal Estacion() As Integer)
            ' Forwards with Nothing as userState.
            Me.AgregaPermisoEstacionAsync(Usuario, Estacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregaPermisoEstacionAsync(ByVal Usuario As String, ByVal Estacion() As Integer, ByVal userState As Object)
            ' Delegate created on the first async AgregaPermisoEstacion call.
            If (Me.AgregaPermisoEstacionOperationCompleted Is Nothing) Then
                Me.AgregaPermisoEstacionOperationCompleted = AddressOf Me.OnAgregaPermisoEstacionOperationCompleted
            End If
            ' Two elements: the user name, and the whole station array as a single value.
            Me.InvokeAsync("AgregaPermisoEstacion", New Object() {Usuario, Estacion}, Me.AgregaPermisoEstacionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for granting station permissions.
        ''' </summary>
        Private Sub OnAgregaPermisoEstacionOperationCompleted(ByVal arg As Object)
            ' Only raised when a handler exists.
            If (Not (Me.AgregaPermisoEstacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Carries no result; handlers see only error, cancellation and userState.
                RaiseEvent AgregaPermisoEstacionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitarPermisoEstacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QuitarPermisoEstacion(ByVal Usuario As String)
            ' Takes only the user name, with no station list, unlike AgregaPermisoEstacion.
            Me.Invoke("QuitarPermisoEstacion", New Object() {Usuario})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuitarPermisoEstacionAsync(ByVal Usuario As String)
            ' Forwards with Nothing userState.
            Me.QuitarPermisoEstacionAsync(Usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuitarPermisoEstacionAsync(ByVal Usuario As String, ByVal userState As Object)
            ' Lazily created completion delegate for QuitarPermisoEstacion.
            If (Me.QuitarPermisoEstacionOperationCompleted Is Nothing) Then
                Me.QuitarPermisoEstacionOperationCompleted = AddressOf Me.OnQuitarPermisoEstacionOperationCompleted
            End If
            ' Single-element array with the user name.
            Me.InvokeAsync("QuitarPermisoEstacion", New Object() {Usuario}, Me.QuitarPermisoEstacionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for removing station permissions.
        ''' </summary>
        Private Sub OnQuitarPermisoEstacionOperationCompleted(ByVal arg As Object)
            ' Dropped when no handler is subscribed.
            If (Not (Me.QuitarPermisoEstacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result value, so plain AsyncCompletedEventArgs is used.
                RaiseEvent QuitarPermisoEstacionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregaPermiso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregaPermiso(ByVal Usuario As String, ByVal Pantalla As String, ByVal Agregar As Boolean, ByVal Modificar As Boolean, ByVal Eliminar As Boolean, ByVal Buscar As Boolean)
            ' Sends a user, a screen name and four independent flags, in the order add, modify,
            ' delete, search. For example, (u, p, True, False, False, True) grants add and search
            ' only.
            Me.Invoke("AgregaPermiso", New Object() {Usuario, Pantalla, Agregar, Modificar, Eliminar, Buscar})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregaPermisoAsync(ByVal Usuario As String, ByVal Pantalla As String, ByVal Agregar As Boolean, ByVal Modificar As Boolean, ByVal Eliminar As Boolean, ByVal Buscar As Boolean)
            ' Forwards all six values with Nothing as userState.
            Me.AgregaPermisoAsync(Usuario, Pantalla, Agregar, Modificar, Eliminar, Buscar, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregaPermisoAsync(ByVal Usuario As String, ByVal Pantalla As String, ByVal Agregar As Boolean, ByVal Modificar As Boolean, ByVal Eliminar As Boolean, ByVal Buscar As Boolean, ByVal userState As Object)
            ' Created once and reused for later AgregaPermiso calls.
            If (Me.AgregaPermisoOperationCompleted Is Nothing) Then
                Me.AgregaPermisoOperationCompleted = AddressOf Me.OnAgregaPermisoOperationCompleted
            End If
            ' Six-element array whose Boolean positions must stay in the declared order, because
            ' each maps to a differently named element in the request.
            Me.InvokeAsync("AgregaPermiso", New Object() {Usuario, Pantalla, Agregar, Modificar, Eliminar, Buscar}, Me.AgregaPermisoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for granting screen permissions.
        ''' </summary>
        Private Sub OnAgregaPermisoOperationCompleted(ByVal arg As Object)
            ' Raised only when a handler is attached.
            If (Not (Me.AgregaPermisoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result to carry, so only error, cancellation and userState are
                ' reported.
                RaiseEvent AgregaPermisoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitarPermiso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QuitarPermiso(ByVal Usuario As String)
            ' Takes only the user name, with no screen or flags, unlike AgregaPermiso.
            Me.Invoke("QuitarPermiso", New Object() {Usuario})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuitarPermisoAsync(ByVal Usuario As String)
            ' Forwards with Nothing userState.
            Me.QuitarPermisoAsync(Usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuitarPermisoAsync(ByVal Usuario As String, ByVal userState As Object)
            ' Lazy creation of the QuitarPermiso completion delegate.
            If (Me.QuitarPermisoOperationCompleted Is Nothing) Then
                Me.QuitarPermisoOperationCompleted = AddressOf Me.OnQuitarPermisoOperationCompleted
            End If
            ' One element, the user name.
            Me.InvokeAsync("QuitarPermiso", New Object() {Usuario}, Me.QuitarPermisoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for removing permissions.
        ''' </summary>
        Private Sub OnQuitarPermisoOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the outcome is lost.
            If (Not (Me.QuitarPermisoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because the operation returns nothing.
                RaiseEvent QuitarPermisoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaConfEstacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GuardaConfEstacion(ByVal Estacion As Integer, ByVal CFG As ConfEstaciones)
            ' Sends the station id and a complete ConfEstaciones object. The id travels separately
            ' from the object, so the service receives both values as given.
            Me.Invoke("GuardaConfEstacion", New Object() {Estacion, CFG})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaConfEstacionAsync(ByVal Estacion As Integer, ByVal CFG As ConfEstaciones)
            ' Forwards with Nothing as userState.
            Me.GuardaConfEstacionAsync(Estacion, CFG, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaConfEstacionAsync(ByVal Estacion As Integer, ByVal CFG As ConfEstaciones, ByVal userState As Object)
            ' Delegate created on the first async save and reused afterwards.
            If (Me.GuardaConfEstacionOperationCompleted Is Nothing) Then
                Me.GuardaConfEstacionOperationCompleted = AddressOf Me.OnGuardaConfEstacionOperationCompleted
            End If
            ' Two elements: the station id, then the configuration object serialized in full.
            Me.InvokeAsync("GuardaConfEstacion", New Object() {Estacion, CFG}, Me.GuardaConfEstacionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for saving a station configuration.
        ''' </summary>
        Private Sub OnGuardaConfEstacionOperationCompleted(ByVal arg As Object)
            ' Ignored unless a handler is attached.
            If (Not (Me.GuardaConfEstacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result value is carried, only error, cancellation and userState.
                RaiseEvent GuardaConfEstacionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerApoderado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerApoderado(ByVal Cliente As Integer) As Apoderado
            ' Looks up an Apoderado for an integer client id.
            Dim results() As Object = Me.Invoke("ObtenerApoderado", New Object() {Cliente})
            ' First response element cast to Apoderado; Nothing when the response holds no such
            ' element.
            Return CType(results(0),Apoderado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerApoderadoAsync(ByVal Cliente As Integer)
            ' Forwards with Nothing userState.
            Me.ObtenerApoderadoAsync(Cliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerApoderadoAsync(ByVal Cliente As Integer, ByVal userState As Object)
            ' Created lazily and shared by every later ObtenerApoderado call on this proxy.
            If (Me.ObtenerApoderadoOperationCompleted Is Nothing) Then
                Me.ObtenerApoderadoOperationCompleted = AddressOf Me.OnObtenerApoderadoOperationCompleted
            End If
            ' Single integer client id.
            Me.InvokeAsync("ObtenerApoderado", New Object() {Cliente}, Me.ObtenerApoderadoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the Apoderado lookup.
        ''' </summary>
        Private Sub OnObtenerApoderadoOperationCompleted(ByVal arg As Object)
            ' Raised only when at least one handler is subscribed.
            If (Not (Me.ObtenerApoderadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are passed on so handlers can read the Apoderado value.
                RaiseEvent ObtenerApoderadoCompleted(Me, New ObtenerApoderadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerAnexo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerAnexo(ByVal Cliente As Integer) As ClienteAnexo
            ' Fetches a ClienteAnexo for a client id in the same single-integer request shape as
            ' ObtenerApoderado.
            Dim results() As Object = Me.Invoke("ObtenerAnexo", New Object() {Cliente})
            ' Cast of element 0 to ClienteAnexo.
            Return CType(results(0),ClienteAnexo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerAnexoAsync(ByVal Cliente As Integer)
            ' Forwards the client id with Nothing as userState, so completions of calls started
            ' this way carry no caller-specific state.
            Me.ObtenerAnexoAsync(Cliente, Nothing)
        End Sub
        
    End Class
    
End Namespace
