Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Same pattern as the other Async methods: the result arrives only through
        ''' LetraFolioCompleted, and with no subscriber it is lost.
        ''' </summary>
        Public Overloads Sub LetraFolioAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous LetraFolio call and kept in
            ' a field. Every later LetraFolio call reuses that one instance and finishes in
            ' OnLetraFolioOperationCompleted.
            If (Me.LetraFolioOperationCompleted Is Nothing) Then
                Me.LetraFolioOperationCompleted = AddressOf Me.OnLetraFolioOperationCompleted
            End If
            ' The two values are sent in this order, dallavio then descripcion. InvokeAsync
            ' matches them by position to the parameters of the class method named by the string.
            ' It also captures the caller's synchronization context, so the callback is posted
            ' back there.
            Me.InvokeAsync("LetraFolio", New Object() {dallavio, descripcion}, Me.LetraFolioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished LetraFolio call, on the context captured when that call
        ''' started. arg carries the results, error, cancel flag and userState of that single call.
        ''' </summary>
        Private Sub OnLetraFolioOperationCompleted(ByVal arg As Object) 
            ' No subscriber means the answer, including any error, is discarded.
            If (Not (Me.LetraFolioCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this
                ' conversion holds for every call routed through this handler.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base class values are copied, in the order Results, Error, Cancelled,
                ' UserState, into the operation's own event args type. A handler should look at
                ' Error and Cancelled before it reads any result.
                RaiseEvent LetraFolioCompleted(Me, New LetraFolioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal style sends one element named after the operation, holding one child
        ''' element per parameter, named exactly as the parameter. Renaming a parameter, even
        ''' changing only its case, changes the element the service reads. The action URI must match
        ''' the one the service publishes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIE_SEL_FacturaNotaCredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIE_SEL_FacturaNotaCredito(ByVal dallavio As Integer, ByVal strLetraFolio As String, ByVal intCliente As Integer, ByVal intArea As Integer) As FacturaNotaCredito()
            ' Invoke finds this method by the name string and maps the array to its parameters by
            ' position. The string must equal the .NET method name, and the values must follow the
            ' parameter list order.
            Dim results() As Object = Me.Invoke("qrySIE_SEL_FacturaNotaCredito", New Object() {dallavio, strLetraFolio, intCliente, intArea})
            ' results(0) holds the return value. CType of Nothing yields Nothing, so a missing
            ' array reaches the caller as Nothing rather than as an exception; check before
            ' looping over it.
            Return CType(results(0),FacturaNotaCredito())
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so the call cannot be singled out later with
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub qrySIE_SEL_FacturaNotaCreditoAsync(ByVal dallavio As Integer, ByVal strLetraFolio As String, ByVal intCliente As Integer, ByVal intArea As Integer)
            ' With Nothing as state, the base class refuses a second call of this operation
            ' started before the first one finishes, because pending calls must carry distinct
            ' states. Pass a fresh object to the five-parameter overload when calls may overlap.
            Me.qrySIE_SEL_FacturaNotaCreditoAsync(dallavio, strLetraFolio, intCliente, intArea, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState travels back unchanged in the completed event and is the key CancelAsync uses
        ''' to find this call. Give each pending call its own value when more than one may run at
        ''' once.
        ''' </summary>
        Public Overloads Sub qrySIE_SEL_FacturaNotaCreditoAsync(ByVal dallavio As Integer, ByVal strLetraFolio As String, ByVal intCliente As Integer, ByVal intArea As Integer, ByVal userState As Object)
            ' The callback delegate is created once and cached. Every later call of this operation
            ' completes through the same handler, whichever overload started it.
            If (Me.qrySIE_SEL_FacturaNotaCreditoOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler to this proxy instance. Completions
                ' therefore report through this instance's event, even when the program holds
                ' several proxies.
                Me.qrySIE_SEL_FacturaNotaCreditoOperationCompleted = AddressOf Me.OnqrySIE_SEL_FacturaNotaCreditoOperationCompleted
            End If
            ' Returns at once; the answer comes only through
            ' qrySIE_SEL_FacturaNotaCreditoCompleted. When started from the UI thread, the event
            ' is raised back on that thread, so handlers may update controls directly. Failures
            ' are not thrown here; they arrive in the event arguments' Error.
            Me.InvokeAsync("qrySIE_SEL_FacturaNotaCredito", New Object() {dallavio, strLetraFolio, intCliente, intArea}, Me.qrySIE_SEL_FacturaNotaCreditoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Posted once per completed call. The delegate is shared, so this handler also runs for
        ''' calls started through the four-parameter overload, whose UserState then arrives as
        ''' Nothing.
        ''' </summary>
        Private Sub OnqrySIE_SEL_FacturaNotaCreditoOperationCompleted(ByVal arg As Object) 
            ' With no handler subscribed, the result and any error are dropped without trace.
            ' Subscribe before calling the Async method.
            If (Not (Me.qrySIE_SEL_FacturaNotaCreditoCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
                ' holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the state given to the five-parameter overload. With that
                ' state it can tell which of several concurrent requests this answer belongs to.
                RaiseEvent qrySIE_SEL_FacturaNotaCreditoCompleted(Me, New qrySIE_SEL_FacturaNotaCreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI sets the SOAPAction header, and the two namespaces qualify the request
        ''' and response wrapper elements. All three must match what the service publishes, or the
        ''' service will not recognise the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Medidas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Medidas(ByVal descripcion As String) As Unidades()
            ' A single string is sent as the only child of the Medidas wrapper. Invoke blocks the
            ' calling thread until the response arrives or the request times out. A fault returned
            ' by the service is thrown here as a SoapException, and a transport failure as a
            ' WebException.
            Dim results() As Object = Me.Invoke("Medidas", New Object() {descripcion})
            ' The deserialized Unidades array is the first and only entry of results. If the
            ' response holds no array element, this yields Nothing rather than an empty array, so
            ' test for Nothing before using Length.
            Return CType(results(0),Unidades())
        End Function
        
        ''' <summary>
        ''' Forwards to the two-parameter overload with Nothing as state. The outcome reaches the
        ''' caller only through MedidasCompleted handlers.
        ''' </summary>
        Public Overloads Sub MedidasAsync(ByVal descripcion As String)
            Me.MedidasAsync(descripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and returns before the network work completes. The reply is delivered
        ''' later through the cached MedidasOperationCompleted delegate.
        ''' </summary>
        Public Overloads Sub MedidasAsync(ByVal descripcion As String, ByVal userState As Object)
            ' The delegate is created lazily on the first asynchronous Medidas call and then kept
            ' for the lifetime of this proxy.
            If (Me.MedidasOperationCompleted Is Nothing) Then
                Me.MedidasOperationCompleted = AddressOf Me.OnMedidasOperationCompleted
            End If
            ' The name string must equal the synchronous Medidas method in this class. The base
            ' class reads that method's SOAP attribute to build the message, so the attribute
            ' above governs this asynchronous call too.
            Me.InvokeAsync("Medidas", New Object() {descripcion}, Me.MedidasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured by MedidasAsync, so a call started from a UI thread
        ''' completes on that thread.
        ''' </summary>
        Private Sub OnMedidasOperationCompleted(ByVal arg As Object) 
            ' MedidasCompletedEvent is the event's backing field. It is Nothing while no handler
            ' is attached, and in that case nothing is raised and the reply is dropped.
            If (Not (Me.MedidasCompletedEvent) Is Nothing) Then
                ' The cast holds because the base class always passes InvokeCompletedEventArgs to
                ' an InvokeAsync callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel beside Results, so a failed or cancelled call still
                ' raises the event once, with those flags set.
                RaiseEvent MedidasCompleted(Me, New MedidasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal style: one ReportesGraficos element carrying a dallavio child and a
        ''' Reporte child, each named exactly after its parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportesGraficos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportesGraficos(ByVal dallavio As Integer, ByVal Reporte As String) As Reportes_graficos()
            ' dallavio goes first and Reporte second. Reporte is sent as text exactly as given,
            ' with no trimming or case change on this side.
            Dim results() As Object = Me.Invoke("ReportesGraficos", New Object() {dallavio, Reporte})
            ' The first entry of results is the Reportes_graficos array, or Nothing when the
            ' response carries no array element.
            Return CType(results(0),Reportes_graficos())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as state, so a second overlapping ReportesGraficos call made through this
        ''' overload is refused while the first is pending.
        ''' </summary>
        Public Overloads Sub ReportesGraficosAsync(ByVal dallavio As Integer, ByVal Reporte As String)
            Me.ReportesGraficosAsync(dallavio, Reporte, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. Exceptions from the request do not surface here; they arrive in the
        ''' Error of the event arguments.
        ''' </summary>
        Public Overloads Sub ReportesGraficosAsync(ByVal dallavio As Integer, ByVal Reporte As String, ByVal userState As Object)
            ' One delegate per proxy, shared by every ReportesGraficos asynchronous call whatever
            ' state it carries.
            If (Me.ReportesGraficosOperationCompleted Is Nothing) Then
                Me.ReportesGraficosOperationCompleted = AddressOf Me.OnReportesGraficosOperationCompleted
            End If
            ' The argument order must stay the same as in the synchronous call above, because both
            ' are matched by position to the same parameter list.
            Me.InvokeAsync("ReportesGraficos", New Object() {dallavio, Reporte}, Me.ReportesGraficosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called back once for each completed ReportesGraficos request.
        ''' </summary>
        Private Sub OnReportesGraficosOperationCompleted(ByVal arg As Object) 
            ' With no subscriber, the report data and any error vanish here. Attach the handler
            ' before starting the call.
            If (Not (Me.ReportesGraficosCompletedEvent) Is Nothing) Then
                ' The conversion relies on the base class always supplying
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation's own args type receives the raw Results array together with the
                ' error, cancel flag and state.
                RaiseEvent ReportesGraficosCompleted(Me, New ReportesGraficosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string must keep the exact spelling the service uses. The request element is
        ''' named from RequestNamespace plus the method name below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReporteAutconsumos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReporteAutconsumos(ByVal dallavio As Integer, ByVal intunidad As Integer, ByVal fecha_inicial As String, ByVal fecha_final As String) As ReporteAutoconsumos()
            ' fecha_inicial and fecha_final are strings, so no date format is applied or checked
            ' on this side. The service receives the text as passed and does any parsing itself.
            Dim results() As Object = Me.Invoke("ReporteAutconsumos", New Object() {dallavio, intunidad, fecha_inicial, fecha_final})
            ' The result is read from the single entry of results. Nothing comes back as Nothing,
            ' not as an empty array.
            Return CType(results(0),ReporteAutoconsumos())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as state. See the five-parameter overload for how the result is
        ''' delivered.
        ''' </summary>
        Public Overloads Sub ReporteAutconsumosAsync(ByVal dallavio As Integer, ByVal intunidad As Integer, ByVal fecha_inicial As String, ByVal fecha_final As String)
            Me.ReporteAutconsumosAsync(dallavio, intunidad, fecha_inicial, fecha_final, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned unchanged in ReporteAutconsumosCompleted and is the key
        ''' CancelAsync uses for this call.
        ''' </summary>
        Public Overloads Sub ReporteAutconsumosAsync(ByVal dallavio As Integer, ByVal intunidad As Integer, ByVal fecha_inicial As String, ByVal fecha_final As String, ByVal userState As Object)
            ' The delegate is created once and reused, so every ReporteAutconsumos completion is
            ' routed through OnReporteAutconsumosOperationCompleted.
            If (Me.ReporteAutconsumosOperationCompleted Is Nothing) Then
                Me.ReporteAutconsumosOperationCompleted = AddressOf Me.OnReporteAutconsumosOperationCompleted
            End If
            ' The two date strings go third and fourth. Swapping them still compiles, because both
            ' are String.
            Me.InvokeAsync("ReporteAutconsumos", New Object() {dallavio, intunidad, fecha_inicial, fecha_final}, Me.ReporteAutconsumosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the synchronization context that was current when ReporteAutconsumosAsync was
        ''' called.
        ''' </summary>
        Private Sub OnReporteAutconsumosOperationCompleted(ByVal arg As Object) 
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.ReporteAutconsumosCompletedEvent) Is Nothing) Then
                ' Safe conversion: the base class always supplies InvokeCompletedEventArgs to this
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers see Cancelled set when the call was stopped through CancelAsync with
                ' its state.
                RaiseEvent ReporteAutconsumosCompleted(Me, New ReporteAutconsumosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI and namespaces select the Antiguedad operation on the service and name
        ''' the request wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Antiguedad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Antiguedad(ByVal dallavio As Integer, ByVal detallado As Integer, ByVal cliente As String, ByVal tipo_cliente As String, ByVal intcliente As Integer, ByVal dia As String) As Antiguedad()
            ' Six values in parameter order. dallavio, detallado and intcliente are Integer, while
            ' cliente, tipo_cliente and dia are String, so the compiler catches a swap between the
            ' two groups but not within one.
            Dim results() As Object = Me.Invoke("Antiguedad", New Object() {dallavio, detallado, cliente, tipo_cliente, intcliente, dia})
            ' The first entry of results holds the deserialized Antiguedad array, or Nothing when
            ' the reply has no array element.
            Return CType(results(0),Antiguedad())
        End Function
        
        ''' <summary>
        ''' Uses Nothing as state, so overlapping calls through this overload are refused by the
        ''' base class.
        ''' </summary>
        Public Overloads Sub AntiguedadAsync(ByVal dallavio As Integer, ByVal detallado As Integer, ByVal cliente As String, ByVal tipo_cliente As String, ByVal intcliente As Integer, ByVal dia As String)
            Me.AntiguedadAsync(dallavio, detallado, cliente, tipo_cliente, intcliente, dia, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately. The reply, or the error, comes only through AntiguedadCompleted.
        ''' </summary>
        Public Overloads Sub AntiguedadAsync(ByVal dallavio As Integer, ByVal detallado As Integer, ByVal cliente As String, ByVal tipo_cliente As String, ByVal intcliente As Integer, ByVal dia As String, ByVal userState As Object)
            ' The cached delegate makes every asynchronous Antiguedad call finish in
            ' OnAntiguedadOperationCompleted.
            If (Me.AntiguedadOperationCompleted Is Nothing) Then
                Me.AntiguedadOperationCompleted = AddressOf Me.OnAntiguedadOperationCompleted
            End If
            ' The value order matches the synchronous Antiguedad call, since both are mapped by
            ' position onto the same parameters.
            Me.InvokeAsync("Antiguedad", New Object() {dallavio, detallado, cliente, tipo_cliente, intcliente, dia}, Me.AntiguedadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Executes once per finished call, on the context captured when the call was started.
        ''' </summary>
        Private Sub OnAntiguedadOperationCompleted(ByVal arg As Object) 
            ' AntiguedadCompletedEvent is Nothing with no subscriber, and then the outcome is
            ' discarded.
            If (Not (Me.AntiguedadCompletedEvent) Is Nothing) Then
                ' The cast holds for every callback from InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation's own args type is built from the base values in the order
                ' Results, Error, Cancelled, UserState.
                RaiseEvent AntiguedadCompleted(Me, New AntiguedadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same six parameters as Antiguedad, but its own action URI makes the service
        ''' treat it as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AntiguedadXDIA", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AntiguedadXDIA(ByVal dallavio As Integer, ByVal detallado As Integer, ByVal cliente As String, ByVal tipo_cliente As String, ByVal intcliente As Integer, ByVal dia As String) As AntiguedadXDia()
            ' Same six values in the same order as Antiguedad. Only the operation name string
            ' differs.
            Dim results() As Object = Me.Invoke("AntiguedadXDIA", New Object() {dallavio, detallado, cliente, tipo_cliente, intcliente, dia})
            ' The reply deserializes into AntiguedadXDia elements, a different element type from
            ' the Antiguedad call.
            Return CType(results(0),AntiguedadXDia())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as state, so this call cannot be cancelled individually and cannot
        ''' overlap another Nothing-state call of the same operation.
        ''' </summary>
        Public Overloads Sub AntiguedadXDIAAsync(ByVal dallavio As Integer, ByVal detallado As Integer, ByVal cliente As String, ByVal tipo_cliente As String, ByVal intcliente As Integer, ByVal dia As String)
            Me.AntiguedadXDIAAsync(dallavio, detallado, cliente, tipo_cliente, intcliente, dia, Nothing)
        End Sub
        
        ''' <summary>
        ''' The answer arrives only through AntiguedadXDIACompleted, and failures arrive in its
        ''' Error rather than being thrown here.
        ''' </summary>
        Public Overloads Sub AntiguedadXDIAAsync(ByVal dallavio As Integer, ByVal detallado As Integer, ByVal cliente As String, ByVal tipo_cliente As String, ByVal intcliente As Integer, ByVal dia As String, ByVal userState As Object)
            ' Created on first use and reused by every later AntiguedadXDIA asynchronous call.
            If (Me.AntiguedadXDIAOperationCompleted Is Nothing) Then
                Me.AntiguedadXDIAOperationCompleted = AddressOf Me.OnAntiguedadXDIAOperationCompleted
            End If
            ' The string must match the synchronous AntiguedadXDIA method name, including its
            ' case, for the base class to find its SOAP attribute.
            Me.InvokeAsync("AntiguedadXDIA", New Object() {dallavio, detallado, cliente, tipo_cliente, intcliente, dia}, Me.AntiguedadXDIAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked once per completed AntiguedadXDIA request, on the starting context.
        ''' </summary>
        Private Sub OnAntiguedadXDIAOperationCompleted(ByVal arg As Object) 
            ' The reply is dropped when no handler is subscribed.
            If (Not (Me.AntiguedadXDIACompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs here, so the conversion
                ' does not fail.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed through unchanged, so handlers can match the reply to the
                ' call that started it.
                RaiseEvent AntiguedadXDIACompleted(Me, New AntiguedadXDIACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A single-parameter operation whose request wrapper holds only a dallavio element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Pedidos_Programados", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pedidos_Programados(ByVal dallavio As Integer) As Pedidos_Programados()
            ' Only dallavio is sent. The array has exactly one entry to match the single
            ' parameter.
            Dim results() As Object = Me.Invoke("Pedidos_Programados", New Object() {dallavio})
            ' The Pedidos_Programados array is results(0), or Nothing when the reply contains no
            ' array element.
            Return CType(results(0),Pedidos_Programados())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as state. Overlapping calls through this overload are refused.
        ''' </summary>
        Public Overloads Sub Pedidos_ProgramadosAsync(ByVal dallavio As Integer)
            Me.Pedidos_ProgramadosAsync(dallavio, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. The outcome is reported through
        ''' Pedidos_ProgramadosCompleted.
        ''' </summary>
        Public Overloads Sub Pedidos_ProgramadosAsync(ByVal dallavio As Integer, ByVal userState As Object)
            ' The delegate is cached after the first call and shared by all later ones.
            If (Me.Pedidos_ProgramadosOperationCompleted Is Nothing) Then
                Me.Pedidos_ProgramadosOperationCompleted = AddressOf Me.OnPedidos_ProgramadosOperationCompleted
            End If
            ' The single value is wrapped in a one-element array, as InvokeAsync expects.
            Me.InvokeAsync("Pedidos_Programados", New Object() {dallavio}, Me.Pedidos_ProgramadosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured when Pedidos_ProgramadosAsync was called.
        ''' </summary>
        Private Sub OnPedidos_ProgramadosOperationCompleted(ByVal arg As Object) 
            ' The event fires only when a subscriber is present.
            If (Not (Me.Pedidos_ProgramadosCompletedEvent) Is Nothing) Then
                ' The conversion holds because InvokeAsync always supplies
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the error, the cancel flag and the state alongside the raw results.
                RaiseEvent Pedidos_ProgramadosCompleted(Me, New Pedidos_ProgramadosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the same Antiguedad element type as the Antiguedad operation, but the request
        ''' differs and is sent under its own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Antiguedad_WEB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Antiguedad_WEB(ByVal dallavio As Integer, ByVal detallado As Integer, ByVal cliente As String, ByVal tipo_cliente As String, ByVal intcliente As Integer, ByVal intProducto As Integer, ByVal intArea As Integer) As Antiguedad()
            ' Seven values: there is no dia, and intProducto and intArea follow intcliente. Five
            ' of them are Integer, so a swap among those compiles unnoticed.
            Dim results() As Object = Me.Invoke("Antiguedad_WEB", New Object() {dallavio, detallado, cliente, tipo_cliente, intcliente, intProducto, intArea})
            ' results(0) holds the Antiguedad array, or Nothing when none is returned.
            Return CType(results(0),Antiguedad())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as state, so CancelAsync cannot target this call and overlapping calls
        ''' through this overload are refused.
        ''' </summary>
        Public Overloads Sub Antiguedad_WEBAsync(ByVal dallavio As Integer, ByVal detallado As Integer, ByVal cliente As String, ByVal tipo_cliente As String, ByVal intcliente As Integer, ByVal intProducto As Integer, ByVal intArea As Integer)
            Me.Antiguedad_WEBAsync(dallavio, detallado, cliente, tipo_cliente, intcliente, intProducto, intArea, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The result or error reaches Antiguedad_WEBCompleted handlers only.
        ''' </summary>
        Public Overloads Sub Antiguedad_WEBAsync(ByVal dallavio As Integer, ByVal detallado As Integer, ByVal cliente As String, ByVal tipo_cliente As String, ByVal intcliente As Integer, ByVal intProducto As Integer, ByVal intArea As Integer, ByVal userState As Object)
            ' One delegate per proxy, created on first use.
            If (Me.Antiguedad_WEBOperationCompleted Is Nothing) Then
                Me.Antiguedad_WEBOperationCompleted = AddressOf Me.OnAntiguedad_WEBOperationCompleted
            End If
            ' The order of the seven values must match both the parameter list and the synchronous
            ' call above.
            Me.InvokeAsync("Antiguedad_WEB", New Object() {dallavio, detallado, cliente, tipo_cliente, intcliente, intProducto, intArea}, Me.Antiguedad_WEBOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once per finished Antiguedad_WEB request, on the starting context.
        ''' </summary>
        Private Sub OnAntiguedad_WEBOperationCompleted(ByVal arg As Object) 
            ' With no subscriber the reply is discarded without trace.
            If (Not (Me.Antiguedad_WEBCompletedEvent) Is Nothing) Then
                ' The cast holds for every InvokeAsync callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base values are repackaged into the operation's args type in the order
                ' Results, Error, Cancelled, UserState.
                RaiseEvent Antiguedad_WEBCompleted(Me, New Antiguedad_WEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Thirteen parameters go out as thirteen child elements of one ReportesLlantas wrapper,
        ''' each named after its parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportesLlantas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportesLlantas(ByVal dallavio As Integer, ByVal intmarca As Integer, ByVal intmodelo As Integer, ByVal intmedida As Integer, ByVal serie As String, ByVal intestatus As Integer, ByVal intvehiculo As Integer, ByVal km1 As Integer, ByVal km2 As Integer, ByVal prof1 As Double, ByVal prof2 As Double, ByVal fecha As Date, ByVal fechafinal As Date) As ReporteLlantas()
            ' km1 and km2, and prof1 and prof2, share a type. Swapping either pair in this array
            ' still compiles but sends the bounds reversed.
            Dim results() As Object = Me.Invoke("ReportesLlantas", New Object() {dallavio, intmarca, intmodelo, intmedida, serie, intestatus, intvehiculo, km1, km2, prof1, prof2, fecha, fechafinal})
            ' The ReporteLlantas array is results(0), or Nothing when the reply holds no array
            ' element.
            Return CType(results(0),ReporteLlantas())
        End Function
        
        ''' <summary>
        ''' Forwards all thirteen values followed by Nothing as state, in the same order as the
        ''' longer overload.
        ''' </summary>
        Public Overloads Sub ReportesLlantasAsync(ByVal dallavio As Integer, ByVal intmarca As Integer, ByVal intmodelo As Integer, ByVal intmedida As Integer, ByVal serie As String, ByVal intestatus As Integer, ByVal intvehiculo As Integer, ByVal km1 As Integer, ByVal km2 As Integer, ByVal prof1 As Double, ByVal prof2 As Double, ByVal fecha As Date, ByVal fechafinal As Date)
            Me.ReportesLlantasAsync(dallavio, intmarca, intmodelo, intmedida, serie, intestatus, intvehiculo, km1, km2, prof1, prof2, fecha, fechafinal, Nothing)
        End Sub
        
        ''' <summary>
        ''' prof1 and prof2 are written in culture-invariant form, so 3.5 travels as 3.5 even where
        ''' the local decimal separator is a comma. fecha and fechafinal include their time of day.
        ''' </summary>
        Public Overloads Sub ReportesLlantasAsync(ByVal dallavio As Integer, ByVal intmarca As Integer, ByVal intmodelo As Integer, ByVal intmedida As Integer, ByVal serie As String, ByVal intestatus As Integer, ByVal intvehiculo As Integer, ByVal km1 As Integer, ByVal km2 As Integer, ByVal prof1 As Double, ByVal prof2 As Double, ByVal fecha As Date, ByVal fechafinal As Date, ByVal userState As Object)
            ' Created once and reused, so every ReportesLlantas asynchronous call completes in the
            ' same handler.
            If (Me.ReportesLlantasOperationCompleted Is Nothing) Then
                Me.ReportesLlantasOperationCompleted = AddressOf Me.OnReportesLlantasOperationCompleted
            End If
            ' Keep these thirteen values in the same order as the sync call above and the
            ' parameter list. Nothing checks the order beyond matching the types.
            Me.InvokeAsync("ReportesLlantas", New Object() {dallavio, intmarca, intmodelo, intmedida, serie, intestatus, intvehiculo, km1, km2, prof1, prof2, fecha, fechafinal}, Me.ReportesLlantasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the synchronization context captured at the start of the call.
        ''' </summary>
        Private Sub OnReportesLlantasOperationCompleted(ByVal arg As Object) 
            ' Nothing is raised, and the reply is lost, while no handler is attached.
            If (Not (Me.ReportesLlantasCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the raw Results together with Error, Cancelled and UserState.
                RaiseEvent ReportesLlantasCompleted(Me, New ReportesLlantasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Selects the ReportesIVACobrado operation. The request wrapper carries six child elements
        ''' named after the parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportesIVACobrado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportesIVACobrado(ByVal dallavio As Integer, ByVal datFechaInicial As Date, ByVal datfechafinal As Date, ByVal lngClienteInicial As String, ByVal lngClienteFinal As Integer, ByVal intTipo As Integer) As ReporteIVACobrado()
            ' Positions here must follow the parameter list: the starting client bound is fourth
            ' and the ending bound fifth.
            Dim results() As Object = Me.Invoke("ReportesIVACobrado", New Object() {dallavio, datFechaInicial, datfechafinal, lngClienteInicial, lngClienteFinal, intTipo})
            ' The ReporteIVACobrado array is results(0), or Nothing when none comes back.
            Return CType(results(0),ReporteIVACobrado())
        End Function
        
        ''' <summary>
        ''' Uses Nothing as state, so CancelAsync cannot pick out this call.
        ''' </summary>
        Public Overloads Sub ReportesIVACobradoAsync(ByVal dallavio As Integer, ByVal datFechaInicial As Date, ByVal datfechafinal As Date, ByVal lngClienteInicial As String, ByVal lngClienteFinal As Integer, ByVal intTipo As Integer)
            Me.ReportesIVACobradoAsync(dallavio, datFechaInicial, datfechafinal, lngClienteInicial, lngClienteFinal, intTipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately. The reply, or its error, is delivered through
        ''' ReportesIVACobradoCompleted.
        ''' </summary>
        Public Overloads Sub ReportesIVACobradoAsync(ByVal dallavio As Integer, ByVal datFechaInicial As Date, ByVal datfechafinal As Date, ByVal lngClienteInicial As String, ByVal lngClienteFinal As Integer, ByVal intTipo As Integer, ByVal userState As Object)
            ' The cached delegate is shared by every asynchronous ReportesIVACobrado call.
            If (Me.ReportesIVACobradoOperationCompleted Is Nothing) Then
                Me.ReportesIVACobradoOperationCompleted = AddressOf Me.OnReportesIVACobradoOperationCompleted
            End If
            ' Dates are written as XML date-time text with the time part included, so a Date
            ' carrying a time of day sends that time too.
            Me.InvokeAsync("ReportesIVACobrado", New Object() {dallavio, datFechaInicial, datfechafinal, lngClienteInicial, lngClienteFinal, intTipo}, Me.ReportesIVACobradoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per completed request, on the captured context.
        ''' </summary>
        Private Sub OnReportesIVACobradoOperationCompleted(ByVal arg As Object) 
            ' With no handler attached, the result and any error are discarded.
            If (Not (Me.ReportesIVACobradoCompletedEvent) Is Nothing) Then
                ' The conversion is valid because InvokeAsync always supplies
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState comes back unchanged so handlers can match the reply to its request.
                RaiseEvent ReportesIVACobradoCompleted(Me, New ReportesIVACobradoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-parameter operation: an id and a date range sent inside one ReportesIEPS wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportesIEPS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportesIEPS(ByVal dallavio As Integer, ByVal datFechaInicial As Date, ByVal datfechafinal As Date) As RptIEPS()
            ' The two Date values share a type, so swapping datFechaInicial and datfechafinal
            ' still compiles and sends the range reversed.
            Dim results() As Object = Me.Invoke("ReportesIEPS", New Object() {dallavio, datFechaInicial, datfechafinal})
            ' The RptIEPS array is results(0), or Nothing when the reply contains none.
            Return CType(results(0),RptIEPS())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as state, so overlapping calls through this overload are refused.
        ''' </summary>
        Public Overloads Sub ReportesIEPSAsync(ByVal dallavio As Integer, ByVal datFechaInicial As Date, ByVal datfechafinal As Date)
            Me.ReportesIEPSAsync(dallavio, datFechaInicial, datfechafinal, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result arrives later through ReportesIEPSCompleted. Errors are not thrown from this
        ''' method.
        ''' </summary>
        Public Overloads Sub ReportesIEPSAsync(ByVal dallavio As Integer, ByVal datFechaInicial As Date, ByVal datfechafinal As Date, ByVal userState As Object)
            ' The delegate is created on first use and reused afterwards.
            If (Me.ReportesIEPSOperationCompleted Is Nothing) Then
                Me.ReportesIEPSOperationCompleted = AddressOf Me.OnReportesIEPSOperationCompleted
            End If
            ' Same value order as the synchronous ReportesIEPS call above.
            Me.InvokeAsync("ReportesIEPS", New Object() {dallavio, datFechaInicial, datfechafinal}, Me.ReportesIEPSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context that was current when the call started.
        ''' </summary>
        Private Sub OnReportesIEPSOperationCompleted(ByVal arg As Object) 
            ' The event is raised only when a subscriber exists.
            If (Not (Me.ReportesIEPSCompletedEvent) Is Nothing) Then
                ' The cast holds for every callback from InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base values are passed on in the order Results, Error, Cancelled, UserState.
                RaiseEvent ReportesIEPSCompleted(Me, New ReportesIEPSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six parameters sent inside a Reporte_ListadoCobranza wrapper, under the action URI given
        ''' here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reporte_ListadoCobranza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reporte_ListadoCobranza(ByVal dallavio As Integer, ByVal datFechaInicial As Date, ByVal datfechafinal As Date, ByVal intcliente As Integer, ByVal intClientefinal As Integer, ByVal intTipo As Integer) As ReporteListadoCobranza()
            ' intcliente and intClientefinal are the fourth and fifth values, both Integer, with
            ' intTipo sixth. Reversing the two client bounds still compiles.
            Dim results() As Object = Me.Invoke("Reporte_ListadoCobranza", New Object() {dallavio, datFechaInicial, datfechafinal, intcliente, intClientefinal, intTipo})
            ' The ReporteListadoCobranza array is results(0), or Nothing when the reply holds no
            ' array element.
            Return CType(results(0),ReporteListadoCobranza())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as state, so CancelAsync cannot single out this call and overlapping
        ''' calls through this overload are refused.
        ''' </summary>
        Public Overloads Sub Reporte_ListadoCobranzaAsync(ByVal dallavio As Integer, ByVal datFechaInicial As Date, ByVal datfechafinal As Date, ByVal intcliente As Integer, ByVal intClientefinal As Integer, ByVal intTipo As Integer)
            Me.Reporte_ListadoCobranzaAsync(dallavio, datFechaInicial, datfechafinal, intcliente, intClientefinal, intTipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState returns unchanged with the completion and identifies this call to CancelAsync.
        ''' </summary>
        Public Overloads Sub Reporte_ListadoCobranzaAsync(ByVal dallavio As Integer, ByVal datFechaInicial As Date, ByVal datfechafinal As Date, ByVal intcliente As Integer, ByVal intClientefinal As Integer, ByVal intTipo As Integer, ByVal userState As Object)
            ' The check ensures the delegate is built only on the first asynchronous call.
            If (Me.Reporte_ListadoCobranzaOperationCompleted Is Nothing) Then
                ' AddressOf ties the handler to this proxy instance, so completions raise this
                ' instance's event.
                Me.Reporte_ListadoCobranzaOperationCompleted = AddressOf Me.OnReporte_ListadoCobranzaOperationCompleted
            End If
            ' The result is delivered through Reporte_ListadoCobranzaOperationCompleted. Like the
            ' others, it is created on first use and reused for every later call.
            Me.InvokeAsync("Reporte_ListadoCobranza", New Object() {dallavio, datFechaInicial, datfechafinal, intcliente, intClientefinal, intTipo}, Me.Reporte_ListadoCobranzaOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
