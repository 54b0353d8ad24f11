' Wraps a SOAP web service as a client proxy. Each remote operation has a blocking method that
' calls Invoke and casts element 0 of the reply, plus a pair of Async overloads that call
' InvokeAsync with a lazily created callback. That callback unpacks InvokeCompletedEventArgs and
' raises the matching Completed event with a typed EventArgs class from the end of the file. Each
' Result property rethrows any error or cancellation before it reads the reply. Operations without
' a return value report completion with plain AsyncCompletedEventArgs. The Url and
' UseDefaultCredentials overrides share a flag, so moving off a local endpoint drops default
' credentials unless the caller set them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVales

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsValesV2Soap", [Namespace]:="http://www.vendor.example/wsValesV2"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class wsValesV2
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' There is one completion delegate per operation, created on the first Async call of that
        ''' operation and reused afterwards. Its SendOrPostCallback type lets the base class post it
        ''' through the caller's synchronization context.
        ''' </summary>
        Private EstaActivoOperationCompleted As System.Threading.SendOrPostCallback

        Private ValidaValeOperationCompleted As System.Threading.SendOrPostCallback

        Private ValidaValeV2OperationCompleted As System.Threading.SendOrPostCallback

        Private ValidaVale_V3OperationCompleted As System.Threading.SendOrPostCallback

        Private RegresaValeOperationCompleted As System.Threading.SendOrPostCallback

        Private ActualizaValesOperationCompleted As System.Threading.SendOrPostCallback

        Private ConsumeValeOperationCompleted As System.Threading.SendOrPostCallback

        Private DigitoVerificadorOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Only the UseDefaultCredentials setter sets this flag. While it is False, the Url setter
        ''' may switch default credentials off when leaving a local address.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        ''' <summary>
        ''' This constructor assigns no Url, so callers set one before invoking any operation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Overloads hides the base Url so that assigning it can first adjust default credentials;
        ''' the getter passes straight through.
        ''' </summary>
        Public Overloads Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: the old Url has host localhost and port 8080, so it counts as local,
                ' the flag is False, and the new Url names another host; default credentials are
                ' then turned off. With port 80 the old Url is not local and nothing changes.
                ' AndAlso stops at the first False test.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base Url is assigned only after the check, because the check needs the old
                ' address still held in MyBase.Url.
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Hides the base property so that any explicit assignment, True or False, is remembered;
        ''' after that the Url setter leaves credentials alone.
        ''' </summary>
        Public Overloads Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Set on every assignment, even when the value is unchanged, and never reset.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        ''' <summary>
        ''' One event per operation. Each is raised only from its own completion handler, and only
        ''' when at least one handler is attached.
        ''' </summary>
        Public Event EstaActivoCompleted As EstaActivoCompletedEventHandler

        Public Event ValidaValeCompleted As ValidaValeCompletedEventHandler

        Public Event ValidaValeV2Completed As ValidaValeV2CompletedEventHandler

        Public Event ValidaVale_V3Completed As ValidaVale_V3CompletedEventHandler

        Public Event RegresaValeCompleted As RegresaValeCompletedEventHandler

        Public Event ActualizaValesCompleted As ActualizaValesCompletedEventHandler

        Public Event ConsumeValeCompleted As ConsumeValeCompletedEventHandler

        Public Event DigitoVerificadorCompleted As DigitoVerificadorCompletedEventHandler

        ''' <summary>
        ''' Blocking call with no arguments. The request is wrapped in an element named after the
        ''' operation, and the Boolean reply is returned. A SOAP fault or transport failure surfaces
        ''' as an exception from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/wsValesV2/EstaActivo", RequestNamespace:="http://www.vendor.example/wsValesV2", ResponseNamespace:="http://www.vendor.example/wsValesV2", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstaActivo() As Boolean
            ' New Object(-1) {} has upper bound -1, so its length is 0. Invoke matches array
            ' entries to this method's parameters by position.
            Dim results() As Object = Me.Invoke("EstaActivo", New Object(-1) {})
            ' Invoke returns the return value first, followed by any out values, so index 0 is the
            ' Boolean result.
            Return CType(results(0),Boolean)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState, so callers starting several calls cannot tell their
        ''' completions apart by UserState.
        ''' </summary>
        Public Overloads Sub EstaActivoAsync()
            Me.EstaActivoAsync(Nothing)
        End Sub

        Public Overloads Sub EstaActivoAsync(ByVal userState As Object)
            ' The delegate is created once and then reused, so every EstaActivo completion goes
            ' through the same handler.
            If (Me.EstaActivoOperationCompleted Is Nothing) Then
                Me.EstaActivoOperationCompleted = AddressOf Me.OnEstaActivoOperationCompleted
            End If
            ' Returns at once. The reply arrives later at the callback together with userState,
            ' which is also the key CancelAsync matches.
            Me.InvokeAsync("EstaActivo", New Object(-1) {}, Me.EstaActivoOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' arg is the base class's completion object carrying Results, Error, Cancelled and
        ''' UserState.
        ''' </summary>
        Private Sub OnEstaActivoOperationCompleted(ByVal arg As Object)
            ' EstaActivoCompletedEvent is the backing delegate Visual Basic creates for the event;
            ' testing it skips the cast and allocation when nobody listens.
            If (Not (Me.EstaActivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are handed over unchanged. Errors are not thrown here, only when
                ' a handler reads Result.
                RaiseEvent EstaActivoCompleted(Me, New EstaActivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends Vale and then EstacionRec and returns the Integer reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/wsValesV2/ValidaVale", RequestNamespace:="http://www.vendor.example/wsValesV2", ResponseNamespace:="http://www.vendor.example/wsValesV2", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaVale(ByVal Vale As String, ByVal EstacionRec As Integer) As Integer
            Dim results() As Object = Me.Invoke("ValidaVale", New Object() {Vale, EstacionRec})
            ' If element 0 were Nothing, CType would yield 0 rather than throw, because Visual
            ' Basic converts Nothing to the type's default.
            Return CType(results(0),Integer)
        End Function

        Public Overloads Sub ValidaValeAsync(ByVal Vale As String, ByVal EstacionRec As Integer)
            Me.ValidaValeAsync(Vale, EstacionRec, Nothing)
        End Sub

        ''' <summary>
        ''' Same lazy delegate setup and immediate return as EstaActivoAsync, with the two values in
        ''' the same order as the blocking call.
        ''' </summary>
        Public Overloads Sub ValidaValeAsync(ByVal Vale As String, ByVal EstacionRec As Integer, ByVal userState As Object)
            If (Me.ValidaValeOperationCompleted Is Nothing) Then
                Me.ValidaValeOperationCompleted = AddressOf Me.OnValidaValeOperationCompleted
            End If
            Me.InvokeAsync("ValidaVale", New Object() {Vale, EstacionRec}, Me.ValidaValeOperationCompleted, userState)
        End Sub

        Private Sub OnValidaValeOperationCompleted(ByVal arg As Object)
            ' Same subscriber check as the EstaActivo handler, so no ValidaValeCompletedEventArgs
            ' is built when nobody listens.
            If (Not (Me.ValidaValeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidaValeCompleted(Me, New ValidaValeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Adds TPV as the third value. Swapping Vale and TPV in the array would silently send each
        ''' under the other's element name, since both are Strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/wsValesV2/ValidaValeV2", RequestNamespace:="http://www.vendor.example/wsValesV2", ResponseNamespace:="http://www.vendor.example/wsValesV2", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaValeV2(ByVal Vale As String, ByVal EstacionRec As Integer, ByVal TPV As String) As Integer
            Dim results() As Object = Me.Invoke("ValidaValeV2", New Object() {Vale, EstacionRec, TPV})
            Return CType(results(0),Integer)
        End Function

        Public Overloads Sub ValidaValeV2Async(ByVal Vale As String, ByVal EstacionRec As Integer, ByVal TPV As String)
            Me.ValidaValeV2Async(Vale, EstacionRec, TPV, Nothing)
        End Sub

        ''' <summary>
        ''' The argument array must list the same three values, in the same order, as the blocking
        ''' ValidaValeV2.
        ''' </summary>
        Public Overloads Sub ValidaValeV2Async(ByVal Vale As String, ByVal EstacionRec As Integer, ByVal TPV As String, ByVal userState As Object)
            If (Me.ValidaValeV2OperationCompleted Is Nothing) Then
                Me.ValidaValeV2OperationCompleted = AddressOf Me.OnValidaValeV2OperationCompleted
            End If
            Me.InvokeAsync("ValidaValeV2", New Object() {Vale, EstacionRec, TPV}, Me.ValidaValeV2OperationCompleted, userState)
        End Sub

        Private Sub OnValidaValeV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidaValeV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidaValeV2Completed(Me, New ValidaValeV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Adds Fecha_Consumo as a Date. The XML serializer writes it as an xs:dateTime, so the
        ''' value's Kind decides whether a time-zone offset is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/wsValesV2/ValidaVale_V3", RequestNamespace:="http://www.vendor.example/wsValesV2", ResponseNamespace:="http://www.vendor.example/wsValesV2", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaVale_V3(ByVal Vale As String, ByVal EstacionRec As Integer, ByVal TPV As String, ByVal Fecha_Consumo As Date) As Integer
            Dim results() As Object = Me.Invoke("ValidaVale_V3", New Object() {Vale, EstacionRec, TPV, Fecha_Consumo})
            Return CType(results(0),Integer)
        End Function

        Public Overloads Sub ValidaVale_V3Async(ByVal Vale As String, ByVal EstacionRec As Integer, ByVal TPV As String, ByVal Fecha_Consumo As Date)
            Me.ValidaVale_V3Async(Vale, EstacionRec, TPV, Fecha_Consumo, Nothing)
        End Sub

        ''' <summary>
        ''' Passes Fecha_Consumo through unchanged; its Kind affects serialization as in the
        ''' blocking call.
        ''' </summary>
        Public Overloads Sub ValidaVale_V3Async(ByVal Vale As String, ByVal EstacionRec As Integer, ByVal TPV As String, ByVal Fecha_Consumo As Date, ByVal userState As Object)
            If (Me.ValidaVale_V3OperationCompleted Is Nothing) Then
                Me.ValidaVale_V3OperationCompleted = AddressOf Me.OnValidaVale_V3OperationCompleted
            End If
            Me.InvokeAsync("ValidaVale_V3", New Object() {Vale, EstacionRec, TPV, Fecha_Consumo}, Me.ValidaVale_V3OperationCompleted, userState)
        End Sub

        Private Sub OnValidaVale_V3OperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidaVale_V3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidaVale_V3Completed(Me, New ValidaVale_V3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Returns nothing: the result array from Invoke is discarded, yet the call still waits for
        ''' the response and throws on a SOAP fault.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/wsValesV2/RegresaVale", RequestNamespace:="http://www.vendor.example/wsValesV2", ResponseNamespace:="http://www.vendor.example/wsValesV2", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RegresaVale(ByVal Vale As String)
            Me.Invoke("RegresaVale", New Object() {Vale})
        End Sub

        Public Overloads Sub RegresaValeAsync(ByVal Vale As String)
            Me.RegresaValeAsync(Vale, Nothing)
        End Sub

        Public Overloads Sub RegresaValeAsync(ByVal Vale As String, ByVal userState As Object)
            If (Me.RegresaValeOperationCompleted Is Nothing) Then
                Me.RegresaValeOperationCompleted = AddressOf Me.OnRegresaValeOperationCompleted
            End If
            Me.InvokeAsync("RegresaVale", New Object() {Vale}, Me.RegresaValeOperationCompleted, userState)
        End Sub

        Private Sub OnRegresaValeOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegresaValeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no reply value to expose, plain AsyncCompletedEventArgs is used. Handlers
                ' must check Error and Cancelled themselves, because nothing here rethrows them.
                RaiseEvent RegresaValeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends Vale, Dispensario and Secuencia in that order. Like RegresaVale it returns
        ''' nothing, and its async form completes with plain AsyncCompletedEventArgs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/wsValesV2/ActualizaVales", RequestNamespace:="http://www.vendor.example/wsValesV2", ResponseNamespace:="http://www.vendor.example/wsValesV2", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActualizaVales(ByVal Vale As String, ByVal Dispensario As Integer, ByVal Secuencia As Integer)
            Me.Invoke("ActualizaVales", New Object() {Vale, Dispensario, Secuencia})
        End Sub

        Public Overloads Sub ActualizaValesAsync(ByVal Vale As String, ByVal Dispensario As Integer, ByVal Secuencia As Integer)
            Me.ActualizaValesAsync(Vale, Dispensario, Secuencia, Nothing)
        End Sub

        Public Overloads Sub ActualizaValesAsync(ByVal Vale As String, ByVal Dispensario As Integer, ByVal Secuencia As Integer, ByVal userState As Object)
            If (Me.ActualizaValesOperationCompleted Is Nothing) Then
                Me.ActualizaValesOperationCompleted = AddressOf Me.OnActualizaValesOperationCompleted
            End If
            Me.InvokeAsync("ActualizaVales", New Object() {Vale, Dispensario, Secuencia}, Me.ActualizaValesOperationCompleted, userState)
        End Sub

        Private Sub OnActualizaValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActualizaValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No Result exists here either, so a failed ActualizaVales call is visible only
                ' through Error.
                RaiseEvent ActualizaValesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes no Vale, only EstacionRec and FechaConsumo. The Date is serialized the same way as
        ''' in ValidaVale_V3.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/wsValesV2/ConsumeVale", RequestNamespace:="http://www.vendor.example/wsValesV2", ResponseNamespace:="http://www.vendor.example/wsValesV2", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ConsumeVale(ByVal EstacionRec As Integer, ByVal FechaConsumo As Date)
            Me.Invoke("ConsumeVale", New Object() {EstacionRec, FechaConsumo})
        End Sub

        Public Overloads Sub ConsumeValeAsync(ByVal EstacionRec As Integer, ByVal FechaConsumo As Date)
            Me.ConsumeValeAsync(EstacionRec, FechaConsumo, Nothing)
        End Sub

        Public Overloads Sub ConsumeValeAsync(ByVal EstacionRec As Integer, ByVal FechaConsumo As Date, ByVal userState As Object)
            If (Me.ConsumeValeOperationCompleted Is Nothing) Then
                Me.ConsumeValeOperationCompleted = AddressOf Me.OnConsumeValeOperationCompleted
            End If
            Me.InvokeAsync("ConsumeVale", New Object() {EstacionRec, FechaConsumo}, Me.ConsumeValeOperationCompleted, userState)
        End Sub

        Private Sub OnConsumeValeOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsumeValeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the other void operations, handlers read Error and Cancelled directly.
                RaiseEvent ConsumeValeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends a single Vale string and returns the String reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/wsValesV2/DigitoVerificador", RequestNamespace:="http://www.vendor.example/wsValesV2", ResponseNamespace:="http://www.vendor.example/wsValesV2", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DigitoVerificador(ByVal Vale As String) As String
            Dim results() As Object = Me.Invoke("DigitoVerificador", New Object() {Vale})
            ' CType on a String leaves Nothing as Nothing, so an empty element 0 returns Nothing
            ' instead of throwing.
            Return CType(results(0),String)
        End Function

        Public Overloads Sub DigitoVerificadorAsync(ByVal Vale As String)
            Me.DigitoVerificadorAsync(Vale, Nothing)
        End Sub

        Public Overloads Sub DigitoVerificadorAsync(ByVal Vale As String, ByVal userState As Object)
            If (Me.DigitoVerificadorOperationCompleted Is Nothing) Then
                Me.DigitoVerificadorOperationCompleted = AddressOf Me.OnDigitoVerificadorOperationCompleted
            End If
            Me.InvokeAsync("DigitoVerificador", New Object() {Vale}, Me.DigitoVerificadorOperationCompleted, userState)
        End Sub

        Private Sub OnDigitoVerificadorOperationCompleted(ByVal arg As Object)
            If (Not (Me.DigitoVerificadorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DigitoVerificadorCompleted(Me, New DigitoVerificadorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Shadows the base method and simply forwards to it. The base class cancels the pending
        ''' call started with the same userState, whose Completed event then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' An address counts as local only when its host equals localhost, compared without regard
        ''' to case, and its port is at least 1024. Nothing or String.Empty counts as not local.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed address, so the Url
            ' setter can throw before the base Url changes.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port or the scheme default. An http address on localhost with
            ' no port gives 80 and fails, while port 8080 passes.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

    ''' <summary>
    ''' Completion data for EstaActivoAsync; Result exposes the Boolean from element 0 of the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0")>  _
    Public Class EstaActivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The full reply array taken from InvokeCompletedEventArgs.Results; only index 0 is read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend keeps construction inside this assembly. In the code shown, only
        ''' OnEstaActivoOperationCompleted creates one.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Cancellation raises InvalidOperationException and failure raises
                ' TargetInvocationException with Error as the inner exception; the check repeats
                ' on every read of Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same pattern with an Integer Result. The two classes that follow differ from it only in
    ''' which handler raises them.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ValidaValeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Unboxes element 0 to Integer only after the exception check has passed.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Raised from OnValidaValeV2OperationCompleted, with the same check-then-cast Result.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0")>  _
    Public Class ValidaValeV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Raised from OnValidaVale_V3OperationCompleted with the Integer reply of ValidaVale_V3.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ValidaVale_V3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion data for DigitoVerificadorAsync; its Result is the String reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DigitoVerificadorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' As in DigitoVerificador, an element 0 of Nothing comes back as Nothing rather
                ' than an exception.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
