' Wraps a SOAP web service as a client proxy with 22 remote operations, each offered as a blocking
' call and as an event-based asynchronous pair. A blocking method packs its arguments into an
' object array, hands it to the inherited Invoke, and casts the first element of the reply to its
' return type. An asynchronous method hands the same array to InvokeAsync together with a
' per-operation callback that is cached on first use, and that callback later raises the matching
' Completed event. The endpoint comes from application settings in the constructor. The shadowing
' Url and UseDefaultCredentials properties share one flag, so that default credentials follow a
' localhost endpoint on a high port unless a caller chooses them explicitly.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsTransaccion
    
    ''' <summary>
    ''' The binding attribute ties every method below to the named SOAP binding. DebuggerStepThrough
    ''' makes the debugger step over these members instead of into them. Inheriting
    ''' SoapHttpClientProtocol supplies Invoke, InvokeAsync, CancelAsync, timeouts and the HTTP
    ''' transport that all the operations rely on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsTransmisionSoap", [Namespace]:="http://Galnodor.com/Transmisiones")>  _
    Public Class wsTransmision
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the completion delegate for asynchronous ActualizaComando calls. It stays Nothing
        ''' until the first ActualizaComandoAsync call and is then reused by every later call. All
        ''' calls of that operation therefore share one delegate and are told apart only by their
        ''' userState. Each field below follows the same rule for the operation in its name.
        ''' </summary>
        Private ActualizaComandoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActualizaUltimasFechasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ComandoServicioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EstaActivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertaBitacoraTransaccionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertaEnBitacoraTransmisionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertaEstatusServicioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertaInformacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertaTransaccionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertaTransaccionesUGOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ObtenerInfoEstacion's delegate, like every field in this list, is only ever assigned
        ''' inside its own Async method.
        ''' </summary>
        Private ObtenerInfoEstacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerInformacionAExtraerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerQuerysTransaccionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerServiciosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerUltimasFechasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneComandoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StoresOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TextoStoreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidarUsuarioWSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TransferirTransaccionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertaTransaccionesV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertaTransaccionesUGV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials was set by a caller, or decided by the constructor
        ''' for a non-local endpoint. While it is False, the Url setter may turn default credentials
        ''' off when the address moves from a local endpoint to a remote one. Once it is True, the
        ''' setter leaves credentials alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Points the proxy at the configured endpoint and then picks a credential mode. A
        ''' localhost endpoint on port 1024 or above gets default credentials with the flag left
        ''' False, so a later Url change can undo that automatic choice. Any other endpoint only
        ''' sets the flag to True, which leaves the inherited credential default untouched and makes
        ''' the Url setter inert for credentials.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigned through the shadowing Url setter, not the base property. The check on the
            ' next line then parses whatever the setting holds, so a value that is neither empty
            ' nor an absolute URI makes New Uri throw out of this constructor.
            Me.Url = Global.DalmeVel.My.MySettings.Default.DalmeVel_wsTransaccion_wsTransmision
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowing property also forces the flag to True. The next
                ' line must follow it to put the flag back to False; without it, the Url setter
                ' could never drop these automatically chosen credentials.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A remote endpoint marks the credential decision as made, so later Url changes
                ' cannot switch UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing endpoints can also adjust credentials. Because
        ''' Shadows is not an override, code holding this object through a SoapHttpClientProtocol
        ''' reference reaches the base property and skips this logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are dropped only when all three conditions hold: the current
                ' endpoint is local, no caller set credentials explicitly, and the new endpoint is
                ' not local. Example: moving from localhost on port 8080 to another host turns
                ' them off. Moving from localhost 8080 to localhost 9090 keeps them, and starting
                ' from localhost on port 80 never qualifies because 80 is below 1024. AndAlso
                ' parses the new value only if the first two tests pass.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly rather than the shadowing one, so the flag
                    ' stays False. Nothing in this setter turns credentials back on if the Url
                    ' later returns to a local endpoint.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the check, because the check reads the old
                ' address from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment, even of the value already in effect,
        ''' marks the choice as the caller's. From then on the Url setter stops overriding it.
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
        ''' Raised once per asynchronous ActualizaComando call, whether it succeeded, failed or was
        ''' cancelled. Operations without a return value use plain AsyncCompletedEventArgs.
        ''' Operations that return data use a dedicated args type built from the raw result array.
        ''' </summary>
        Public Event ActualizaComandoCompleted As ActualizaComandoCompletedEventHandler
        
        Public Event ActualizaUltimasFechasCompleted As ActualizaUltimasFechasCompletedEventHandler
        
        Public Event ComandoServicioCompleted As ComandoServicioCompletedEventHandler
        
        Public Event EstaActivoCompleted As EstaActivoCompletedEventHandler
        
        Public Event InsertaBitacoraTransaccionCompleted As InsertaBitacoraTransaccionCompletedEventHandler
        
        Public Event InsertaEnBitacoraTransmisionesCompleted As InsertaEnBitacoraTransmisionesCompletedEventHandler
        
        Public Event InsertaEstatusServicioCompleted As InsertaEstatusServicioCompletedEventHandler
        
        Public Event InsertaInformacionCompleted As InsertaInformacionCompletedEventHandler
        
        Public Event InsertaTransaccionesCompleted As InsertaTransaccionesCompletedEventHandler
        
        Public Event InsertaTransaccionesUGCompleted As InsertaTransaccionesUGCompletedEventHandler
        
        Public Event ObtenerInfoEstacionCompleted As ObtenerInfoEstacionCompletedEventHandler
        
        Public Event ObtenerInformacionAExtraerCompleted As ObtenerInformacionAExtraerCompletedEventHandler
        
        Public Event ObtenerQuerysTransaccionesCompleted As ObtenerQuerysTransaccionesCompletedEventHandler
        
        Public Event ObtenerServiciosCompleted As ObtenerServiciosCompletedEventHandler
        
        Public Event ObtenerUltimasFechasCompleted As ObtenerUltimasFechasCompletedEventHandler
        
        Public Event ObtieneComandoCompleted As ObtieneComandoCompletedEventHandler
        
        Public Event StoresCompleted As StoresCompletedEventHandler
        
        Public Event TextoStoreCompleted As TextoStoreCompletedEventHandler
        
        Public Event ValidarUsuarioWSCompleted As ValidarUsuarioWSCompletedEventHandler
        
        Public Event TransferirTransaccionCompleted As TransferirTransaccionCompletedEventHandler
        
        Public Event InsertaTransaccionesV2Completed As InsertaTransaccionesV2CompletedEventHandler
        
        Public Event InsertaTransaccionesUGV2Completed As InsertaTransaccionesUGV2CompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped call. The request element is named after the operation in the
        ''' service namespace, and each parameter becomes a child element named after the Visual
        ''' Basic parameter. Renaming Estacion or changing its type therefore changes the XML sent.
        ''' The first attribute argument is the SOAPAction header value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/ActualizaComando", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActualizaComando(ByVal Estacion As Integer)
            ' Invoke locates this method's SOAP metadata by the name string, so the string must
            ' match the method name exactly, and array elements map to parameters by position. A
            ' SOAP fault or transport failure surfaces as an exception thrown from here.
            Me.Invoke("ActualizaComando", New Object() {Estacion})
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so a call started this way cannot be singled out later
        ''' through CancelAsync or by the UserState in its Completed event.
        ''' </summary>
        Public Overloads Sub ActualizaComandoAsync(ByVal Estacion As Integer)
            Me.ActualizaComandoAsync(Estacion, Nothing)
        End Sub
        
        Public Overloads Sub ActualizaComandoAsync(ByVal Estacion As Integer, ByVal userState As Object)
            ' The callback is created on first use and kept in its field. The Nothing test keeps
            ' one delegate per operation for the life of the proxy instead of allocating one per
            ' call.
            If (Me.ActualizaComandoOperationCompleted Is Nothing) Then
                Me.ActualizaComandoOperationCompleted = AddressOf Me.OnActualizaComandoOperationCompleted
            End If
            ' InvokeAsync sends the request without blocking and later runs the cached delegate
            ' with an InvokeCompletedEventArgs. It does so through the synchronization context
            ' current when this method ran, so a call started on a UI thread completes back on
            ' that thread.
            Me.InvokeAsync("ActualizaComando", New Object() {Estacion}, Me.ActualizaComandoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call ends. The SendOrPostCallback signature delivers the
        ''' completion data boxed as Object.
        ''' </summary>
        Private Sub OnActualizaComandoOperationCompleted(ByVal arg As Object)
            ' Tests the backing field that Visual Basic declares for each event, named with Event
            ' appended. If no handler is attached, the outcome, including any error, is discarded
            ' without being read.
            If (Not (Me.ActualizaComandoCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so one cast
                ' extracts the error, the cancellation flag and the caller's state together.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ActualizaComando returns no data, so only the error, the cancellation flag and
                ' the caller's state are passed on. A handler must check e.Error before treating
                ' the call as successful.
                RaiseEvent ActualizaComandoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Datos is serialized by XmlSerializer from its public read/write fields and properties,
        ''' so members that are read-only or non-public never reach the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/ActualizaUltimasFechas", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActualizaUltimasFechas(ByVal Datos As clsUltimasFechas)
            Me.Invoke("ActualizaUltimasFechas", New Object() {Datos})
        End Sub
        
        Public Overloads Sub ActualizaUltimasFechasAsync(ByVal Datos As clsUltimasFechas)
            Me.ActualizaUltimasFechasAsync(Datos, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the request shape of the blocking ActualizaUltimasFechas, because both pass the
        ''' operation name string that selects the same SOAP metadata.
        ''' </summary>
        Public Overloads Sub ActualizaUltimasFechasAsync(ByVal Datos As clsUltimasFechas, ByVal userState As Object)
            If (Me.ActualizaUltimasFechasOperationCompleted Is Nothing) Then
                Me.ActualizaUltimasFechasOperationCompleted = AddressOf Me.OnActualizaUltimasFechasOperationCompleted
            End If
            Me.InvokeAsync("ActualizaUltimasFechas", New Object() {Datos}, Me.ActualizaUltimasFechasOperationCompleted, userState)
        End Sub
        
        Private Sub OnActualizaUltimasFechasOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActualizaUltimasFechasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActualizaUltimasFechasCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Comando is an enum, which XmlSerializer writes by member name. A value with no named
        ''' member cannot be serialized, and the call then throws instead of sending a number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/ComandoServicio", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ComandoServicio(ByVal Estacion As Integer, ByVal Comando As Comandos, ByVal Servicio As String)
            Me.Invoke("ComandoServicio", New Object() {Estacion, Comando, Servicio})
        End Sub
        
        Public Overloads Sub ComandoServicioAsync(ByVal Estacion As Integer, ByVal Comando As Comandos, ByVal Servicio As String)
            Me.ComandoServicioAsync(Estacion, Comando, Servicio, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array must keep the order Estacion, Comando, Servicio to match the blocking method's
        ''' signature. The shared metadata for ComandoServicio describes the parameters by position,
        ''' and renaming the blocking method would break this call as well.
        ''' </summary>
        Public Overloads Sub ComandoServicioAsync(ByVal Estacion As Integer, ByVal Comando As Comandos, ByVal Servicio As String, ByVal userState As Object)
            If (Me.ComandoServicioOperationCompleted Is Nothing) Then
                Me.ComandoServicioOperationCompleted = AddressOf Me.OnComandoServicioOperationCompleted
            End If
            Me.InvokeAsync("ComandoServicio", New Object() {Estacion, Comando, Servicio}, Me.ComandoServicioOperationCompleted, userState)
        End Sub
        
        Private Sub OnComandoServicioOperationCompleted(ByVal arg As Object)
            If (Not (Me.ComandoServicioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ComandoServicioCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the server's Boolean. Any failure throws from Invoke instead of producing False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/EstaActivo", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstaActivo() As Boolean
            ' Takes no parameters, so New Object(-1) {} builds an empty array (upper bound -1,
            ' zero elements) instead of passing Nothing.
            Dim results() As Object = Me.Invoke("EstaActivo", New Object(-1) {})
            ' results(0) holds the deserialized return value. Under Option Strict Off, CType
            ' unboxes it, and a Nothing element would convert to False rather than throw.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub EstaActivoAsync()
            Me.EstaActivoAsync(Nothing)
        End Sub
        
        Public Overloads Sub EstaActivoAsync(ByVal userState As Object)
            If (Me.EstaActivoOperationCompleted Is Nothing) Then
                Me.EstaActivoOperationCompleted = AddressOf Me.OnEstaActivoOperationCompleted
            End If
            Me.InvokeAsync("EstaActivo", New Object(-1) {}, Me.EstaActivoOperationCompleted, userState)
        End Sub
        
        Private Sub OnEstaActivoOperationCompleted(ByVal arg As Object)
            If (Not (Me.EstaActivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the void operations, the raw result array travels inside
                ' EstaActivoCompletedEventArgs, so the handler can reach the Boolean after
                ' checking e.Error and e.Cancelled.
                RaiseEvent EstaActivoCompleted(Me, New EstaActivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/InsertaBitacoraTransaccion", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub InsertaBitacoraTransaccion(ByVal Estacion As Integer, ByVal Mensaje As String)
            ' Estacion and Mensaje are sent in that order. No check is made before Invoke, so an
            ' empty or Nothing Mensaje goes to the serializer as is.
            Me.Invoke("InsertaBitacoraTransaccion", New Object() {Estacion, Mensaje})
        End Sub
        
        Public Overloads Sub InsertaBitacoraTransaccionAsync(ByVal Estacion As Integer, ByVal Mensaje As String)
            Me.InsertaBitacoraTransaccionAsync(Estacion, Mensaje, Nothing)
        End Sub
        
        Public Overloads Sub InsertaBitacoraTransaccionAsync(ByVal Estacion As Integer, ByVal Mensaje As String, ByVal userState As Object)
            If (Me.InsertaBitacoraTransaccionOperationCompleted Is Nothing) Then
                Me.InsertaBitacoraTransaccionOperationCompleted = AddressOf Me.OnInsertaBitacoraTransaccionOperationCompleted
            End If
            Me.InvokeAsync("InsertaBitacoraTransaccion", New Object() {Estacion, Mensaje}, Me.InsertaBitacoraTransaccionOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertaBitacoraTransaccionOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertaBitacoraTransaccionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertaBitacoraTransaccionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/InsertaEnBitacoraTransmisiones", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub InsertaEnBitacoraTransmisiones(ByVal Estacion As Integer, ByVal Mensaje As String, ByVal FechaHora As Date)
            ' FechaHora is written as xs:dateTime, and its text depends on the Date's Kind. Local
            ' values carry the machine's offset, UTC values end in Z, and unspecified ones carry
            ' neither. The server may therefore read the same clock time differently.
            Me.Invoke("InsertaEnBitacoraTransmisiones", New Object() {Estacion, Mensaje, FechaHora})
        End Sub
        
        Public Overloads Sub InsertaEnBitacoraTransmisionesAsync(ByVal Estacion As Integer, ByVal Mensaje As String, ByVal FechaHora As Date)
            Me.InsertaEnBitacoraTransmisionesAsync(Estacion, Mensaje, FechaHora, Nothing)
        End Sub
        
        Public Overloads Sub InsertaEnBitacoraTransmisionesAsync(ByVal Estacion As Integer, ByVal Mensaje As String, ByVal FechaHora As Date, ByVal userState As Object)
            If (Me.InsertaEnBitacoraTransmisionesOperationCompleted Is Nothing) Then
                Me.InsertaEnBitacoraTransmisionesOperationCompleted = AddressOf Me.OnInsertaEnBitacoraTransmisionesOperationCompleted
            End If
            Me.InvokeAsync("InsertaEnBitacoraTransmisiones", New Object() {Estacion, Mensaje, FechaHora}, Me.InsertaEnBitacoraTransmisionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertaEnBitacoraTransmisionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertaEnBitacoraTransmisionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertaEnBitacoraTransmisionesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/InsertaEstatusServicio", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub InsertaEstatusServicio(ByVal Estacion As Integer, ByVal Servicio As String, ByVal Status As Boolean)
            ' Status goes out as xs:boolean text, either true or false.
            Me.Invoke("InsertaEstatusServicio", New Object() {Estacion, Servicio, Status})
        End Sub
        
        Public Overloads Sub InsertaEstatusServicioAsync(ByVal Estacion As Integer, ByVal Servicio As String, ByVal Status As Boolean)
            Me.InsertaEstatusServicioAsync(Estacion, Servicio, Status, Nothing)
        End Sub
        
        Public Overloads Sub InsertaEstatusServicioAsync(ByVal Estacion As Integer, ByVal Servicio As String, ByVal Status As Boolean, ByVal userState As Object)
            If (Me.InsertaEstatusServicioOperationCompleted Is Nothing) Then
                Me.InsertaEstatusServicioOperationCompleted = AddressOf Me.OnInsertaEstatusServicioOperationCompleted
            End If
            Me.InvokeAsync("InsertaEstatusServicio", New Object() {Estacion, Servicio, Status}, Me.InsertaEstatusServicioOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertaEstatusServicioOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertaEstatusServicioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertaEstatusServicioCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/InsertaInformacion", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub InsertaInformacion(ByVal Estacion As Integer, ByVal Info As String, ByVal Datos As String)
            ' Info and Datos are plain strings. The serializer escapes any markup inside them, so
            ' XML text passed here arrives as character data, not as nested elements.
            Me.Invoke("InsertaInformacion", New Object() {Estacion, Info, Datos})
        End Sub
        
        Public Overloads Sub InsertaInformacionAsync(ByVal Estacion As Integer, ByVal Info As String, ByVal Datos As String)
            Me.InsertaInformacionAsync(Estacion, Info, Datos, Nothing)
        End Sub
        
        Public Overloads Sub InsertaInformacionAsync(ByVal Estacion As Integer, ByVal Info As String, ByVal Datos As String, ByVal userState As Object)
            If (Me.InsertaInformacionOperationCompleted Is Nothing) Then
                Me.InsertaInformacionOperationCompleted = AddressOf Me.OnInsertaInformacionOperationCompleted
            End If
            Me.InvokeAsync("InsertaInformacion", New Object() {Estacion, Info, Datos}, Me.InsertaInformacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertaInformacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertaInformacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertaInformacionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the whole array as one parameter and receives an array of clsResultado. Nothing
        ''' here pairs result entries with input entries, so any match by index comes from the
        ''' server, not from a check in this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/InsertaTransacciones", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertaTransacciones(ByVal Transacciones() As clsTransaccionF) As clsResultado()
            ' The array reference is wrapped as the single element of the argument array, so
            ' results(0) later holds the server's whole result array.
            Dim results() As Object = Me.Invoke("InsertaTransacciones", New Object() {Transacciones})
            ' A reference cast on the deserialized array. No element-by-element copy or validation
            ' takes place.
            Return CType(results(0),clsResultado())
        End Function
        
        Public Overloads Sub InsertaTransaccionesAsync(ByVal Transacciones() As clsTransaccionF)
            Me.InsertaTransaccionesAsync(Transacciones, Nothing)
        End Sub
        
        Public Overloads Sub InsertaTransaccionesAsync(ByVal Transacciones() As clsTransaccionF, ByVal userState As Object)
            If (Me.InsertaTransaccionesOperationCompleted Is Nothing) Then
                Me.InsertaTransaccionesOperationCompleted = AddressOf Me.OnInsertaTransaccionesOperationCompleted
            End If
            Me.InvokeAsync("InsertaTransacciones", New Object() {Transacciones}, Me.InsertaTransaccionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertaTransaccionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertaTransaccionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry invokeArgs.Results so the handler can reach the
                ' clsResultado array. Handlers should test e.Error and e.Cancelled before reading
                ' it.
                RaiseEvent InsertaTransaccionesCompleted(Me, New InsertaTransaccionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as InsertaTransacciones but with clsTransaccionU elements and its own SOAP
        ''' action. Each variant serializes its own element type, so the two arrays are not
        ''' interchangeable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/InsertaTransaccionesUG", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertaTransaccionesUG(ByVal Transacciones() As clsTransaccionU) As clsResultado()
            Dim results() As Object = Me.Invoke("InsertaTransaccionesUG", New Object() {Transacciones})
            Return CType(results(0),clsResultado())
        End Function
        
        Public Overloads Sub InsertaTransaccionesUGAsync(ByVal Transacciones() As clsTransaccionU)
            Me.InsertaTransaccionesUGAsync(Transacciones, Nothing)
        End Sub
        
        Public Overloads Sub InsertaTransaccionesUGAsync(ByVal Transacciones() As clsTransaccionU, ByVal userState As Object)
            If (Me.InsertaTransaccionesUGOperationCompleted Is Nothing) Then
                Me.InsertaTransaccionesUGOperationCompleted = AddressOf Me.OnInsertaTransaccionesUGOperationCompleted
            End If
            Me.InvokeAsync("InsertaTransaccionesUG", New Object() {Transacciones}, Me.InsertaTransaccionesUGOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertaTransaccionesUGOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertaTransaccionesUGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertaTransaccionesUGCompleted(Me, New InsertaTransaccionesUGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns one clsEstacion that XmlSerializer builds through the class's parameterless
        ''' constructor. Members missing from the reply keep whatever value a new instance has.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/ObtenerInfoEstacion", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerInfoEstacion(ByVal Estacion As Integer) As clsEstacion
            Dim results() As Object = Me.Invoke("ObtenerInfoEstacion", New Object() {Estacion})
            Return CType(results(0),clsEstacion)
        End Function
        
        Public Overloads Sub ObtenerInfoEstacionAsync(ByVal Estacion As Integer)
            Me.ObtenerInfoEstacionAsync(Estacion, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerInfoEstacionAsync(ByVal Estacion As Integer, ByVal userState As Object)
            If (Me.ObtenerInfoEstacionOperationCompleted Is Nothing) Then
                Me.ObtenerInfoEstacionOperationCompleted = AddressOf Me.OnObtenerInfoEstacionOperationCompleted
            End If
            Me.InvokeAsync("ObtenerInfoEstacion", New Object() {Estacion}, Me.ObtenerInfoEstacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerInfoEstacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerInfoEstacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerInfoEstacionCompleted(Me, New ObtenerInfoEstacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Estacion is the only request element, sent as xs:int text. The reply is an array of
        ''' clsInformacion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/ObtenerInformacionAExtraer", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerInformacionAExtraer(ByVal Estacion As Integer) As clsInformacion()
            Dim results() As Object = Me.Invoke("ObtenerInformacionAExtraer", New Object() {Estacion})
            Return CType(results(0),clsInformacion())
        End Function
        
        Public Overloads Sub ObtenerInformacionAExtraerAsync(ByVal Estacion As Integer)
            Me.ObtenerInformacionAExtraerAsync(Estacion, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerInformacionAExtraerAsync(ByVal Estacion As Integer, ByVal userState As Object)
            If (Me.ObtenerInformacionAExtraerOperationCompleted Is Nothing) Then
                Me.ObtenerInformacionAExtraerOperationCompleted = AddressOf Me.OnObtenerInformacionAExtraerOperationCompleted
            End If
            Me.InvokeAsync("ObtenerInformacionAExtraer", New Object() {Estacion}, Me.ObtenerInformacionAExtraerOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerInformacionAExtraerOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerInformacionAExtraerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerInformacionAExtraerCompleted(Me, New ObtenerInformacionAExtraerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/ObtenerQuerysTransacciones", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerQuerysTransacciones() As clsQuerys_Transacciones()
            Dim results() As Object = Me.Invoke("ObtenerQuerysTransacciones", New Object(-1) {})
            Return CType(results(0),clsQuerys_Transacciones())
        End Function
        
        Public Overloads Sub ObtenerQuerysTransaccionesAsync()
            Me.ObtenerQuerysTransaccionesAsync(Nothing)
        End Sub
        
        Public Overloads Sub ObtenerQuerysTransaccionesAsync(ByVal userState As Object)
            If (Me.ObtenerQuerysTransaccionesOperationCompleted Is Nothing) Then
                Me.ObtenerQuerysTransaccionesOperationCompleted = AddressOf Me.OnObtenerQuerysTransaccionesOperationCompleted
            End If
            ' Empty argument array, as in EstaActivo. Only userState tells simultaneous calls of
            ' this operation apart.
            Me.InvokeAsync("ObtenerQuerysTransacciones", New Object(-1) {}, Me.ObtenerQuerysTransaccionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerQuerysTransaccionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerQuerysTransaccionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerQuerysTransaccionesCompleted(Me, New ObtenerQuerysTransaccionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/ObtenerServicios", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerServicios() As clsServicio()
            ' Sends no arguments and receives an array of clsServicio.
            Dim results() As Object = Me.Invoke("ObtenerServicios", New Object(-1) {})
            Return CType(results(0),clsServicio())
        End Function
        
        Public Overloads Sub ObtenerServiciosAsync()
            Me.ObtenerServiciosAsync(Nothing)
        End Sub
        
        Public Overloads Sub ObtenerServiciosAsync(ByVal userState As Object)
            If (Me.ObtenerServiciosOperationCompleted Is Nothing) Then
                Me.ObtenerServiciosOperationCompleted = AddressOf Me.OnObtenerServiciosOperationCompleted
            End If
            Me.InvokeAsync("ObtenerServicios", New Object(-1) {}, Me.ObtenerServiciosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerServiciosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerServiciosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerServiciosCompleted(Me, New ObtenerServiciosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the same clsUltimasFechas type that ActualizaUltimasFechas accepts, so an object
        ''' read here can be changed and sent back through that method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/ObtenerUltimasFechas", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerUltimasFechas(ByVal Estacion As Integer) As clsUltimasFechas
            Dim results() As Object = Me.Invoke("ObtenerUltimasFechas", New Object() {Estacion})
            Return CType(results(0),clsUltimasFechas)
        End Function
        
        Public Overloads Sub ObtenerUltimasFechasAsync(ByVal Estacion As Integer)
            Me.ObtenerUltimasFechasAsync(Estacion, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerUltimasFechasAsync(ByVal Estacion As Integer, ByVal userState As Object)
            If (Me.ObtenerUltimasFechasOperationCompleted Is Nothing) Then
                Me.ObtenerUltimasFechasOperationCompleted = AddressOf Me.OnObtenerUltimasFechasOperationCompleted
            End If
            Me.InvokeAsync("ObtenerUltimasFechas", New Object() {Estacion}, Me.ObtenerUltimasFechasOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerUltimasFechasOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerUltimasFechasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerUltimasFechasCompleted(Me, New ObtenerUltimasFechasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/ObtieneComando", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneComando(ByVal Estacion As Integer) As clsComando
            ' The reply is cast to clsComando. A reply of another type throws InvalidCastException
            ' here rather than returning Nothing.
            Dim results() As Object = Me.Invoke("ObtieneComando", New Object() {Estacion})
            Return CType(results(0),clsComando)
        End Function
        
        Public Overloads Sub ObtieneComandoAsync(ByVal Estacion As Integer)
            Me.ObtieneComandoAsync(Estacion, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneComandoAsync(ByVal Estacion As Integer, ByVal userState As Object)
            If (Me.ObtieneComandoOperationCompleted Is Nothing) Then
                Me.ObtieneComandoOperationCompleted = AddressOf Me.OnObtieneComandoOperationCompleted
            End If
            Me.InvokeAsync("ObtieneComando", New Object() {Estacion}, Me.ObtieneComandoOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneComandoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneComandoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneComandoCompleted(Me, New ObtieneComandoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/Stores", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Stores() As String()
            ' Sends no arguments. The reply is deserialized into a String array and cast by
            ' reference.
            Dim results() As Object = Me.Invoke("Stores", New Object(-1) {})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub StoresAsync()
            Me.StoresAsync(Nothing)
        End Sub
        
        Public Overloads Sub StoresAsync(ByVal userState As Object)
            If (Me.StoresOperationCompleted Is Nothing) Then
                Me.StoresOperationCompleted = AddressOf Me.OnStoresOperationCompleted
            End If
            Me.InvokeAsync("Stores", New Object(-1) {}, Me.StoresOperationCompleted, userState)
        End Sub
        
        Private Sub OnStoresOperationCompleted(ByVal arg As Object)
            If (Not (Me.StoresCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StoresCompleted(Me, New StoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/TextoStore", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TextoStore(ByVal Store As String) As String
            ' Store is sent as one string element. The returned string arrives unchanged apart
            ' from XML unescaping.
            Dim results() As Object = Me.Invoke("TextoStore", New Object() {Store})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub TextoStoreAsync(ByVal Store As String)
            Me.TextoStoreAsync(Store, Nothing)
        End Sub
        
        Public Overloads Sub TextoStoreAsync(ByVal Store As String, ByVal userState As Object)
            If (Me.TextoStoreOperationCompleted Is Nothing) Then
                Me.TextoStoreOperationCompleted = AddressOf Me.OnTextoStoreOperationCompleted
            End If
            Me.InvokeAsync("TextoStore", New Object() {Store}, Me.TextoStoreOperationCompleted, userState)
        End Sub
        
        Private Sub OnTextoStoreOperationCompleted(ByVal arg As Object)
            If (Not (Me.TextoStoreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TextoStoreCompleted(Me, New TextoStoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/ValidarUsuarioWS", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidarUsuarioWS(ByVal Usuario As String, ByVal Pass As String, ByVal Metodo As String) As Boolean
            ' Usuario, Pass and Metodo are sent in this order as ordinary string elements. The
            ' Boolean reply is the only outcome, and a transport or SOAP failure throws instead of
            ' returning False.
            Dim results() As Object = Me.Invoke("ValidarUsuarioWS", New Object() {Usuario, Pass, Metodo})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ValidarUsuarioWSAsync(ByVal Usuario As String, ByVal Pass As String, ByVal Metodo As String)
            Me.ValidarUsuarioWSAsync(Usuario, Pass, Metodo, Nothing)
        End Sub
        
        Public Overloads Sub ValidarUsuarioWSAsync(ByVal Usuario As String, ByVal Pass As String, ByVal Metodo As String, ByVal userState As Object)
            If (Me.ValidarUsuarioWSOperationCompleted Is Nothing) Then
                Me.ValidarUsuarioWSOperationCompleted = AddressOf Me.OnValidarUsuarioWSOperationCompleted
            End If
            Me.InvokeAsync("ValidarUsuarioWS", New Object() {Usuario, Pass, Metodo}, Me.ValidarUsuarioWSOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidarUsuarioWSOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidarUsuarioWSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidarUsuarioWSCompleted(Me, New ValidarUsuarioWSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fecha travels as a String, not a Date, so its format is whatever the caller builds, and
        ''' no parsing or culture conversion happens on this side. The reply is a single
        ''' clsResultado, unlike the arrays returned by the InsertaTransacciones family.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/TransferirTransaccion", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TransferirTransaccion(ByVal Estacion As Integer, ByVal Transaccion As Integer, ByVal Fecha As String) As clsResultado
            Dim results() As Object = Me.Invoke("TransferirTransaccion", New Object() {Estacion, Transaccion, Fecha})
            Return CType(results(0),clsResultado)
        End Function
        
        Public Overloads Sub TransferirTransaccionAsync(ByVal Estacion As Integer, ByVal Transaccion As Integer, ByVal Fecha As String)
            Me.TransferirTransaccionAsync(Estacion, Transaccion, Fecha, Nothing)
        End Sub
        
        Public Overloads Sub TransferirTransaccionAsync(ByVal Estacion As Integer, ByVal Transaccion As Integer, ByVal Fecha As String, ByVal userState As Object)
            If (Me.TransferirTransaccionOperationCompleted Is Nothing) Then
                Me.TransferirTransaccionOperationCompleted = AddressOf Me.OnTransferirTransaccionOperationCompleted
            End If
            Me.InvokeAsync("TransferirTransaccion", New Object() {Estacion, Transaccion, Fecha}, Me.TransferirTransaccionOperationCompleted, userState)
        End Sub
        
        Private Sub OnTransferirTransaccionOperationCompleted(ByVal arg As Object)
            If (Not (Me.TransferirTransaccionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TransferirTransaccionCompleted(Me, New TransferirTransaccionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart to InsertaTransacciones that takes clsTransaccionFV2. It is a separate SOAP
        ''' action, so the method chosen decides which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/InsertaTransaccionesV2", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertaTransaccionesV2(ByVal Transacciones() As clsTransaccionFV2) As clsResultado()
            Dim results() As Object = Me.Invoke("InsertaTransaccionesV2", New Object() {Transacciones})
            Return CType(results(0),clsResultado())
        End Function
        
        Public Overloads Sub InsertaTransaccionesV2Async(ByVal Transacciones() As clsTransaccionFV2)
            Me.InsertaTransaccionesV2Async(Transacciones, Nothing)
        End Sub
        
        Public Overloads Sub InsertaTransaccionesV2Async(ByVal Transacciones() As clsTransaccionFV2, ByVal userState As Object)
            If (Me.InsertaTransaccionesV2OperationCompleted Is Nothing) Then
                Me.InsertaTransaccionesV2OperationCompleted = AddressOf Me.OnInsertaTransaccionesV2OperationCompleted
            End If
            Me.InvokeAsync("InsertaTransaccionesV2", New Object() {Transacciones}, Me.InsertaTransaccionesV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertaTransaccionesV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertaTransaccionesV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertaTransaccionesV2Completed(Me, New InsertaTransaccionesV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart to InsertaTransaccionesUG that takes clsTransaccionUV2 elements and returns
        ''' a clsResultado array like the rest of this family.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Galnodor.com/Transmisiones/InsertaTransaccionesUGV2", RequestNamespace:="http://Galnodor.com/Transmisiones", ResponseNamespace:="http://Galnodor.com/Transmisiones", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertaTransaccionesUGV2(ByVal Transacciones() As clsTransaccionUV2) As clsResultado()
            Dim results() As Object = Me.Invoke("InsertaTransaccionesUGV2", New Object() {Transacciones})
            Return CType(results(0),clsResultado())
        End Function
        
        Public Overloads Sub InsertaTransaccionesUGV2Async(ByVal Transacciones() As clsTransaccionUV2)
            Me.InsertaTransaccionesUGV2Async(Transacciones, Nothing)
        End Sub
        
        Public Overloads Sub InsertaTransaccionesUGV2Async(ByVal Transacciones() As clsTransaccionUV2, ByVal userState As Object)
            If (Me.InsertaTransaccionesUGV2OperationCompleted Is Nothing) Then
                Me.InsertaTransaccionesUGV2OperationCompleted = AddressOf Me.OnInsertaTransaccionesUGV2OperationCompleted
            End If
            ' Uses its own cached delegate, so completions of this operation never raise the
            ' Completed events of the other insertion variants.
            Me.InvokeAsync("InsertaTransaccionesUGV2", New Object() {Transacciones}, Me.InsertaTransaccionesUGV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertaTransaccionesUGV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertaTransaccionesUGV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertaTransaccionesUGV2Completed(Me, New InsertaTransaccionesUGV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Makes the inherited cancellation callable from outside the class. Pass the same
        ''' userState object that was given to one of the Async methods. A cancelled call still ends
        ''' in its Completed event, with e.Cancelled set to True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Is compares references, so this branch catches Nothing and the String.Empty instance
            ' itself, returning False before any parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri requires an absolute URI. A relative or malformed string throws
            ' UriFormatException, which propagates to the constructor or to the Url setter that
            ' called this method.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port or, when none is given, the scheme's default. Plain http
            ' with no port therefore yields 80 and https yields 443, and both fail the 1024 test.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
