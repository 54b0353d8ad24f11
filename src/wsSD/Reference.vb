' Acts as a SOAP client proxy: each remote operation gets a blocking method plus a pair of
' asynchronous overloads. The blocking method passes the operation name and its arguments, in
' declaration order, to the base Invoke and casts the first returned object. Each async call
' lazily creates a reusable callback and calls InvokeAsync. When the call finishes, that callback
' wraps the base completion arguments in a typed event-args object and raises the matching event.
' Url and UseDefaultCredentials shadow the base properties and share one flag, so default
' credentials that the constructor enables for a localhost endpoint are dropped if the URL later
' moves to a non-local host.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSD
    
    ''' <summary>
    ''' The binding name ties these operations to the service's SOAP binding. DebuggerStepThrough
    ''' makes the debugger step over this class's members instead of into them, so breakpoints
    ''' belong in calling code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsSDSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class wsSD
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these callback fields starts as Nothing and is filled on the first async call of
        ''' its operation, then reused for every later call. Each operation has its own field, so a
        ''' completion is routed to the handler that raises the matching typed event.
        ''' </summary>
        Private ObtenerMenuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerSubMenuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerServidoresOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerBDsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerProductosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsumosSyriBexOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsultarFechaTransaccionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActualizarEstacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EjecutarProcesoDiarioUGOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsultaNotasMarinasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EliminaNotasMarinasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerDVOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BuscarTransaccionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerFoliosCorteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor itself turned on default credentials for a localhost
        ''' endpoint. It becomes true in the constructor's other branch and on any assignment
        ''' through the UseDefaultCredentials property, and it never returns to false.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint address comes from an application setting. The assignment below goes
        ''' through this class's shadowed Url setter, whose credential check only acts when the
        ''' previous base URL was already a local one.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.DalmeVel_wsSD_wsSD
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Marking the credentials as explicit here means later changes to Url never alter
                ' them, because the setter's first guard requires this flag to be false.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than Overrides: assignments made through a variable typed as this class
        ''' run the check below. Assignments through a base-class reference go straight to the base
        ''' property and skip it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays false. This
                    ' setter only ever turns default credentials off; moving back to a local URL
                    ' does not turn them on again.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even one that repeats the current value, marks the credentials as
        ''' explicit. From then on the Url setter leaves them untouched.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event fires only from its operation's completion callback, after an async call.
        ''' Blocking calls never raise these events.
        ''' </summary>
        Public Event ObtenerMenuCompleted As ObtenerMenuCompletedEventHandler
        
        Public Event ObtenerSubMenuCompleted As ObtenerSubMenuCompletedEventHandler
        
        Public Event ObtenerServidoresCompleted As ObtenerServidoresCompletedEventHandler
        
        Public Event ObtenerBDsCompleted As ObtenerBDsCompletedEventHandler
        
        Public Event ObtenerProductosCompleted As ObtenerProductosCompletedEventHandler
        
        Public Event ConsumosSyriBexCompleted As ConsumosSyriBexCompletedEventHandler
        
        Public Event ConsultarFechaTransaccionCompleted As ConsultarFechaTransaccionCompletedEventHandler
        
        Public Event ActualizarEstacionCompleted As ActualizarEstacionCompletedEventHandler
        
        Public Event EjecutarProcesoDiarioUGCompleted As EjecutarProcesoDiarioUGCompletedEventHandler
        
        Public Event ConsultaNotasMarinasCompleted As ConsultaNotasMarinasCompletedEventHandler
        
        Public Event EliminaNotasMarinasCompleted As EliminaNotasMarinasCompletedEventHandler
        
        Public Event ObtenerDVCompleted As ObtenerDVCompletedEventHandler
        
        Public Event BuscarTransaccionesCompleted As BuscarTransaccionesCompletedEventHandler
        
        Public Event ObtenerFoliosCorteCompleted As ObtenerFoliosCorteCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped style: the request body is an element named after the
        ''' operation, with one child per parameter. The SOAP action string must match what the
        ''' service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerMenu", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerMenu() As OpcionesMenu()
            ' New Object(-1) {} is a zero-length argument array, because the operation takes no
            ' parameters. Invoke blocks until the response is read, and results(0) holds the
            ' deserialized return value.
            Dim results() As Object = Me.Invoke("ObtenerMenu", New Object(-1) {})
            ' The CType throws InvalidCastException if the deserialized value is not this array
            ' type. A nil return comes back as Nothing.
            Return CType(results(0),OpcionesMenu())
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the userState.
        ''' </summary>
        Public Overloads Sub ObtenerMenuAsync()
            Me.ObtenerMenuAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back unchanged in the completion event args and is the key that
        ''' CancelAsync uses. Reuse one value per pending call if calls need to be told apart.
        ''' </summary>
        Public Overloads Sub ObtenerMenuAsync(ByVal userState As Object)
            If (Me.ObtenerMenuOperationCompleted Is Nothing) Then
                ' The delegate is built only once per proxy instance and reused for every later
                ' ObtenerMenu async call.
                Me.ObtenerMenuOperationCompleted = AddressOf Me.OnObtenerMenuOperationCompleted
            End If
            Me.InvokeAsync("ObtenerMenu", New Object(-1) {}, Me.ObtenerMenuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync completes. arg is the base InvokeCompletedEventArgs carrying the
        ''' results, error, cancel flag and userState.
        ''' </summary>
        Private Sub OnObtenerMenuOperationCompleted(ByVal arg As Object)
            ' ObtenerMenuCompletedEvent is the hidden backing field Visual Basic creates for the
            ' event. When no handler is attached, the result, including any error, is dropped
            ' without notice.
            If (Not (Me.ObtenerMenuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied across so handlers can tell a failed
                ' or cancelled call from a successful one before using the results.
                RaiseEvent ObtenerMenuCompleted(Me, New ObtenerMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The name IDPadre becomes the request's child element name, so renaming the parameter
        ''' would change the message sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerSubMenu", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerSubMenu(ByVal IDPadre As Integer) As OpcionesMenu()
            ' The integer is boxed into a one-element argument array. Its position must match the
            ' parameter order that the method attribute describes.
            Dim results() As Object = Me.Invoke("ObtenerSubMenu", New Object() {IDPadre})
            Return CType(results(0),OpcionesMenu())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub ObtenerSubMenuAsync(ByVal IDPadre As Integer)
            Me.ObtenerSubMenuAsync(IDPadre, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-callback pattern as ObtenerMenuAsync, with IDPadre sent as the only argument.
        ''' </summary>
        Public Overloads Sub ObtenerSubMenuAsync(ByVal IDPadre As Integer, ByVal userState As Object)
            If (Me.ObtenerSubMenuOperationCompleted Is Nothing) Then
                Me.ObtenerSubMenuOperationCompleted = AddressOf Me.OnObtenerSubMenuOperationCompleted
            End If
            Me.InvokeAsync("ObtenerSubMenu", New Object() {IDPadre}, Me.ObtenerSubMenuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ObtenerSubMenuCompleted only when a handler is attached; otherwise the completion
        ''' is ignored.
        ''' </summary>
        Private Sub OnObtenerSubMenuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerSubMenuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerSubMenuCompleted(Me, New ObtenerSubMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns an array of Servidor records deserialized from the
        ''' response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerServidores", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerServidores() As Servidor()
            Dim results() As Object = Me.Invoke("ObtenerServidores", New Object(-1) {})
            Return CType(results(0),Servidor())
        End Function
        
        Public Overloads Sub ObtenerServidoresAsync()
            Me.ObtenerServidoresAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field is created on the first call and reused afterwards; userState is
        ''' returned in the event args.
        ''' </summary>
        Public Overloads Sub ObtenerServidoresAsync(ByVal userState As Object)
            If (Me.ObtenerServidoresOperationCompleted Is Nothing) Then
                Me.ObtenerServidoresOperationCompleted = AddressOf Me.OnObtenerServidoresOperationCompleted
            End If
            Me.InvokeAsync("ObtenerServidores", New Object(-1) {}, Me.ObtenerServidoresOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base completion args into ObtenerServidoresCompletedEventArgs before
        ''' raising the event.
        ''' </summary>
        Private Sub OnObtenerServidoresOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerServidoresCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerServidoresCompleted(Me, New ObtenerServidoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Server is sent as a string element. The proxy does not check it before the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerBDs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerBDs(ByVal Server As String) As BD()
            Dim results() As Object = Me.Invoke("ObtenerBDs", New Object() {Server})
            Return CType(results(0),BD())
        End Function
        
        Public Overloads Sub ObtenerBDsAsync(ByVal Server As String)
            Me.ObtenerBDsAsync(Server, Nothing)
        End Sub
        
        ''' <summary>
        ''' Pairs the Server argument with the reusable callback for this operation.
        ''' </summary>
        Public Overloads Sub ObtenerBDsAsync(ByVal Server As String, ByVal userState As Object)
            If (Me.ObtenerBDsOperationCompleted Is Nothing) Then
                Me.ObtenerBDsOperationCompleted = AddressOf Me.OnObtenerBDsOperationCompleted
            End If
            Me.InvokeAsync("ObtenerBDs", New Object() {Server}, Me.ObtenerBDsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for ObtenerBDs. It does nothing unless an ObtenerBDsCompleted handler is
        ''' attached.
        ''' </summary>
        Private Sub OnObtenerBDsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerBDsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerBDsCompleted(Me, New ObtenerBDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless query whose response is deserialized into a Producto array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerProductos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerProductos() As Producto()
            Dim results() As Object = Me.Invoke("ObtenerProductos", New Object(-1) {})
            Return CType(results(0),Producto())
        End Function
        
        Public Overloads Sub ObtenerProductosAsync()
            Me.ObtenerProductosAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily builds the callback and starts the request. The caller returns right away, and
        ''' the result arrives through ObtenerProductosCompleted.
        ''' </summary>
        Public Overloads Sub ObtenerProductosAsync(ByVal userState As Object)
            If (Me.ObtenerProductosOperationCompleted Is Nothing) Then
                Me.ObtenerProductosOperationCompleted = AddressOf Me.OnObtenerProductosOperationCompleted
            End If
            Me.InvokeAsync("ObtenerProductos", New Object(-1) {}, Me.ObtenerProductosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base completion args into the typed args for ObtenerProductosCompleted.
        ''' </summary>
        Private Sub OnObtenerProductosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerProductosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerProductosCompleted(Me, New ObtenerProductosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The date range is passed as two strings exactly as given. The proxy neither formats nor
        ''' validates them, so their format must be what the service parses.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsumosSyriBex", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsumosSyriBex(ByVal Estacion As String, ByVal Orden As Integer, ByVal FechaI As String, ByVal FechaF As String) As Resultado
            ' Argument order Estacion, Orden, FechaI, FechaF must match the method signature;
            ' swapping the two dates here would send them under the wrong elements.
            Dim results() As Object = Me.Invoke("ConsumosSyriBex", New Object() {Estacion, Orden, FechaI, FechaF})
            Return CType(results(0),Resultado)
        End Function
        
        Public Overloads Sub ConsumosSyriBexAsync(ByVal Estacion As String, ByVal Orden As Integer, ByVal FechaI As String, ByVal FechaF As String)
            Me.ConsumosSyriBexAsync(Estacion, Orden, FechaI, FechaF, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the same four arguments as the blocking call, in the same order, plus the reusable
        ''' callback.
        ''' </summary>
        Public Overloads Sub ConsumosSyriBexAsync(ByVal Estacion As String, ByVal Orden As Integer, ByVal FechaI As String, ByVal FechaF As String, ByVal userState As Object)
            If (Me.ConsumosSyriBexOperationCompleted Is Nothing) Then
                Me.ConsumosSyriBexOperationCompleted = AddressOf Me.OnConsumosSyriBexOperationCompleted
            End If
            Me.InvokeAsync("ConsumosSyriBex", New Object() {Estacion, Orden, FechaI, FechaF}, Me.ConsumosSyriBexOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ConsumosSyriBexCompleted with the single Resultado object inside the results
        ''' array.
        ''' </summary>
        Private Sub OnConsumosSyriBexOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsumosSyriBexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConsumosSyriBexCompleted(Me, New ConsumosSyriBexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns an array of Estacion_ProcesoUG records.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultarFechaTransaccion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultarFechaTransaccion() As Estacion_ProcesoUG()
            Dim results() As Object = Me.Invoke("ConsultarFechaTransaccion", New Object(-1) {})
            Return CType(results(0),Estacion_ProcesoUG())
        End Function
        
        Public Overloads Sub ConsultarFechaTransaccionAsync()
            Me.ConsultarFechaTransaccionAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy callback setup followed by a non-blocking InvokeAsync with an empty argument array.
        ''' </summary>
        Public Overloads Sub ConsultarFechaTransaccionAsync(ByVal userState As Object)
            If (Me.ConsultarFechaTransaccionOperationCompleted Is Nothing) Then
                Me.ConsultarFechaTransaccionOperationCompleted = AddressOf Me.OnConsultarFechaTransaccionOperationCompleted
            End If
            Me.InvokeAsync("ConsultarFechaTransaccion", New Object(-1) {}, Me.ConsultarFechaTransaccionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ConsultarFechaTransaccion; no subscriber means no notification.
        ''' </summary>
        Private Sub OnConsultarFechaTransaccionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultarFechaTransaccionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConsultarFechaTransaccionCompleted(Me, New ConsultarFechaTransaccionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Servidor object is serialized by the XML serializer as a nested element, with Fecha
        ''' as a plain string beside it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActualizarEstacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActualizarEstacion(ByVal Estacion As Servidor, ByVal Fecha As String) As Resultado
            Dim results() As Object = Me.Invoke("ActualizarEstacion", New Object() {Estacion, Fecha})
            Return CType(results(0),Resultado)
        End Function
        
        Public Overloads Sub ActualizarEstacionAsync(ByVal Estacion As Servidor, ByVal Fecha As String)
            Me.ActualizarEstacionAsync(Estacion, Fecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes the Servidor object and date string in signature order to InvokeAsync.
        ''' </summary>
        Public Overloads Sub ActualizarEstacionAsync(ByVal Estacion As Servidor, ByVal Fecha As String, ByVal userState As Object)
            If (Me.ActualizarEstacionOperationCompleted Is Nothing) Then
                Me.ActualizarEstacionOperationCompleted = AddressOf Me.OnActualizarEstacionOperationCompleted
            End If
            Me.InvokeAsync("ActualizarEstacion", New Object() {Estacion, Fecha}, Me.ActualizarEstacionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds ActualizarEstacionCompletedEventArgs from the base completion data and raises the
        ''' event.
        ''' </summary>
        Private Sub OnActualizarEstacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActualizarEstacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActualizarEstacionCompleted(Me, New ActualizarEstacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless call whose outcome is returned as a single Resultado object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EjecutarProcesoDiarioUG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EjecutarProcesoDiarioUG() As Resultado
            Dim results() As Object = Me.Invoke("EjecutarProcesoDiarioUG", New Object(-1) {})
            Return CType(results(0),Resultado)
        End Function
        
        Public Overloads Sub EjecutarProcesoDiarioUGAsync()
            Me.EjecutarProcesoDiarioUGAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same reusable-callback pattern. Calling it again does not wait for an earlier
        ''' call to finish.
        ''' </summary>
        Public Overloads Sub EjecutarProcesoDiarioUGAsync(ByVal userState As Object)
            If (Me.EjecutarProcesoDiarioUGOperationCompleted Is Nothing) Then
                Me.EjecutarProcesoDiarioUGOperationCompleted = AddressOf Me.OnEjecutarProcesoDiarioUGOperationCompleted
            End If
            Me.InvokeAsync("EjecutarProcesoDiarioUG", New Object(-1) {}, Me.EjecutarProcesoDiarioUGOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises EjecutarProcesoDiarioUGCompleted only when at least one handler is attached.
        ''' </summary>
        Private Sub OnEjecutarProcesoDiarioUGOperationCompleted(ByVal arg As Object)
            If (Not (Me.EjecutarProcesoDiarioUGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EjecutarProcesoDiarioUGCompleted(Me, New EjecutarProcesoDiarioUGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nota is an Integer here, while EliminaNotasMarinas below takes Nota as a String, so
        ''' callers must convert between them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConsultaNotasMarinas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultaNotasMarinas(ByVal Nota As Integer) As NotaMarina()
            Dim results() As Object = Me.Invoke("ConsultaNotasMarinas", New Object() {Nota})
            Return CType(results(0),NotaMarina())
        End Function
        
        Public Overloads Sub ConsultaNotasMarinasAsync(ByVal Nota As Integer)
            Me.ConsultaNotasMarinasAsync(Nota, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the integer note number with the reusable callback and the caller's userState.
        ''' </summary>
        Public Overloads Sub ConsultaNotasMarinasAsync(ByVal Nota As Integer, ByVal userState As Object)
            If (Me.ConsultaNotasMarinasOperationCompleted Is Nothing) Then
                Me.ConsultaNotasMarinasOperationCompleted = AddressOf Me.OnConsultaNotasMarinasOperationCompleted
            End If
            Me.InvokeAsync("ConsultaNotasMarinas", New Object() {Nota}, Me.ConsultaNotasMarinasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ConsultaNotasMarinas, which returns an array of NotaMarina
        ''' records.
        ''' </summary>
        Private Sub OnConsultaNotasMarinasOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultaNotasMarinasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConsultaNotasMarinasCompleted(Me, New ConsultaNotasMarinasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Nota as a string element and returns the service's Resultado for the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EliminaNotasMarinas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EliminaNotasMarinas(ByVal Nota As String) As Resultado
            Dim results() As Object = Me.Invoke("EliminaNotasMarinas", New Object() {Nota})
            Return CType(results(0),Resultado)
        End Function
        
        Public Overloads Sub EliminaNotasMarinasAsync(ByVal Nota As String)
            Me.EliminaNotasMarinasAsync(Nota, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy callback setup, then a non-blocking call carrying the note string.
        ''' </summary>
        Public Overloads Sub EliminaNotasMarinasAsync(ByVal Nota As String, ByVal userState As Object)
            If (Me.EliminaNotasMarinasOperationCompleted Is Nothing) Then
                Me.EliminaNotasMarinasOperationCompleted = AddressOf Me.OnEliminaNotasMarinasOperationCompleted
            End If
            Me.InvokeAsync("EliminaNotasMarinas", New Object() {Nota}, Me.EliminaNotasMarinasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data into EliminaNotasMarinasCompletedEventArgs before raising the
        ''' event.
        ''' </summary>
        Private Sub OnEliminaNotasMarinasOperationCompleted(ByVal arg As Object)
            If (Not (Me.EliminaNotasMarinasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EliminaNotasMarinasCompleted(Me, New EliminaNotasMarinasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Combines a serialized Servidor object and a transaction string into one request
        ''' returning a Resultado.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerDV", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerDV(ByVal Estacion As Servidor, ByVal Transaccion As String) As Resultado
            Dim results() As Object = Me.Invoke("ObtenerDV", New Object() {Estacion, Transaccion})
            Return CType(results(0),Resultado)
        End Function
        
        Public Overloads Sub ObtenerDVAsync(ByVal Estacion As Servidor, ByVal Transaccion As String)
            Me.ObtenerDVAsync(Estacion, Transaccion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes Estacion and Transaccion in signature order, plus the reusable callback.
        ''' </summary>
        Public Overloads Sub ObtenerDVAsync(ByVal Estacion As Servidor, ByVal Transaccion As String, ByVal userState As Object)
            If (Me.ObtenerDVOperationCompleted Is Nothing) Then
                Me.ObtenerDVOperationCompleted = AddressOf Me.OnObtenerDVOperationCompleted
            End If
            Me.InvokeAsync("ObtenerDV", New Object() {Estacion, Transaccion}, Me.ObtenerDVOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ObtenerDVCompleted with the copied error, cancel flag and userState.
        ''' </summary>
        Private Sub OnObtenerDVOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerDVCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerDVCompleted(Me, New ObtenerDVCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The seven arguments are sent in this order. The proxy applies no range checks, so a
        ''' lower ImporteI than ImporteF, or any filter value, is sent exactly as passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscarTransacciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuscarTransacciones(ByVal Estacion As String, ByVal FechaI As String, ByVal FechaF As String, ByVal ImporteI As Integer, ByVal ImporteF As Integer, ByVal Bomba As Integer, ByVal Producto As Integer) As Transaccion()
            ' The array order here is the wire order of the parameter elements, so it must stay in
            ' step with the method signature.
            Dim results() As Object = Me.Invoke("BuscarTransacciones", New Object() {Estacion, FechaI, FechaF, ImporteI, ImporteF, Bomba, Producto})
            Return CType(results(0),Transaccion())
        End Function
        
        Public Overloads Sub BuscarTransaccionesAsync(ByVal Estacion As String, ByVal FechaI As String, ByVal FechaF As String, ByVal ImporteI As Integer, ByVal ImporteF As Integer, ByVal Bomba As Integer, ByVal Producto As Integer)
            Me.BuscarTransaccionesAsync(Estacion, FechaI, FechaF, ImporteI, ImporteF, Bomba, Producto, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same seven arguments as the blocking call, in the same order, plus userState.
        ''' </summary>
        Public Overloads Sub BuscarTransaccionesAsync(ByVal Estacion As String, ByVal FechaI As String, ByVal FechaF As String, ByVal ImporteI As Integer, ByVal ImporteF As Integer, ByVal Bomba As Integer, ByVal Producto As Integer, ByVal userState As Object)
            If (Me.BuscarTransaccionesOperationCompleted Is Nothing) Then
                Me.BuscarTransaccionesOperationCompleted = AddressOf Me.OnBuscarTransaccionesOperationCompleted
            End If
            Me.InvokeAsync("BuscarTransacciones", New Object() {Estacion, FechaI, FechaF, ImporteI, ImporteF, Bomba, Producto}, Me.BuscarTransaccionesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for BuscarTransacciones, which returns an array of Transaccion
        ''' records.
        ''' </summary>
        Private Sub OnBuscarTransaccionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.BuscarTransaccionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BuscarTransaccionesCompleted(Me, New BuscarTransaccionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one Servidor object and returns an array of FolioCorte records.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerFoliosCorte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerFoliosCorte(ByVal Estacion As Servidor) As FolioCorte()
            Dim results() As Object = Me.Invoke("ObtenerFoliosCorte", New Object() {Estacion})
            Return CType(results(0),FolioCorte())
        End Function
        
        Public Overloads Sub ObtenerFoliosCorteAsync(ByVal Estacion As Servidor)
            Me.ObtenerFoliosCorteAsync(Estacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the callback on first use and starts the request without blocking.
        ''' </summary>
        Public Overloads Sub ObtenerFoliosCorteAsync(ByVal Estacion As Servidor, ByVal userState As Object)
            If (Me.ObtenerFoliosCorteOperationCompleted Is Nothing) Then
                Me.ObtenerFoliosCorteOperationCompleted = AddressOf Me.OnObtenerFoliosCorteOperationCompleted
            End If
            Me.InvokeAsync("ObtenerFoliosCorte", New Object() {Estacion}, Me.ObtenerFoliosCorteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ObtenerFoliosCorteCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnObtenerFoliosCorteOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerFoliosCorteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerFoliosCorteCompleted(Me, New ObtenerFoliosCorteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class, which cancels the pending async call registered under this
        ''' userState. Calls started with a Nothing userState share that key.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats an endpoint as local only when its host is literally "localhost"
        ''' (case-insensitive) and its port is at least 1024. A URL that New Uri cannot parse, such
        ''' as a relative one, throws UriFormatException out of the constructor or Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing URL counts as not local and skips parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
