' A SOAP client proxy that exposes each remote operation in two ways. The blocking method passes
' its arguments to Invoke and, when the operation returns something, casts the first returned
' value. A pair of Async overloads passes the same arguments to InvokeAsync. On the first Async
' call, each operation stores a callback delegate in its own field; when the response or failure
' arrives, the base class calls that callback, which raises the operation's completed event with
' the error, the cancellation flag, the caller's userState and, for operations that return a
' value, the Results array. The operation name string and the order of the argument array must
' match the attributed method, because the base class finds that method's SOAP metadata by name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The userState passed here comes back unchanged in the completed event, so a caller can
        ''' tell which request a response belongs to. While one call with a given non-Nothing
        ''' userState is still pending, starting another with the same object makes the base class
        ''' throw. Passing the same object to CancelAsync cancels that pending call.
        ''' </summary>
        Public Overloads Sub ObtenerAnexoAsync(ByVal Cliente As Integer, ByVal userState As Object)
            ' The callback delegate is created only on the first async call made through this
            ' proxy instance, then reused for every later call of the same operation. Because it
            ' is stored in a field, the base class always calls back into this instance.
            If (Me.ObtenerAnexoOperationCompleted Is Nothing) Then
                Me.ObtenerAnexoOperationCompleted = AddressOf Me.OnObtenerAnexoOperationCompleted
            End If
            ' Returns at once without waiting for the server. The object array must list the
            ' arguments in the same order as the parameters of the attributed ObtenerAnexo method,
            ' because the base class serializes them against that method's signature.
            Me.InvokeAsync("ObtenerAnexo", New Object() {Cliente}, Me.ObtenerAnexoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this once for each async call, whether the call succeeded, failed
        ''' or was cancelled. It runs through the AsyncOperation captured when the call started, so
        ''' in a UI application handlers run on the thread that made the call.
        ''' </summary>
        Private Sub OnObtenerAnexoOperationCompleted(ByVal arg As Object)
            ' Reads the hidden backing field of the event declaration (Not applies to the whole Is
            ' test). When no handler is subscribed, the outcome is dropped silently, including any
            ' exception carried in Error.
            If (Not (Me.ObtenerAnexoCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here. Calling this
                ' method with any other object would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the whole Results array on, not only the first element, so the event args
                ' type decides which element it exposes as the result.
                RaiseEvent ObtenerAnexoCompleted(Me, New ObtenerAnexoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped style: the SOAP body holds one element named after the
        ''' operation in the given namespace, with one child per parameter, and the first URI goes
        ''' out as the SOAPAction header. These strings must match what the server publishes, or the
        ''' server will not recognize the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitaApoderado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QuitaApoderado(ByVal ID As Integer)
            ' Blocks until the response arrives. The returned array is ignored because this
            ' operation has no result. Server faults and transport failures surface as exceptions
            ' from Invoke rather than as a return value.
            Me.Invoke("QuitaApoderado", New Object() {ID})
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Several such calls can be pending
        ''' at once, but their completed events cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub QuitaApoderadoAsync(ByVal ID As Integer)
            Me.QuitaApoderadoAsync(ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-delegate and InvokeAsync sequence as the other operations. It uses its own
        ''' completion field, so handlers of other operations never see this result.
        ''' </summary>
        Public Overloads Sub QuitaApoderadoAsync(ByVal ID As Integer, ByVal userState As Object)
            If (Me.QuitaApoderadoOperationCompleted Is Nothing) Then
                Me.QuitaApoderadoOperationCompleted = AddressOf Me.OnQuitaApoderadoOperationCompleted
            End If
            Me.InvokeAsync("QuitaApoderado", New Object() {ID}, Me.QuitaApoderadoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This operation has no return value, so the event gets a plain AsyncCompletedEventArgs
        ''' and the Results array is not used.
        ''' </summary>
        Private Sub OnQuitaApoderadoOperationCompleted(ByVal arg As Object)
            If (Not (Me.QuitaApoderadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent QuitaApoderadoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding. Only the operation name and SOAPAction URI differ from
        ''' QuitaApoderado.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitaAnexo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QuitaAnexo(ByVal ID As Integer)
            ' A single Integer argument wrapped in a one-element array; nothing is returned to the
            ' caller.
            Me.Invoke("QuitaAnexo", New Object() {ID})
        End Sub
        
        Public Overloads Sub QuitaAnexoAsync(ByVal ID As Integer)
            Me.QuitaAnexoAsync(ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The field check means repeated calls share one delegate. Concurrent calls are
        ''' distinguished only by their userState.
        ''' </summary>
        Public Overloads Sub QuitaAnexoAsync(ByVal ID As Integer, ByVal userState As Object)
            If (Me.QuitaAnexoOperationCompleted Is Nothing) Then
                Me.QuitaAnexoOperationCompleted = AddressOf Me.OnQuitaAnexoOperationCompleted
            End If
            Me.InvokeAsync("QuitaAnexo", New Object() {ID}, Me.QuitaAnexoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handling has the same shape as QuitaApoderado: the event is raised only when
        ''' at least one handler is attached.
        ''' </summary>
        Private Sub OnQuitaAnexoOperationCompleted(ByVal arg As Object)
            If (Not (Me.QuitaAnexoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent QuitaAnexoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Apoderado argument is serialized by XmlSerializer, so only its public read/write
        ''' members reach the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregarApoderado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregarApoderado(ByVal Ap As Apoderado)
            ' The object is serialized when Invoke runs. Later changes to it do not affect a
            ' request that has already been sent.
            Me.Invoke("AgregarApoderado", New Object() {Ap})
        End Sub
        
        Public Overloads Sub AgregarApoderadoAsync(ByVal Ap As Apoderado)
            Me.AgregarApoderadoAsync(Ap, Nothing)
        End Sub
        
        ''' <summary>
        ''' For an async call the Apoderado is serialized when the request is written, so the caller
        ''' should not change it until the completed event fires.
        ''' </summary>
        Public Overloads Sub AgregarApoderadoAsync(ByVal Ap As Apoderado, ByVal userState As Object)
            If (Me.AgregarApoderadoOperationCompleted Is Nothing) Then
                Me.AgregarApoderadoOperationCompleted = AddressOf Me.OnAgregarApoderadoOperationCompleted
            End If
            Me.InvokeAsync("AgregarApoderado", New Object() {Ap}, Me.AgregarApoderadoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' No result is expected, so success is signalled only by Error being Nothing and Cancelled
        ''' being False.
        ''' </summary>
        Private Sub OnAgregarApoderadoOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgregarApoderadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AgregarApoderadoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The ClienteAnexo argument goes in the wrapped request element under its parameter name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregarAnexo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregarAnexo(ByVal An As ClienteAnexo)
            ' The single complex argument is serialized by XmlSerializer the same way as in
            ' AgregarApoderado.
            Me.Invoke("AgregarAnexo", New Object() {An})
        End Sub
        
        Public Overloads Sub AgregarAnexoAsync(ByVal An As ClienteAnexo)
            Me.AgregarAnexoAsync(An, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the shared pattern: the delegate is created once, then the request is queued
        ''' together with the caller's state.
        ''' </summary>
        Public Overloads Sub AgregarAnexoAsync(ByVal An As ClienteAnexo, ByVal userState As Object)
            If (Me.AgregarAnexoOperationCompleted Is Nothing) Then
                Me.AgregarAnexoOperationCompleted = AddressOf Me.OnAgregarAnexoOperationCompleted
            End If
            Me.InvokeAsync("AgregarAnexo", New Object() {An}, Me.AgregarAnexoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' No result is returned; handlers read only Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnAgregarAnexoOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgregarAnexoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AgregarAnexoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two parameters, sent in the order IDCliente then Codigo. The wrapped request lists them
        ''' as child elements in that sequence.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitarCodigos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QuitarCodigos(ByVal IDCliente As Integer, ByVal Codigo As String)
            ' The array order mirrors the parameter list above. Reordering either one alone would
            ' misalign the values with the parameter elements.
            Me.Invoke("QuitarCodigos", New Object() {IDCliente, Codigo})
        End Sub
        
        Public Overloads Sub QuitarCodigosAsync(ByVal IDCliente As Integer, ByVal Codigo As String)
            Me.QuitarCodigosAsync(IDCliente, Codigo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three-argument overload adds userState after the two operation arguments; only the
        ''' first two are sent to the server.
        ''' </summary>
        Public Overloads Sub QuitarCodigosAsync(ByVal IDCliente As Integer, ByVal Codigo As String, ByVal userState As Object)
            If (Me.QuitarCodigosOperationCompleted Is Nothing) Then
                Me.QuitarCodigosOperationCompleted = AddressOf Me.OnQuitarCodigosOperationCompleted
            End If
            Me.InvokeAsync("QuitarCodigos", New Object() {IDCliente, Codigo}, Me.QuitarCodigosOperationCompleted, userState)
        End Sub
        
        Private Sub OnQuitarCodigosOperationCompleted(ByVal arg As Object)
            If (Not (Me.QuitarCodigosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent QuitarCodigosCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first operation in this group that returns data: an array of CodigoBarra
        ''' deserialized from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerCodigos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerCodigos(ByVal IDCliente As Integer) As CodigoBarra()
            ' With wrapped style, Invoke returns the deserialized return value as element 0 of
            ' results.
            Dim results() As Object = Me.Invoke("ObtenerCodigos", New Object() {IDCliente})
            ' CType to an array type passes Nothing through without throwing, so callers should
            ' allow for a Nothing result.
            Return CType(results(0),CodigoBarra())
        End Function
        
        Public Overloads Sub ObtenerCodigosAsync(ByVal IDCliente As Integer)
            Me.ObtenerCodigosAsync(IDCliente, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerCodigosAsync(ByVal IDCliente As Integer, ByVal userState As Object)
            If (Me.ObtenerCodigosOperationCompleted Is Nothing) Then
                Me.ObtenerCodigosOperationCompleted = AddressOf Me.OnObtenerCodigosOperationCompleted
            End If
            Me.InvokeAsync("ObtenerCodigos", New Object() {IDCliente}, Me.ObtenerCodigosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The result-bearing path gets the Results array through ObtenerCodigosCompletedEventArgs,
        ''' not a plain AsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnObtenerCodigosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerCodigosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerCodigosCompleted(Me, New ObtenerCodigosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one string and receives one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaRFCCod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultaRFCCod(ByVal Codigo As String) As String
            Dim results() As Object = Me.Invoke("ConsultaRFCCod", New Object() {Codigo})
            ' A Nothing value in results(0) stays Nothing after the cast to String.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ConsultaRFCCodAsync(ByVal Codigo As String)
            Me.ConsultaRFCCodAsync(Codigo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Codigo string is queued together with the caller's state; the string result reaches
        ''' the handler through ConsultaRFCCodCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub ConsultaRFCCodAsync(ByVal Codigo As String, ByVal userState As Object)
            If (Me.ConsultaRFCCodOperationCompleted Is Nothing) Then
                Me.ConsultaRFCCodOperationCompleted = AddressOf Me.OnConsultaRFCCodOperationCompleted
            End If
            Me.InvokeAsync("ConsultaRFCCod", New Object() {Codigo}, Me.ConsultaRFCCodOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsultaRFCCodOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultaRFCCodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConsultaRFCCodCompleted(Me, New ConsultaRFCCodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a string and an Integer and returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaFolioFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultaFolioFactura(ByVal LetraFolio As String, ByVal NoEstacion As Integer) As Integer
            Dim results() As Object = Me.Invoke("ConsultaFolioFactura", New Object() {LetraFolio, NoEstacion})
            ' CType unboxes element 0 to Integer. In VB a Nothing value would become 0 rather than
            ' throw.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub ConsultaFolioFacturaAsync(ByVal LetraFolio As String, ByVal NoEstacion As Integer)
            Me.ConsultaFolioFacturaAsync(LetraFolio, NoEstacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Argument order LetraFolio, NoEstacion matches the attributed method's signature and must
        ''' stay aligned with it.
        ''' </summary>
        Public Overloads Sub ConsultaFolioFacturaAsync(ByVal LetraFolio As String, ByVal NoEstacion As Integer, ByVal userState As Object)
            If (Me.ConsultaFolioFacturaOperationCompleted Is Nothing) Then
                Me.ConsultaFolioFacturaOperationCompleted = AddressOf Me.OnConsultaFolioFacturaOperationCompleted
            End If
            Me.InvokeAsync("ConsultaFolioFactura", New Object() {LetraFolio, NoEstacion}, Me.ConsultaFolioFacturaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The integer result reaches handlers inside ConsultaFolioFacturaCompletedEventArgs, built
        ''' from the raw Results array.
        ''' </summary>
        Private Sub OnConsultaFolioFacturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultaFolioFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConsultaFolioFacturaCompleted(Me, New ConsultaFolioFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single CodigoBarra, the same type ObtenerCodigos returns, and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregarCodigo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AgregarCodigo(ByVal Codigo As CodigoBarra)
            ' The result of Invoke is discarded; errors appear only as exceptions thrown here.
            Me.Invoke("AgregarCodigo", New Object() {Codigo})
        End Sub
        
        Public Overloads Sub AgregarCodigoAsync(ByVal Codigo As CodigoBarra)
            Me.AgregarCodigoAsync(Codigo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the CodigoBarra for async sending; the caller's state is kept for the completed
        ''' event.
        ''' </summary>
        Public Overloads Sub AgregarCodigoAsync(ByVal Codigo As CodigoBarra, ByVal userState As Object)
            If (Me.AgregarCodigoOperationCompleted Is Nothing) Then
                Me.AgregarCodigoOperationCompleted = AddressOf Me.OnAgregarCodigoOperationCompleted
            End If
            Me.InvokeAsync("AgregarCodigo", New Object() {Codigo}, Me.AgregarCodigoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' No result is returned, so the event carries only completion status and state.
        ''' </summary>
        Private Sub OnAgregarCodigoOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgregarCodigoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AgregarCodigoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four parameters are sent as child elements in the order Usuario, Zona, Year, Mes, and
        ''' one ReportVales object is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportesVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportesVales(ByVal Usuario As String, ByVal Zona As Integer, ByVal Year As Integer, ByVal Mes As Integer) As ReportVales
            Dim results() As Object = Me.Invoke("ReportesVales", New Object() {Usuario, Zona, Year, Mes})
            ' Element 0 is cast to ReportVales; a Nothing value passes through the cast unchanged.
            Return CType(results(0),ReportVales)
        End Function
        
        Public Overloads Sub ReportesValesAsync(ByVal Usuario As String, ByVal Zona As Integer, ByVal Year As Integer, ByVal Mes As Integer)
            Me.ReportesValesAsync(Usuario, Zona, Year, Mes, Nothing)
        End Sub
        
        ''' <summary>
        ''' The fifth argument, userState, is not sent to the server; only the first four go in the
        ''' request array.
        ''' </summary>
        Public Overloads Sub ReportesValesAsync(ByVal Usuario As String, ByVal Zona As Integer, ByVal Year As Integer, ByVal Mes As Integer, ByVal userState As Object)
            If (Me.ReportesValesOperationCompleted Is Nothing) Then
                Me.ReportesValesOperationCompleted = AddressOf Me.OnReportesValesOperationCompleted
            End If
            Me.InvokeAsync("ReportesVales", New Object() {Usuario, Zona, Year, Mes}, Me.ReportesValesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Results are wrapped in ReportesValesCompletedEventArgs so the handler can reach the
        ''' deserialized ReportVales.
        ''' </summary>
        Private Sub OnReportesValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReportesValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReportesValesCompleted(Me, New ReportesValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Date argument is serialized as an XML dateTime value, next to two strings and an
        ''' Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsumirVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsumirVales(ByVal Vale As String, ByVal Fecha As Date, ByVal SIIC As String, ByVal site As Integer) As String
            Dim results() As Object = Me.Invoke("ConsumirVales", New Object() {Vale, Fecha, SIIC, site})
            ' The string reply is taken from element 0, and a Nothing value stays Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ConsumirValesAsync(ByVal Vale As String, ByVal Fecha As Date, ByVal SIIC As String, ByVal site As Integer)
            Me.ConsumirValesAsync(Vale, Fecha, SIIC, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Argument order Vale, Fecha, SIIC, site must match both the attributed method and the
        ''' request array.
        ''' </summary>
        Public Overloads Sub ConsumirValesAsync(ByVal Vale As String, ByVal Fecha As Date, ByVal SIIC As String, ByVal site As Integer, ByVal userState As Object)
            If (Me.ConsumirValesOperationCompleted Is Nothing) Then
                Me.ConsumirValesOperationCompleted = AddressOf Me.OnConsumirValesOperationCompleted
            End If
            Me.InvokeAsync("ConsumirVales", New Object() {Vale, Fecha, SIIC, site}, Me.ConsumirValesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The string result reaches handlers through ConsumirValesCompletedEventArgs.
        ''' </summary>
        Private Sub OnConsumirValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsumirValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConsumirValesCompleted(Me, New ConsumirValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends three strings and expects no result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BitacoraVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub BitacoraVersion(ByVal Maquina As String, ByVal DireccionIP As String, ByVal Version As String)
            ' Blocks until the server replies, even though no value comes back.
            Me.Invoke("BitacoraVersion", New Object() {Maquina, DireccionIP, Version})
        End Sub
        
        Public Overloads Sub BitacoraVersionAsync(ByVal Maquina As String, ByVal DireccionIP As String, ByVal Version As String)
            Me.BitacoraVersionAsync(Maquina, DireccionIP, Version, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three string arguments are queued with the caller's state; the completed event
        ''' carries no result.
        ''' </summary>
        Public Overloads Sub BitacoraVersionAsync(ByVal Maquina As String, ByVal DireccionIP As String, ByVal Version As String, ByVal userState As Object)
            If (Me.BitacoraVersionOperationCompleted Is Nothing) Then
                Me.BitacoraVersionOperationCompleted = AddressOf Me.OnBitacoraVersionOperationCompleted
            End If
            Me.InvokeAsync("BitacoraVersion", New Object() {Maquina, DireccionIP, Version}, Me.BitacoraVersionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' When no handler is attached, a failed async call of this operation is never reported.
        ''' </summary>
        Private Sub OnBitacoraVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.BitacoraVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BitacoraVersionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five parameters, an Integer followed by four strings; their order in the wrapped request
        ''' follows this signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaComplementoINE", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GuardaComplementoINE(ByVal NoFactura As Integer, ByVal LetraFolio As String, ByVal RFC As String, ByVal Datos As String, ByVal Entidades As String)
            ' The array must keep the signature's order, because the four adjacent string
            ' parameters cannot be told apart by type.
            Me.Invoke("GuardaComplementoINE", New Object() {NoFactura, LetraFolio, RFC, Datos, Entidades})
        End Sub
        
        Public Overloads Sub GuardaComplementoINEAsync(ByVal NoFactura As Integer, ByVal LetraFolio As String, ByVal RFC As String, ByVal Datos As String, ByVal Entidades As String)
            Me.GuardaComplementoINEAsync(NoFactura, LetraFolio, RFC, Datos, Entidades, Nothing)
        End Sub
        
        ''' <summary>
        ''' The sixth argument is the caller's state; it is kept locally and not sent.
        ''' </summary>
        Public Overloads Sub GuardaComplementoINEAsync(ByVal NoFactura As Integer, ByVal LetraFolio As String, ByVal RFC As String, ByVal Datos As String, ByVal Entidades As String, ByVal userState As Object)
            If (Me.GuardaComplementoINEOperationCompleted Is Nothing) Then
                Me.GuardaComplementoINEOperationCompleted = AddressOf Me.OnGuardaComplementoINEOperationCompleted
            End If
            Me.InvokeAsync("GuardaComplementoINE", New Object() {NoFactura, LetraFolio, RFC, Datos, Entidades}, Me.GuardaComplementoINEOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' No result is returned, so a plain AsyncCompletedEventArgs is enough.
        ''' </summary>
        Private Sub OnGuardaComplementoINEOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaComplementoINECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaComplementoINECompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a String array taken from the first element of the response results.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneComplementoINE", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneComplementoINE(ByVal NoFactura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As String()
            Dim results() As Object = Me.Invoke("ObtieneComplementoINE", New Object() {NoFactura, LetraFolio, RFCEmpresa})
            ' CType to String() passes a Nothing value through, so callers should handle a Nothing
            ' array.
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub ObtieneComplementoINEAsync(ByVal NoFactura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            Me.ObtieneComplementoINEAsync(NoFactura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-delegate pattern; the three request arguments keep the order NoFactura,
        ''' LetraFolio, RFCEmpresa.
        ''' </summary>
        Public Overloads Sub ObtieneComplementoINEAsync(ByVal NoFactura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            If (Me.ObtieneComplementoINEOperationCompleted Is Nothing) Then
                Me.ObtieneComplementoINEOperationCompleted = AddressOf Me.OnObtieneComplementoINEOperationCompleted
            End If
            Me.InvokeAsync("ObtieneComplementoINE", New Object() {NoFactura, LetraFolio, RFCEmpresa}, Me.ObtieneComplementoINEOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The string array result is exposed through ObtieneComplementoINECompletedEventArgs,
        ''' built from the full Results array.
        ''' </summary>
        Private Sub OnObtieneComplementoINEOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneComplementoINECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneComplementoINECompleted(Me, New ObtieneComplementoINECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same parameter list as BitacoraVersion but a separate operation name and
        ''' SOAPAction URI, so the server handles it as a different operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BitacoraVersionTPV", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub BitacoraVersionTPV(ByVal Maquina As String, ByVal DireccionIP As String, ByVal Version As String)
            ' Blocks until the reply arrives; nothing is returned.
            Me.Invoke("BitacoraVersionTPV", New Object() {Maquina, DireccionIP, Version})
        End Sub
        
        ''' <summary>
        ''' Forwards to the overload that takes a userState, passing Nothing, so completions of
        ''' concurrent calls cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub BitacoraVersionTPVAsync(ByVal Maquina As String, ByVal DireccionIP As String, ByVal Version As String)
            Me.BitacoraVersionTPVAsync(Maquina, DireccionIP, Version, Nothing)
        End Sub
        
    End Class
    
End Namespace
