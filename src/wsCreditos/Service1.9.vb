' Client proxy for a SOAP web service over HTTP. Each remote operation is offered as a blocking
' function and as a pair of Async subs that report back through a Completed event. A blocking
' function puts its arguments into an object array in declared order, passes them with the
' operation name to the inherited Invoke, and casts element zero of the reply to a typed array. An
' Async call lazily caches one callback delegate per operation and starts InvokeAsync; that
' callback later wraps the framework's completion data in an operation-specific event-args object
' and raises the event. The only per-operation state is that cached delegate and the event's
' handler list; the endpoint and transport settings belong to the inherited
' SoapHttpClientProtocol.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header. Wrapped literal style makes the
        ''' request body one element named after the operation in the tempuri namespace, with one
        ''' child element per parameter named after that parameter. Renaming a parameter here
        ''' renames its element on the wire, so names and namespaces must stay matched to what the
        ''' service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Detalle_Depositos_2Fechas_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Detalle_Depositos_2Fechas_V2(ByVal strEstacion As String, ByVal datFecha As Date, ByVal datFecha2 As Date, ByVal nombre_estacion As String, ByVal intzona As Integer) As Depositos()
            ' Invoke looks up this method's SOAP metadata by the string name, so the string must
            ' equal the function's own name. It maps array items to parameters by position: index
            ' 0 is strEstacion, 1 and 2 are the two dates, 3 is nombre_estacion and 4 is intzona.
            ' The call blocks until the reply arrives, and a server fault is thrown as an
            ' exception here.
            Dim results() As Object = Me.Invoke("Detalle_Depositos_2Fechas_V2", New Object() {strEstacion, datFecha, datFecha2, nombre_estacion, intzona})
            ' With no ByRef parameters, the reply array carries only the return value at index 0.
            ' If the response has no result element, the cast yields Nothing rather than an empty
            ' array, so callers must test for Nothing before looping.
            Return CType(results(0),Depositos())
        End Function
        
        ''' <summary>
        ''' Short form that forwards Nothing as userState. Handlers then receive Nothing in
        ''' UserState, so two overlapping calls started this way cannot be told apart when they
        ''' complete.
        ''' </summary>
        Public Overloads Sub Detalle_Depositos_2Fechas_V2Async(ByVal strEstacion As String, ByVal datFecha As Date, ByVal datFecha2 As Date, ByVal nombre_estacion As String, ByVal intzona As Integer)
            Me.Detalle_Depositos_2Fechas_V2Async(strEstacion, datFecha, datFecha2, nombre_estacion, intzona, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async form. userState is returned untouched in the completion arguments, which lets
        ''' the caller match each Completed event to the call that started it.
        ''' </summary>
        Public Overloads Sub Detalle_Depositos_2Fechas_V2Async(ByVal strEstacion As String, ByVal datFecha As Date, ByVal datFecha2 As Date, ByVal nombre_estacion As String, ByVal intzona As Integer, ByVal userState As Object)
            ' The callback delegate is created on the first async call and then reused. Later
            ' calls skip the allocation, and every call of this operation routes through the same
            ' completion method.
            If (Me.Detalle_Depositos_2Fechas_V2OperationCompleted Is Nothing) Then
                Me.Detalle_Depositos_2Fechas_V2OperationCompleted = AddressOf Me.OnDetalle_Depositos_2Fechas_V2OperationCompleted
            End If
            ' Returns at once without a result. The same positional argument order as the blocking
            ' form applies. The framework posts the callback through the synchronization context
            ' that was current at this call, so on a UI thread the Completed handlers run back on
            ' that thread.
            Me.InvokeAsync("Detalle_Depositos_2Fechas_V2", New Object() {strEstacion, datFecha, datFecha2, nombre_estacion, intzona}, Me.Detalle_Depositos_2Fechas_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async request finishes, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnDetalle_Depositos_2Fechas_V2OperationCompleted(ByVal arg As Object)
            ' The hidden event field is Nothing when no handler is attached. The outcome,
            ' including any error, is then dropped silently, so a handler should be attached
            ' before the async call starts.
            If (Not (Me.Detalle_Depositos_2Fechas_V2CompletedEvent) Is Nothing) Then
                ' The framework always hands an InvokeCompletedEventArgs here, so the cast cannot
                ' fail for callbacks started by InvokeAsync above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A failure
                ' arrives in Error instead of being thrown, so handlers must check Error and
                ' Cancelled before reading any result.
                RaiseEvent Detalle_Depositos_2Fechas_V2Completed(Me, New Detalle_Depositos_2Fechas_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same action and namespace scheme as the other operations; only the operation name in the
        ''' action string differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Suma_FacturaVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Suma_FacturaVales(ByVal strEstacion As String, ByVal datFecha As Date) As Depositos()
            ' Two arguments: index 0 is strEstacion and index 1 is datFecha. Date is a value type,
            ' so a date is always serialized even when the caller leaves it at its default value.
            Dim results() As Object = Me.Invoke("Suma_FacturaVales", New Object() {strEstacion, datFecha})
            ' This returns the same Depositos array type as Detalle_Depositos_2Fechas_V2 and
            ' FacturasVales, so the three operations can feed the same consuming code.
            Return CType(results(0),Depositos())
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState, like the other short async forms.
        ''' </summary>
        Public Overloads Sub Suma_FacturaValesAsync(ByVal strEstacion As String, ByVal datFecha As Date)
            Me.Suma_FacturaValesAsync(strEstacion, datFecha, Nothing)
        End Sub
        
        Public Overloads Sub Suma_FacturaValesAsync(ByVal strEstacion As String, ByVal datFecha As Date, ByVal userState As Object)
            ' Lazy, one-time creation of this operation's callback, shared by all later
            ' Suma_FacturaValesAsync calls.
            If (Me.Suma_FacturaValesOperationCompleted Is Nothing) Then
                Me.Suma_FacturaValesOperationCompleted = AddressOf Me.OnSuma_FacturaValesOperationCompleted
            End If
            ' Starts the request without waiting. The reply comes back through
            ' OnSuma_FacturaValesOperationCompleted.
            Me.InvokeAsync("Suma_FacturaVales", New Object() {strEstacion, datFecha}, Me.Suma_FacturaValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSuma_FacturaValesOperationCompleted(ByVal arg As Object)
            ' With no subscribers the completion, including any error, is ignored.
            If (Not (Me.Suma_FacturaValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the framework's results in this operation's own event-args type, so
                ' handlers of this event receive only Suma_FacturaVales outcomes.
                RaiseEvent Suma_FacturaValesCompleted(Me, New Suma_FacturaValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturasVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturasVales(ByVal strEstacion As String, ByVal fecha_inicio As Date, ByVal fecha_final As Date, ByVal strrfc As String) As Depositos()
            ' Four items in order: strEstacion, fecha_inicio, fecha_final, strrfc. The client does
            ' not check that fecha_inicio precedes fecha_final; the range goes to the server
            ' exactly as given.
            Dim results() As Object = Me.Invoke("FacturasVales", New Object() {strEstacion, fecha_inicio, fecha_final, strrfc})
            ' A missing result element gives Nothing, not an empty array.
            Return CType(results(0),Depositos())
        End Function
        
        Public Overloads Sub FacturasValesAsync(ByVal strEstacion As String, ByVal fecha_inicio As Date, ByVal fecha_final As Date, ByVal strrfc As String)
            Me.FacturasValesAsync(strEstacion, fecha_inicio, fecha_final, strrfc, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both overloads end here; the short one supplies Nothing for userState.
        ''' </summary>
        Public Overloads Sub FacturasValesAsync(ByVal strEstacion As String, ByVal fecha_inicio As Date, ByVal fecha_final As Date, ByVal strrfc As String, ByVal userState As Object)
            ' The cached delegate ensures the completion method is bound only once for
            ' FacturasVales.
            If (Me.FacturasValesOperationCompleted Is Nothing) Then
                Me.FacturasValesOperationCompleted = AddressOf Me.OnFacturasValesOperationCompleted
            End If
            Me.InvokeAsync("FacturasVales", New Object() {strEstacion, fecha_inicio, fecha_final, strrfc}, Me.FacturasValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnFacturasValesOperationCompleted(ByVal arg As Object)
            ' Completion is delivered only when at least one handler is attached to
            ' FacturasValesCompleted.
            If (Not (Me.FacturasValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FacturasValesCompleted(Me, New FacturasValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_BajaVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_BajaVales(ByVal Estacion As String, ByVal fecha As Date) As clsBajaVales()
            ' Estacion and fecha are sent as the two child elements of the wrapped request, in
            ' that order.
            Dim results() As Object = Me.Invoke("Consulta_BajaVales", New Object() {Estacion, fecha})
            ' The result is an array of clsBajaVales, the same type that BajadeVales_clase takes
            ' as input, so a fetched list can be changed and sent back.
            Return CType(results(0),clsBajaVales())
        End Function
        
        Public Overloads Sub Consulta_BajaValesAsync(ByVal Estacion As String, ByVal fecha As Date)
            Me.Consulta_BajaValesAsync(Estacion, fecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async form; userState comes back in the completion arguments.
        ''' </summary>
        Public Overloads Sub Consulta_BajaValesAsync(ByVal Estacion As String, ByVal fecha As Date, ByVal userState As Object)
            If (Me.Consulta_BajaValesOperationCompleted Is Nothing) Then
                Me.Consulta_BajaValesOperationCompleted = AddressOf Me.OnConsulta_BajaValesOperationCompleted
            End If
            ' Non-blocking start of Consulta_BajaVales; the outcome is raised as
            ' Consulta_BajaValesCompleted.
            Me.InvokeAsync("Consulta_BajaVales", New Object() {Estacion, fecha}, Me.Consulta_BajaValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_BajaValesOperationCompleted(ByVal arg As Object)
            ' With no handlers the result is discarded.
            If (Not (Me.Consulta_BajaValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Consulta_BajaValesCompleted(Me, New Consulta_BajaValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BajadeVales_clase", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BajadeVales_clase(ByVal maquina As String, ByVal Estacion As String, ByVal Fecha As Date, ByVal Vales() As clsBajaVales) As clsBajaVales()
            ' Vales is serialized into the request as nested elements, so the server works on a
            ' copy. The returned clsBajaVales array is made of new objects built from the reply,
            ' and the caller's Vales items are not updated in place.
            Dim results() As Object = Me.Invoke("BajadeVales_clase", New Object() {maquina, Estacion, Fecha, Vales})
            ' Take the returned array instead of the one passed in to see what the server sent
            ' back.
            Return CType(results(0),clsBajaVales())
        End Function
        
        Public Overloads Sub BajadeVales_claseAsync(ByVal maquina As String, ByVal Estacion As String, ByVal Fecha As Date, ByVal Vales() As clsBajaVales)
            Me.BajadeVales_claseAsync(maquina, Estacion, Fecha, Vales, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState lets several submissions of different Vales batches be matched to their
        ''' completions.
        ''' </summary>
        Public Overloads Sub BajadeVales_claseAsync(ByVal maquina As String, ByVal Estacion As String, ByVal Fecha As Date, ByVal Vales() As clsBajaVales, ByVal userState As Object)
            ' This delegate is cached apart from the one for BajadeVales_clase_V2, so each
            ' operation's completions raise only its own event.
            If (Me.BajadeVales_claseOperationCompleted Is Nothing) Then
                Me.BajadeVales_claseOperationCompleted = AddressOf Me.OnBajadeVales_claseOperationCompleted
            End If
            ' The argument order maquina, Estacion, Fecha, Vales must stay in step with the
            ' blocking form's parameter list.
            Me.InvokeAsync("BajadeVales_clase", New Object() {maquina, Estacion, Fecha, Vales}, Me.BajadeVales_claseOperationCompleted, userState)
        End Sub
        
        Private Sub OnBajadeVales_claseOperationCompleted(ByVal arg As Object)
            If (Not (Me.BajadeVales_claseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BajadeVales_claseCompleted(Me, New BajadeVales_claseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BajadeVales_clase_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BajadeVales_clase_V2(ByVal maquina As String, ByVal Estacion As String, ByVal Fecha As Date, ByVal Vales() As clsBajaVales) As clsBajaVales()
            ' The signature is identical to BajadeVales_clase; only the operation name and
            ' SOAPAction differ, so choosing between the two only selects which server operation
            ' runs.
            Dim results() As Object = Me.Invoke("BajadeVales_clase_V2", New Object() {maquina, Estacion, Fecha, Vales})
            ' A missing result element gives Nothing, not an empty array.
            Return CType(results(0),clsBajaVales())
        End Function
        
        Public Overloads Sub BajadeVales_clase_V2Async(ByVal maquina As String, ByVal Estacion As String, ByVal Fecha As Date, ByVal Vales() As clsBajaVales)
            Me.BajadeVales_clase_V2Async(maquina, Estacion, Fecha, Vales, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async form for the V2 submission; userState is handed back unchanged.
        ''' </summary>
        Public Overloads Sub BajadeVales_clase_V2Async(ByVal maquina As String, ByVal Estacion As String, ByVal Fecha As Date, ByVal Vales() As clsBajaVales, ByVal userState As Object)
            If (Me.BajadeVales_clase_V2OperationCompleted Is Nothing) Then
                Me.BajadeVales_clase_V2OperationCompleted = AddressOf Me.OnBajadeVales_clase_V2OperationCompleted
            End If
            ' The request goes out in the background; the outcome arrives through
            ' OnBajadeVales_clase_V2OperationCompleted.
            Me.InvokeAsync("BajadeVales_clase_V2", New Object() {maquina, Estacion, Fecha, Vales}, Me.BajadeVales_clase_V2OperationCompleted, userState)
        End Sub
        
        Private Sub OnBajadeVales_clase_V2OperationCompleted(ByVal arg As Object)
            ' Unobserved completions are dropped, errors included.
            If (Not (Me.BajadeVales_clase_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BajadeVales_clase_V2Completed(Me, New BajadeVales_clase_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_PolizasCapturadas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_PolizasCapturadas(ByVal strEstacion As String, ByVal Poliza As String) As clsPolizasCapturadas()
            ' Both arguments are strings. Index 0 is strEstacion and index 1 is Poliza.
            Dim results() As Object = Me.Invoke("Consulta_PolizasCapturadas", New Object() {strEstacion, Poliza})
            ' Same clsPolizasCapturadas array type as the three Conciliacion variants below.
            Return CType(results(0),clsPolizasCapturadas())
        End Function
        
        Public Overloads Sub Consulta_PolizasCapturadasAsync(ByVal strEstacion As String, ByVal Poliza As String)
            Me.Consulta_PolizasCapturadasAsync(strEstacion, Poliza, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is echoed back in the Completed event arguments.
        ''' </summary>
        Public Overloads Sub Consulta_PolizasCapturadasAsync(ByVal strEstacion As String, ByVal Poliza As String, ByVal userState As Object)
            If (Me.Consulta_PolizasCapturadasOperationCompleted Is Nothing) Then
                Me.Consulta_PolizasCapturadasOperationCompleted = AddressOf Me.OnConsulta_PolizasCapturadasOperationCompleted
            End If
            ' Non-blocking start; the result arrives as Consulta_PolizasCapturadasCompleted.
            Me.InvokeAsync("Consulta_PolizasCapturadas", New Object() {strEstacion, Poliza}, Me.Consulta_PolizasCapturadasOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_PolizasCapturadasOperationCompleted(ByVal arg As Object)
            ' Without handlers the outcome is ignored.
            If (Not (Me.Consulta_PolizasCapturadasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Consulta_PolizasCapturadasCompleted(Me, New Consulta_PolizasCapturadasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryDetalles_Reporte_IUG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryDetalles_Reporte_IUG(ByVal factura As Integer, ByVal letrafolio As String, ByVal intCteTelvarex As Integer) As clsqry_Detalles_Reporte_IUG()
            ' factura and intCteTelvarex are value types and are always sent. A Nothing letrafolio
            ' is left out of the request rather than sent as an empty string.
            Dim results() As Object = Me.Invoke("qryDetalles_Reporte_IUG", New Object() {factura, letrafolio, intCteTelvarex})
            ' A missing result element gives Nothing, not an empty array.
            Return CType(results(0),clsqry_Detalles_Reporte_IUG())
        End Function
        
        Public Overloads Sub qryDetalles_Reporte_IUGAsync(ByVal factura As Integer, ByVal letrafolio As String, ByVal intCteTelvarex As Integer)
            Me.qryDetalles_Reporte_IUGAsync(factura, letrafolio, intCteTelvarex, Nothing)
        End Sub
        
        ''' <summary>
        ''' Three positional arguments follow, matching the blocking form, plus userState.
        ''' </summary>
        Public Overloads Sub qryDetalles_Reporte_IUGAsync(ByVal factura As Integer, ByVal letrafolio As String, ByVal intCteTelvarex As Integer, ByVal userState As Object)
            If (Me.qryDetalles_Reporte_IUGOperationCompleted Is Nothing) Then
                Me.qryDetalles_Reporte_IUGOperationCompleted = AddressOf Me.OnqryDetalles_Reporte_IUGOperationCompleted
            End If
            ' The array order factura, letrafolio, intCteTelvarex must match the blocking
            ' qryDetalles_Reporte_IUG parameter list.
            Me.InvokeAsync("qryDetalles_Reporte_IUG", New Object() {factura, letrafolio, intCteTelvarex}, Me.qryDetalles_Reporte_IUGOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryDetalles_Reporte_IUGOperationCompleted(ByVal arg As Object)
            ' Completion is raised only when handlers exist.
            If (Not (Me.qryDetalles_Reporte_IUGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qryDetalles_Reporte_IUGCompleted(Me, New qryDetalles_Reporte_IUGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryDetalles_Reporte_IUG_Servicio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryDetalles_Reporte_IUG_Servicio(ByVal factura As Integer, ByVal letrafolio As String) As clsqry_Detalles_Reporte_IUG()
            ' This takes the same factura and letrafolio as qryDetalles_Reporte_IUG but no
            ' intCteTelvarex, and it calls a different server operation with the same result type.
            Dim results() As Object = Me.Invoke("qryDetalles_Reporte_IUG_Servicio", New Object() {factura, letrafolio})
            ' Nothing is returned rather than an empty array when the reply has no result element.
            Return CType(results(0),clsqry_Detalles_Reporte_IUG())
        End Function
        
        Public Overloads Sub qryDetalles_Reporte_IUG_ServicioAsync(ByVal factura As Integer, ByVal letrafolio As String)
            Me.qryDetalles_Reporte_IUG_ServicioAsync(factura, letrafolio, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState identifies this call in the completion arguments.
        ''' </summary>
        Public Overloads Sub qryDetalles_Reporte_IUG_ServicioAsync(ByVal factura As Integer, ByVal letrafolio As String, ByVal userState As Object)
            If (Me.qryDetalles_Reporte_IUG_ServicioOperationCompleted Is Nothing) Then
                Me.qryDetalles_Reporte_IUG_ServicioOperationCompleted = AddressOf Me.OnqryDetalles_Reporte_IUG_ServicioOperationCompleted
            End If
            ' Two-item array: factura at index 0, letrafolio at index 1.
            Me.InvokeAsync("qryDetalles_Reporte_IUG_Servicio", New Object() {factura, letrafolio}, Me.qryDetalles_Reporte_IUG_ServicioOperationCompleted, userState)
        End Sub
        
        Private Sub OnqryDetalles_Reporte_IUG_ServicioOperationCompleted(ByVal arg As Object)
            ' The outcome is dropped when no handler is attached.
            If (Not (Me.qryDetalles_Reporte_IUG_ServicioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qryDetalles_Reporte_IUG_ServicioCompleted(Me, New qryDetalles_Reporte_IUG_ServicioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_PolizasCapturadas_Conciliacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_PolizasCapturadas_Conciliacion(ByVal strEstacion As String, ByVal Poliza As String) As clsPolizasCapturadas()
            ' Same two inputs as Consulta_PolizasCapturadas, but it names a different server
            ' operation, so the two can return different rows for the same station and policy.
            Dim results() As Object = Me.Invoke("Consulta_PolizasCapturadas_Conciliacion", New Object() {strEstacion, Poliza})
            ' The shared clsPolizasCapturadas type lets both queries feed the same display or
            ' matching code.
            Return CType(results(0),clsPolizasCapturadas())
        End Function
        
        Public Overloads Sub Consulta_PolizasCapturadas_ConciliacionAsync(ByVal strEstacion As String, ByVal Poliza As String)
            Me.Consulta_PolizasCapturadas_ConciliacionAsync(strEstacion, Poliza, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async form with userState echoed back.
        ''' </summary>
        Public Overloads Sub Consulta_PolizasCapturadas_ConciliacionAsync(ByVal strEstacion As String, ByVal Poliza As String, ByVal userState As Object)
            If (Me.Consulta_PolizasCapturadas_ConciliacionOperationCompleted Is Nothing) Then
                Me.Consulta_PolizasCapturadas_ConciliacionOperationCompleted = AddressOf Me.OnConsulta_PolizasCapturadas_ConciliacionOperationCompleted
            End If
            ' Runs in the background and reports through
            ' Consulta_PolizasCapturadas_ConciliacionCompleted.
            Me.InvokeAsync("Consulta_PolizasCapturadas_Conciliacion", New Object() {strEstacion, Poliza}, Me.Consulta_PolizasCapturadas_ConciliacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_PolizasCapturadas_ConciliacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_PolizasCapturadas_ConciliacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Consulta_PolizasCapturadas_ConciliacionCompleted(Me, New Consulta_PolizasCapturadas_ConciliacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_PolizasCapturadas_Conciliacion_V3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_PolizasCapturadas_Conciliacion_V3(ByVal strEstacion As String, ByVal Poliza As String, ByVal inicio As Date, ByVal fin As Date) As clsPolizasCapturadas()
            ' Adds a date range after the two strings. Example call with station S, policy P and 1
            ' to 31 of a month gives the array {S, P, first date, last date}. The dates are value
            ' types and are always sent.
            Dim results() As Object = Me.Invoke("Consulta_PolizasCapturadas_Conciliacion_V3", New Object() {strEstacion, Poliza, inicio, fin})
            ' A missing result element gives Nothing, not an empty array.
            Return CType(results(0),clsPolizasCapturadas())
        End Function
        
        Public Overloads Sub Consulta_PolizasCapturadas_Conciliacion_V3Async(ByVal strEstacion As String, ByVal Poliza As String, ByVal inicio As Date, ByVal fin As Date)
            Me.Consulta_PolizasCapturadas_Conciliacion_V3Async(strEstacion, Poliza, inicio, fin, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned in the completion arguments.
        ''' </summary>
        Public Overloads Sub Consulta_PolizasCapturadas_Conciliacion_V3Async(ByVal strEstacion As String, ByVal Poliza As String, ByVal inicio As Date, ByVal fin As Date, ByVal userState As Object)
            If (Me.Consulta_PolizasCapturadas_Conciliacion_V3OperationCompleted Is Nothing) Then
                Me.Consulta_PolizasCapturadas_Conciliacion_V3OperationCompleted = AddressOf Me.OnConsulta_PolizasCapturadas_Conciliacion_V3OperationCompleted
            End If
            ' The argument order must match the blocking V3 form so the server binds inicio and
            ' fin correctly.
            Me.InvokeAsync("Consulta_PolizasCapturadas_Conciliacion_V3", New Object() {strEstacion, Poliza, inicio, fin}, Me.Consulta_PolizasCapturadas_Conciliacion_V3OperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_PolizasCapturadas_Conciliacion_V3OperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_PolizasCapturadas_Conciliacion_V3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Consulta_PolizasCapturadas_Conciliacion_V3Completed(Me, New Consulta_PolizasCapturadas_Conciliacion_V3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_PolizasCapturadas_Conciliacion_V4", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_PolizasCapturadas_Conciliacion_V4(ByVal strEstacion As String, ByVal Poliza As String, ByVal inicio As Date, ByVal fin As Date, ByVal zona As Integer) As clsPolizasCapturadas()
            ' V4 adds an Integer zona after the date range, giving a five-item array: strEstacion,
            ' Poliza, inicio, fin, zona. A zona of 0 is still sent as a value, because Integer
            ' cannot be Nothing.
            Dim results() As Object = Me.Invoke("Consulta_PolizasCapturadas_Conciliacion_V4", New Object() {strEstacion, Poliza, inicio, fin, zona})
            ' This is the same result type as V3 and the non-versioned forms.
            Return CType(results(0),clsPolizasCapturadas())
        End Function
        
        Public Overloads Sub Consulta_PolizasCapturadas_Conciliacion_V4Async(ByVal strEstacion As String, ByVal Poliza As String, ByVal inicio As Date, ByVal fin As Date, ByVal zona As Integer)
            Me.Consulta_PolizasCapturadas_Conciliacion_V4Async(strEstacion, Poliza, inicio, fin, zona, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState lets overlapping V4 queries be told apart when they complete.
        ''' </summary>
        Public Overloads Sub Consulta_PolizasCapturadas_Conciliacion_V4Async(ByVal strEstacion As String, ByVal Poliza As String, ByVal inicio As Date, ByVal fin As Date, ByVal zona As Integer, ByVal userState As Object)
            If (Me.Consulta_PolizasCapturadas_Conciliacion_V4OperationCompleted Is Nothing) Then
                Me.Consulta_PolizasCapturadas_Conciliacion_V4OperationCompleted = AddressOf Me.OnConsulta_PolizasCapturadas_Conciliacion_V4OperationCompleted
            End If
            ' The request starts without blocking; the result is raised as
            ' Consulta_PolizasCapturadas_Conciliacion_V4Completed.
            Me.InvokeAsync("Consulta_PolizasCapturadas_Conciliacion_V4", New Object() {strEstacion, Poliza, inicio, fin, zona}, Me.Consulta_PolizasCapturadas_Conciliacion_V4OperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_PolizasCapturadas_Conciliacion_V4OperationCompleted(ByVal arg As Object)
            ' With no handler the outcome, including any fault, is ignored.
            If (Not (Me.Consulta_PolizasCapturadas_Conciliacion_V4CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Consulta_PolizasCapturadas_Conciliacion_V4Completed(Me, New Consulta_PolizasCapturadas_Conciliacion_V4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
