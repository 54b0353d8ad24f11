' Sends records of type Cliente, Direccion and Correo, plus invoice identifiers, to a SOAP web
' service and turns its replies into typed values. Each operation has three parts: a blocking
' function that hands its arguments to the inherited Invoke and casts the first returned object; a
' short Async sub that forwards a Nothing user state; and a full Async sub that creates a
' per-operation completion callback once and passes it to InvokeAsync. When an asynchronous call
' finishes, the matching private handler unpacks the InvokeCompletedEventArgs and raises that
' operation's Completed event, but only if a handler is attached. The name string given to Invoke
' or InvokeAsync must equal the proxy method's own name, because the base class reads that
' method's SOAP attribute and parameter list through it.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AltaCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AltaCliente(ByVal Cliente As Cliente, ByVal Direccion As Direccion, ByVal Correo As Correo) As Resultado
            ' Invoke builds a document/literal, wrapped request whose child elements follow the
            ' order of this object array, and that order must match this method's parameter list.
            ' The call blocks until the reply arrives, and a SOAP error response is thrown here as
            ' an exception rather than returned inside a Resultado.
            Dim results() As Object = Me.Invoke("AltaCliente", New Object() {Cliente, Direccion, Correo})
            ' Invoke places the return value at index 0, followed by any ByRef parameters. None
            ' are declared here, so the array holds only the deserialized Resultado.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AltaClienteAsync(ByVal Cliente As Cliente, ByVal Direccion As Direccion, ByVal Correo As Correo)
            ' Passing Nothing as the user state means a Completed handler cannot tell this call
            ' apart from other calls started through this overload.
            Me.AltaClienteAsync(Cliente, Direccion, Correo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AltaClienteAsync(ByVal Cliente As Cliente, ByVal Direccion As Direccion, ByVal Correo As Correo, ByVal userState As Object)
            ' The callback is built on the first asynchronous call and reused afterwards, so every
            ' concurrent AltaClienteAsync call completes through the same delegate and can be told
            ' apart only by its userState.
            If (Me.AltaClienteOperationCompleted Is Nothing) Then
                Me.AltaClienteOperationCompleted = AddressOf Me.OnAltaClienteOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class posts the completion to the
            ' synchronization context captured when the call started, so a UI caller receives
            ' AltaClienteCompleted on its own thread. The same userState is the key the inherited
            ' CancelAsync uses to cancel this call.
            Me.InvokeAsync("AltaCliente", New Object() {Cliente, Direccion, Correo}, Me.AltaClienteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped SendOrPostCallback that InvokeAsync calls to the typed
        ''' AltaClienteCompleted event.
        ''' </summary>
        Private Sub OnAltaClienteOperationCompleted(ByVal arg As Object)
            ' AltaClienteCompletedEvent is the backing delegate Visual Basic generates for the
            ' AltaClienteCompleted event. When no handler is attached it is Nothing, and no event
            ' args are built.
            If (Not (Me.AltaClienteCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs as the Object argument, so
                ' this cast recovers the results, error and cancellation state of the call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. On an error
                ' response or a cancellation, Error or Cancelled is set, so handlers should check
                ' them before reading the result.
                RaiseEvent AltaClienteCompleted(Me, New AltaClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AltaSoloCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AltaSoloCliente(ByVal Cliente As Cliente) As Integer
            ' Only the one Cliente is wrapped in the request, and the service answers with a plain
            ' Integer instead of a Resultado.
            Dim results() As Object = Me.Invoke("AltaSoloCliente", New Object() {Cliente})
            ' CType unboxes the deserialized Integer. If the first result were Nothing, Visual
            ' Basic's CType would give 0 instead of throwing, so a 0 here does not by itself show
            ' that a value arrived.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AltaSoloClienteAsync(ByVal Cliente As Cliente)
            ' Delegates to the two-argument overload with a Nothing user state.
            Me.AltaSoloClienteAsync(Cliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AltaSoloClienteAsync(ByVal Cliente As Cliente, ByVal userState As Object)
            ' The delegate field is tested for Nothing so that it is assigned once and the same
            ' instance is handed to every later InvokeAsync call for this operation.
            If (Me.AltaSoloClienteOperationCompleted Is Nothing) Then
                Me.AltaSoloClienteOperationCompleted = AddressOf Me.OnAltaSoloClienteOperationCompleted
            End If
            ' The argument array must match the synchronous AltaSoloCliente exactly, since both
            ' paths read the same method's SOAP attribute through the name string.
            Me.InvokeAsync("AltaSoloCliente", New Object() {Cliente}, Me.AltaSoloClienteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an AltaSoloCliente request started through InvokeAsync completes, succeeds,
        ''' fails or is cancelled.
        ''' </summary>
        Private Sub OnAltaSoloClienteOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing subscribes to AltaSoloClienteCompleted.
            If (Not (Me.AltaSoloClienteCompletedEvent) Is Nothing) Then
                ' Unwraps the Object argument that InvokeAsync hands to its callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result stays boxed at index 0 of the Results array given to the
                ' typed event args.
                RaiseEvent AltaSoloClienteCompleted(Me, New AltaSoloClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AltaDireccion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AltaDireccion(ByVal Direcciones() As Direccion) As Resultado
            ' Direcciones is wrapped as the single element of the outer array. Passing the
            ' Direccion() itself as the Object() would, through array covariance, make each
            ' address a separate argument, so three addresses would become three parameters and no
            ' longer match the one-parameter method.
            Dim results() As Object = Me.Invoke("AltaDireccion", New Object() {Direcciones})
            ' Index 0 is the Resultado for the whole batch of addresses; this method gives no
            ' separate result per element.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AltaDireccionAsync(ByVal Direcciones() As Direccion)
            ' Forwards with a Nothing user state.
            Me.AltaDireccionAsync(Direcciones, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AltaDireccionAsync(ByVal Direcciones() As Direccion, ByVal userState As Object)
            ' The callback for AltaDireccion is created only once and kept for later calls.
            If (Me.AltaDireccionOperationCompleted Is Nothing) Then
                Me.AltaDireccionOperationCompleted = AddressOf Me.OnAltaDireccionOperationCompleted
            End If
            ' As in the synchronous call, the array of addresses is wrapped as a single argument.
            Me.InvokeAsync("AltaDireccion", New Object() {Direcciones}, Me.AltaDireccionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class completion into the AltaDireccionCompleted event.
        ''' </summary>
        Private Sub OnAltaDireccionOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completion is dropped silently, including any error it
            ' carries.
            If (Not (Me.AltaDireccionCompletedEvent) Is Nothing) Then
                ' Recovers results, error and cancellation from the untyped argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is returned exactly as it was passed to AltaDireccionAsync, which lets
                ' callers match replies to requests.
                RaiseEvent AltaDireccionCompleted(Me, New AltaDireccionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaDireccion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModificaDireccion(ByVal Direcciones() As Direccion) As Resultado
            ' The request has the same shape as AltaDireccion, but the name string selects which
            ' method's SOAP attribute Invoke reads. Writing "AltaDireccion" here would send this
            ' array to the add operation instead.
            Dim results() As Object = Me.Invoke("ModificaDireccion", New Object() {Direcciones})
            ' Casts the first reply element to Resultado.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ModificaDireccionAsync(ByVal Direcciones() As Direccion)
            ' Forwards with a Nothing user state.
            Me.ModificaDireccionAsync(Direcciones, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ModificaDireccionAsync(ByVal Direcciones() As Direccion, ByVal userState As Object)
            ' Assigns the ModificaDireccion completion delegate on first use.
            If (Me.ModificaDireccionOperationCompleted Is Nothing) Then
                Me.ModificaDireccionOperationCompleted = AddressOf Me.OnModificaDireccionOperationCompleted
            End If
            ' The operation name, the argument array and the callback all have to belong to
            ' ModificaDireccion for the reply to reach the right event.
            Me.InvokeAsync("ModificaDireccion", New Object() {Direcciones}, Me.ModificaDireccionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ModificaDireccionCompleted from the untyped completion callback.
        ''' </summary>
        Private Sub OnModificaDireccionOperationCompleted(ByVal arg As Object)
            ' Checks the event's generated backing field for subscribers before building anything.
            If (Not (Me.ModificaDireccionCompletedEvent) Is Nothing) Then
                ' Takes the completion details out of the Object parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw Results array so handlers receive it through the typed event args.
                RaiseEvent ModificaDireccionCompleted(Me, New ModificaDireccionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AltaCorreo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AltaCorreo(ByVal Correos() As Correo) As Resultado
            ' The Correo() is passed as one element of the argument array, so the service receives
            ' the whole list of addresses in a single request element.
            Dim results() As Object = Me.Invoke("AltaCorreo", New Object() {Correos})
            ' One Resultado describes the outcome for the whole array.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AltaCorreoAsync(ByVal Correos() As Correo)
            ' Forwards with a Nothing user state.
            Me.AltaCorreoAsync(Correos, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AltaCorreoAsync(ByVal Correos() As Correo, ByVal userState As Object)
            ' Lazily assigns the AltaCorreo completion callback.
            If (Me.AltaCorreoOperationCompleted Is Nothing) Then
                Me.AltaCorreoOperationCompleted = AddressOf Me.OnAltaCorreoOperationCompleted
            End If
            ' Starts the non-blocking AltaCorreo request; the Correo() is wrapped just as in the
            ' blocking call.
            Me.InvokeAsync("AltaCorreo", New Object() {Correos}, Me.AltaCorreoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for AltaCorreoAsync.
        ''' </summary>
        Private Sub OnAltaCorreoOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler listens.
            If (Not (Me.AltaCorreoCompletedEvent) Is Nothing) Then
                ' Casts the callback argument to its concrete completion type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises AltaCorreoCompleted with the unchanged completion data.
                RaiseEvent AltaCorreoCompleted(Me, New AltaCorreoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaCorreos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModificaCorreos(ByVal Correos() As Correo) As Resultado
            ' The operation name is plural here ("ModificaCorreos"), unlike AltaCorreo. The string
            ' must keep that spelling to match the method's name and the SOAP action in its
            ' attribute.
            Dim results() As Object = Me.Invoke("ModificaCorreos", New Object() {Correos})
            ' Index 0 holds the Resultado for the update.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ModificaCorreosAsync(ByVal Correos() As Correo)
            ' Forwards with a Nothing user state.
            Me.ModificaCorreosAsync(Correos, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ModificaCorreosAsync(ByVal Correos() As Correo, ByVal userState As Object)
            ' Creates the ModificaCorreos callback once and keeps it.
            If (Me.ModificaCorreosOperationCompleted Is Nothing) Then
                Me.ModificaCorreosOperationCompleted = AddressOf Me.OnModificaCorreosOperationCompleted
            End If
            ' The plural name must match here too, or InvokeAsync cannot resolve the method.
            Me.InvokeAsync("ModificaCorreos", New Object() {Correos}, Me.ModificaCorreosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion into the ModificaCorreosCompleted event.
        ''' </summary>
        Private Sub OnModificaCorreosOperationCompleted(ByVal arg As Object)
            ' Does nothing if no subscriber is attached.
            If (Not (Me.ModificaCorreosCompletedEvent) Is Nothing) Then
                ' Unwraps the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the results, error, cancellation flag and user state to the typed event
                ' args.
                RaiseEvent ModificaCorreosCompleted(Me, New ModificaCorreosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AltaCorreoInd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AltaCorreoInd(ByVal mail As Correo) As Resultado
            ' Sends a single Correo, unlike AltaCorreo's array. The parameter is named mail, and
            ' with wrapped literal style that name becomes the request element, so renaming the
            ' parameter changes the XML sent.
            Dim results() As Object = Me.Invoke("AltaCorreoInd", New Object() {mail})
            ' Returns the Resultado at index 0.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AltaCorreoIndAsync(ByVal mail As Correo)
            ' Forwards with a Nothing user state.
            Me.AltaCorreoIndAsync(mail, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AltaCorreoIndAsync(ByVal mail As Correo, ByVal userState As Object)
            ' Assigns the AltaCorreoInd callback on first use.
            If (Me.AltaCorreoIndOperationCompleted Is Nothing) Then
                Me.AltaCorreoIndOperationCompleted = AddressOf Me.OnAltaCorreoIndOperationCompleted
            End If
            ' Queues the single-address request without blocking.
            Me.InvokeAsync("AltaCorreoInd", New Object() {mail}, Me.AltaCorreoIndOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for AltaCorreoIndAsync.
        ''' </summary>
        Private Sub OnAltaCorreoIndOperationCompleted(ByVal arg As Object)
            ' Tests for subscribers first.
            If (Not (Me.AltaCorreoIndCompletedEvent) Is Nothing) Then
                ' Casts the callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises AltaCorreoIndCompleted.
                RaiseEvent AltaCorreoIndCompleted(Me, New AltaCorreoIndCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModificaCliente(ByVal Cliente As Cliente) As Resultado
            ' Sends only the Cliente record. Unlike AltaCliente, no Direccion or Correo
            ' accompanies it.
            Dim results() As Object = Me.Invoke("ModificaCliente", New Object() {Cliente})
            ' Casts the reply to Resultado.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ModificaClienteAsync(ByVal Cliente As Cliente)
            ' Forwards with a Nothing user state.
            Me.ModificaClienteAsync(Cliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ModificaClienteAsync(ByVal Cliente As Cliente, ByVal userState As Object)
            ' The ModificaCliente callback is set once and reused.
            If (Me.ModificaClienteOperationCompleted Is Nothing) Then
                Me.ModificaClienteOperationCompleted = AddressOf Me.OnModificaClienteOperationCompleted
            End If
            ' Starts the asynchronous update with the same single-argument array as the blocking
            ' call.
            Me.InvokeAsync("ModificaCliente", New Object() {Cliente}, Me.ModificaClienteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ModificaClienteCompleted when the request ends.
        ''' </summary>
        Private Sub OnModificaClienteOperationCompleted(ByVal arg As Object)
            ' Returns early in effect when no handler is attached.
            If (Not (Me.ModificaClienteCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards them to subscribers unchanged.
                RaiseEvent ModificaClienteCompleted(Me, New ModificaClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AgregarEnvio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AgregarEnvio(ByVal strLetraFolio As String, ByVal intFactura As Integer, ByVal strcorreo As String, ByVal strRFCEmpresa As String) As Resultado
            ' The four values travel in this order: strLetraFolio, intFactura, strcorreo,
            ' strRFCEmpresa. Each slot must match the type and position of the parameter, so
            ' putting intFactura second after reordering the parameters would misplace the
            ' elements.
            Dim results() As Object = Me.Invoke("AgregarEnvio", New Object() {strLetraFolio, intFactura, strcorreo, strRFCEmpresa})
            ' The service's answer is taken from index 0 as a Resultado.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AgregarEnvioAsync(ByVal strLetraFolio As String, ByVal intFactura As Integer, ByVal strcorreo As String, ByVal strRFCEmpresa As String)
            ' Forwards all four values with a Nothing user state.
            Me.AgregarEnvioAsync(strLetraFolio, intFactura, strcorreo, strRFCEmpresa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgregarEnvioAsync(ByVal strLetraFolio As String, ByVal intFactura As Integer, ByVal strcorreo As String, ByVal strRFCEmpresa As String, ByVal userState As Object)
            ' Creates the AgregarEnvio callback only once.
            If (Me.AgregarEnvioOperationCompleted Is Nothing) Then
                Me.AgregarEnvioOperationCompleted = AddressOf Me.OnAgregarEnvioOperationCompleted
            End If
            ' Uses the same four-value order as the synchronous AgregarEnvio.
            Me.InvokeAsync("AgregarEnvio", New Object() {strLetraFolio, intFactura, strcorreo, strRFCEmpresa}, Me.AgregarEnvioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for AgregarEnvioAsync.
        ''' </summary>
        Private Sub OnAgregarEnvioOperationCompleted(ByVal arg As Object)
            ' Checks for handlers before unpacking the result.
            If (Not (Me.AgregarEnvioCompletedEvent) Is Nothing) Then
                ' Casts the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Resultado remains at index 0 of the Results array handed to the typed args.
                RaiseEvent AgregarEnvioCompleted(Me, New AgregarEnvioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerArchivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerArchivo(ByVal FileName As String, ByVal TipoArchivo As TipoArchivos) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' XmlSerializer writes the TipoArchivos value as the name of its enum member, not its
            ' number, so the service must know the same member names.
            Dim results() As Object = Me.Invoke("ObtenerArchivo", New Object() {FileName, TipoArchivo})
            ' The base64Binary data type on the return value makes the serializer decode the
            ' element's text into this Byte array before the cast.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerArchivoAsync(ByVal FileName As String, ByVal TipoArchivo As TipoArchivos)
            ' Forwards with a Nothing user state.
            Me.ObtenerArchivoAsync(FileName, TipoArchivo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerArchivoAsync(ByVal FileName As String, ByVal TipoArchivo As TipoArchivos, ByVal userState As Object)
            ' The ObtenerArchivo callback is built on first use.
            If (Me.ObtenerArchivoOperationCompleted Is Nothing) Then
                Me.ObtenerArchivoOperationCompleted = AddressOf Me.OnObtenerArchivoOperationCompleted
            End If
            ' Requests the file without blocking; the bytes arrive later through
            ' ObtenerArchivoCompleted.
            Me.InvokeAsync("ObtenerArchivo", New Object() {FileName, TipoArchivo}, Me.ObtenerArchivoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ObtenerArchivoCompleted when the download ends.
        ''' </summary>
        Private Sub OnObtenerArchivoOperationCompleted(ByVal arg As Object)
            ' With no subscriber the downloaded bytes are discarded.
            If (Not (Me.ObtenerArchivoCompletedEvent) Is Nothing) Then
                ' Unwraps the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The decoded Byte array sits at index 0 of Results.
                RaiseEvent ObtenerArchivoCompleted(Me, New ObtenerArchivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerArchivoZIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerArchivoZIP(ByVal Archivos() As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The String() of file names is wrapped as one argument, so three names are sent as
            ' one array element rather than as three parameters.
            Dim results() As Object = Me.Invoke("ObtenerArchivoZIP", New Object() {Archivos})
            ' The reply is decoded from base64 into a single Byte array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerArchivoZIPAsync(ByVal Archivos() As String)
            ' Forwards with a Nothing user state.
            Me.ObtenerArchivoZIPAsync(Archivos, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerArchivoZIPAsync(ByVal Archivos() As String, ByVal userState As Object)
            ' Creates the ObtenerArchivoZIP callback once.
            If (Me.ObtenerArchivoZIPOperationCompleted Is Nothing) Then
                Me.ObtenerArchivoZIPOperationCompleted = AddressOf Me.OnObtenerArchivoZIPOperationCompleted
            End If
            ' Sends the array of names, wrapped as a single argument, asynchronously.
            Me.InvokeAsync("ObtenerArchivoZIP", New Object() {Archivos}, Me.ObtenerArchivoZIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for ObtenerArchivoZIPAsync.
        ''' </summary>
        Private Sub OnObtenerArchivoZIPOperationCompleted(ByVal arg As Object)
            ' Skips everything when no handler is attached.
            If (Not (Me.ObtenerArchivoZIPCompletedEvent) Is Nothing) Then
                ' Casts the callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the byte result and its status to subscribers.
                RaiseEvent ObtenerArchivoZIPCompleted(Me, New ObtenerArchivoZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearXMLPDF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CrearXMLPDF(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer) As Resultado
            ' The argument order is RFC, LetraFolio, Factura. EmiteFacturaWEB takes Factura first,
            ' so copying an argument array between the two without reordering would put an Integer
            ' where a String is expected.
            Dim results() As Object = Me.Invoke("CrearXMLPDF", New Object() {RFC, LetraFolio, Factura})
            ' Returns the Resultado at index 0.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CrearXMLPDFAsync(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer)
            ' Forwards with a Nothing user state.
            Me.CrearXMLPDFAsync(RFC, LetraFolio, Factura, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CrearXMLPDFAsync(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer, ByVal userState As Object)
            ' Assigns the CrearXMLPDF callback once.
            If (Me.CrearXMLPDFOperationCompleted Is Nothing) Then
                Me.CrearXMLPDFOperationCompleted = AddressOf Me.OnCrearXMLPDFOperationCompleted
            End If
            ' Keeps the same RFC, LetraFolio, Factura order as the blocking call.
            Me.InvokeAsync("CrearXMLPDF", New Object() {RFC, LetraFolio, Factura}, Me.CrearXMLPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CrearXMLPDFCompleted on completion.
        ''' </summary>
        Private Sub OnCrearXMLPDFOperationCompleted(ByVal arg As Object)
            ' Tests for subscribers.
            If (Not (Me.CrearXMLPDFCompletedEvent) Is Nothing) Then
                ' Unwraps the completion argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results and status unchanged.
                RaiseEvent CrearXMLPDFCompleted(Me, New CrearXMLPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CrearXML(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer) As Resultado
            ' Takes the same three arguments in the same order as CrearXMLPDF, but sends them to
            ' the CrearXML operation.
            Dim results() As Object = Me.Invoke("CrearXML", New Object() {RFC, LetraFolio, Factura})
            ' Casts the first reply element to Resultado.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CrearXMLAsync(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer)
            ' Forwards with a Nothing user state.
            Me.CrearXMLAsync(RFC, LetraFolio, Factura, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CrearXMLAsync(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer, ByVal userState As Object)
            ' The CrearXML callback is created on first use.
            If (Me.CrearXMLOperationCompleted Is Nothing) Then
                Me.CrearXMLOperationCompleted = AddressOf Me.OnCrearXMLOperationCompleted
            End If
            ' Starts the asynchronous CrearXML call.
            Me.InvokeAsync("CrearXML", New Object() {RFC, LetraFolio, Factura}, Me.CrearXMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for CrearXMLAsync.
        ''' </summary>
        Private Sub OnCrearXMLOperationCompleted(ByVal arg As Object)
            ' Does nothing without subscribers.
            If (Not (Me.CrearXMLCompletedEvent) Is Nothing) Then
                ' Casts the callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CrearXMLCompleted.
                RaiseEvent CrearXMLCompleted(Me, New CrearXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmiteFacturaWEB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmiteFacturaWEB(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As Boolean
            ' The order here is Factura, LetraFolio, RFCEmpresa, with the Integer first, unlike
            ' CrearXML and CancelarFactura.
            Dim results() As Object = Me.Invoke("EmiteFacturaWEB", New Object() {Factura, LetraFolio, RFCEmpresa})
            ' The reply is a Boolean instead of a Resultado. If the first result were Nothing,
            ' Visual Basic's CType would give False instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmiteFacturaWEBAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            ' Forwards with a Nothing user state.
            Me.EmiteFacturaWEBAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmiteFacturaWEBAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            ' Assigns the EmiteFacturaWEB callback once.
            If (Me.EmiteFacturaWEBOperationCompleted Is Nothing) Then
                Me.EmiteFacturaWEBOperationCompleted = AddressOf Me.OnEmiteFacturaWEBOperationCompleted
            End If
            ' Uses the same Factura-first order as the blocking call.
            Me.InvokeAsync("EmiteFacturaWEB", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.EmiteFacturaWEBOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises EmiteFacturaWEBCompleted when the call ends.
        ''' </summary>
        Private Sub OnEmiteFacturaWEBOperationCompleted(ByVal arg As Object)
            ' Checks for handlers first.
            If (Not (Me.EmiteFacturaWEBCompletedEvent) Is Nothing) Then
                ' Unwraps the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The boxed Boolean stays at index 0 of Results.
                RaiseEvent EmiteFacturaWEBCompleted(Me, New EmiteFacturaWEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CancelarFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelarFactura(ByVal RFCEmpresa As String, ByVal LetraFolio As String, ByVal Factura As Integer, ByVal UsuarioCancelacion As String, ByVal MaquinaCancelacion As String, ByVal Tipo As Integer) As Resultado
            ' Six values are sent in this order: RFCEmpresa, LetraFolio, Factura,
            ' UsuarioCancelacion, MaquinaCancelacion, Tipo. The two Integers sit at positions 3
            ' and 6, so swapping Factura and Tipo would still serialize but would send each value
            ' in the wrong element.
            Dim results() As Object = Me.Invoke("CancelarFactura", New Object() {RFCEmpresa, LetraFolio, Factura, UsuarioCancelacion, MaquinaCancelacion, Tipo})
            ' Returns the Resultado at index 0.
            Return CType(results(0),Resultado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CancelarFacturaAsync(ByVal RFCEmpresa As String, ByVal LetraFolio As String, ByVal Factura As Integer, ByVal UsuarioCancelacion As String, ByVal MaquinaCancelacion As String, ByVal Tipo As Integer)
            ' Forwards all six values with a Nothing user state to the overload that takes
            ' userState.
            Me.CancelarFacturaAsync(RFCEmpresa, LetraFolio, Factura, UsuarioCancelacion, MaquinaCancelacion, Tipo, Nothing)
        End Sub
        
    End Class
    
End Namespace
