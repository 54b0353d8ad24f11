' Provides client-side calls to a remote SOAP service over HTTP, built on SoapHttpClientProtocol.
' Each operation has up to three parts. A blocking function calls Invoke and casts the first
' element of the returned array to the typed result. An Async pair has a short overload that
' passes Nothing as userState to the long one, which calls InvokeAsync. A private completion
' handler repackages the InvokeCompletedEventArgs into operation-specific event args and raises
' the matching event. The operation name string given to Invoke and InvokeAsync must match the
' proxy method's name, because the base class looks up the method's SOAP metadata by that name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the parameterless operation without blocking. The call returns at once and the
        ''' outcome arrives later through ObtenerZonasCompleted. userState comes back unchanged in
        ''' the event args, so a caller with several calls pending can tell which result belongs to
        ''' which request.
        ''' </summary>
        Public Overloads Sub ObtenerZonasAsync(ByVal userState As Object)
            ' The completion delegate is built only on the first async call and kept in the field.
            ' Later calls reuse the same callback instead of allocating a new one each time.
            If (Me.ObtenerZonasOperationCompleted Is Nothing) Then
                Me.ObtenerZonasOperationCompleted = AddressOf Me.OnObtenerZonasOperationCompleted
            End If
            ' New Object(-1) {} has upper bound -1, which means zero elements. The request
            ' therefore carries an empty wrapper element with no parameters inside it.
            Me.InvokeAsync("ObtenerZonas", New Object(-1) {}, Me.ObtenerZonasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled. The
        ''' base class posts it through the synchronization context that was current when the call
        ''' started.
        ''' </summary>
        Private Sub OnObtenerZonasOperationCompleted(ByVal arg As Object)
            ' ObtenerZonasCompletedEvent is the hidden backing field VB creates for the
            ' ObtenerZonasCompleted event. When nobody has subscribed it is Nothing, so no args
            ' object is built and the result is dropped.
            If (Not (Me.ObtenerZonasCompletedEvent) Is Nothing) Then
                ' The base class hands its completion callback an InvokeCompletedEventArgs, which
                ' is why a direct CType is used here instead of a checked TryCast.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across as they are. Handlers
                ' should check Error and Cancelled before reading the result.
                RaiseEvent ObtenerZonasCompleted(Me, New ObtenerZonasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is the SOAPAction header value. Literal use with Wrapped style sends
        ''' the parameters as child elements of one wrapper element named after the operation, in
        ''' the tempuri.org namespace given here, and the response is unwrapped the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/rptIVAxRepercutir", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function rptIVAxRepercutir(ByVal Zona As String, ByVal fechaf As String) As FacturaIXR()
            ' Invoke blocks until the response arrives. A SOAP fault from the service is thrown
            ' here as a SoapException. Zona and fechaf go out as plain strings, so the date text
            ' reaches the service in exactly the format the caller used, and this operation takes
            ' only an end date.
            Dim results() As Object = Me.Invoke("rptIVAxRepercutir", New Object() {Zona, fechaf})
            ' results(0) holds the deserialized return value. If it is Nothing, CType yields
            ' Nothing rather than an empty array, so callers must handle both a Nothing result and
            ' an empty one.
            Return CType(results(0),FacturaIXR())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the event args cannot tell concurrent calls of this
        ''' operation apart.
        ''' </summary>
        Public Overloads Sub rptIVAxRepercutirAsync(ByVal Zona As String, ByVal fechaf As String)
            Me.rptIVAxRepercutirAsync(Zona, fechaf, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array order must follow the service's parameter order, Zona then fechaf, because the
        ''' base class maps array entries to the method's parameters by position.
        ''' </summary>
        Public Overloads Sub rptIVAxRepercutirAsync(ByVal Zona As String, ByVal fechaf As String, ByVal userState As Object)
            If (Me.rptIVAxRepercutirOperationCompleted Is Nothing) Then
                Me.rptIVAxRepercutirOperationCompleted = AddressOf Me.OnrptIVAxRepercutirOperationCompleted
            End If
            Me.InvokeAsync("rptIVAxRepercutir", New Object() {Zona, fechaf}, Me.rptIVAxRepercutirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises rptIVAxRepercutirCompleted only when a handler is attached, following the same
        ''' pattern as the other completion handlers.
        ''' </summary>
        Private Sub OnrptIVAxRepercutirOperationCompleted(ByVal arg As Object)
            If (Not (Me.rptIVAxRepercutirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args type is specific to this operation, so a handler for this event gets
                ' its data in rptIVAxRepercutirCompletedEventArgs and not in another operation's
                ' args class.
                RaiseEvent rptIVAxRepercutirCompleted(Me, New rptIVAxRepercutirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same binding settings as the other operations. Only the SOAPAction and the
        ''' wrapper element name change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/rptNotasCredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function rptNotasCredito(ByVal Zona As String, ByVal fechai As String, ByVal fechaf As String) As NotaCredito()
            ' Three strings go out in the order Zona, fechai, fechaf. Swapping fechai and fechaf
            ' in this array would still compile and send, but it would put the start date in the
            ' end-date element and raise no client error.
            Dim results() As Object = Me.Invoke("rptNotasCredito", New Object() {Zona, fechai, fechaf})
            ' A Nothing return comes back as Nothing, not as an empty NotaCredito array.
            Return CType(results(0),NotaCredito())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the four-argument overload.
        ''' </summary>
        Public Overloads Sub rptNotasCreditoAsync(ByVal Zona As String, ByVal fechai As String, ByVal fechaf As String)
            Me.rptNotasCreditoAsync(Zona, fechai, fechaf, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field, the operation name string and the completion handler must stay
        ''' paired with this operation. A handler wired to a different operation would raise the
        ''' wrong event.
        ''' </summary>
        Public Overloads Sub rptNotasCreditoAsync(ByVal Zona As String, ByVal fechai As String, ByVal fechaf As String, ByVal userState As Object)
            If (Me.rptNotasCreditoOperationCompleted Is Nothing) Then
                Me.rptNotasCreditoOperationCompleted = AddressOf Me.OnrptNotasCreditoOperationCompleted
            End If
            Me.InvokeAsync("rptNotasCredito", New Object() {Zona, fechai, fechaf}, Me.rptNotasCreditoOperationCompleted, userState)
        End Sub
        
        Private Sub OnrptNotasCreditoOperationCompleted(ByVal arg As Object)
            If (Not (Me.rptNotasCreditoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in rptNotasCreditoCompletedEventArgs before raising the event.
                RaiseEvent rptNotasCreditoCompleted(Me, New rptNotasCreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same shape as rptNotasCredito, a zone plus a start and end date as strings, but
        ''' it calls a different server operation and returns FacturaRetencion items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/rptRetenciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function rptRetenciones(ByVal Zona As String, ByVal fechai As String, ByVal fechaf As String) As FacturaRetencion()
            ' The argument order Zona, fechai, fechaf must match the one used in
            ' rptRetencionesAsync below.
            Dim results() As Object = Me.Invoke("rptRetenciones", New Object() {Zona, fechai, fechaf})
            Return CType(results(0),FacturaRetencion())
        End Function
        
        Public Overloads Sub rptRetencionesAsync(ByVal Zona As String, ByVal fechai As String, ByVal fechaf As String)
            Me.rptRetencionesAsync(Zona, fechai, fechaf, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array here must stay identical to the one in rptRetenciones. Each call site
        ''' builds its own copy, so the two must be edited together.
        ''' </summary>
        Public Overloads Sub rptRetencionesAsync(ByVal Zona As String, ByVal fechai As String, ByVal fechaf As String, ByVal userState As Object)
            If (Me.rptRetencionesOperationCompleted Is Nothing) Then
                Me.rptRetencionesOperationCompleted = AddressOf Me.OnrptRetencionesOperationCompleted
            End If
            Me.InvokeAsync("rptRetenciones", New Object() {Zona, fechai, fechaf}, Me.rptRetencionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnrptRetencionesOperationCompleted(ByVal arg As Object)
            ' Builds nothing when rptRetencionesCompleted has no subscribers.
            If (Not (Me.rptRetencionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent rptRetencionesCompleted(Me, New rptRetencionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The function shares its name with its element type CondicionesKM. The As clause and the
        ''' CType in the body are type contexts, so they resolve to the type and not to this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CondicionesKM", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CondicionesKM(ByVal intDallavio As Integer) As CondicionesKM()
            ' intDallavio is an Integer and is therefore always sent. Zero goes out as 0 rather
            ' than being left out.
            Dim results() As Object = Me.Invoke("CondicionesKM", New Object() {intDallavio})
            ' A Nothing return passes through as Nothing.
            Return CType(results(0),CondicionesKM())
        End Function
        
        Public Overloads Sub CondicionesKMAsync(ByVal intDallavio As Integer)
            ' Passes Nothing as userState. The integer is boxed into the argument array by the
            ' long overload.
            Me.CondicionesKMAsync(intDallavio, Nothing)
        End Sub
        
        Public Overloads Sub CondicionesKMAsync(ByVal intDallavio As Integer, ByVal userState As Object)
            If (Me.CondicionesKMOperationCompleted Is Nothing) Then
                Me.CondicionesKMOperationCompleted = AddressOf Me.OnCondicionesKMOperationCompleted
            End If
            ' The single boxed Integer is the only element, matching the one intDallavio parameter
            ' of the blocking call.
            Me.InvokeAsync("CondicionesKM", New Object() {intDallavio}, Me.CondicionesKMOperationCompleted, userState)
        End Sub
        
        Private Sub OnCondicionesKMOperationCompleted(ByVal arg As Object)
            If (Not (Me.CondicionesKMCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CondicionesKMCompleted with the copied results, error, cancel flag and
                ' userState.
                RaiseEvent CondicionesKMCompleted(Me, New CondicionesKMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP operation and method are named CondicionesProf while the result type is
        ''' CondicionesProfundidad. The string passed to Invoke must follow the method name, not the
        ''' type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CondicionesProf", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CondicionesProf(ByVal intDallavio As Integer) As CondicionesProfundidad()
            ' Like CondicionesKM, it sends one Integer and reads one array back.
            Dim results() As Object = Me.Invoke("CondicionesProf", New Object() {intDallavio})
            Return CType(results(0),CondicionesProfundidad())
        End Function
        
        Public Overloads Sub CondicionesProfAsync(ByVal intDallavio As Integer)
            Me.CondicionesProfAsync(intDallavio, Nothing)
        End Sub
        
        Public Overloads Sub CondicionesProfAsync(ByVal intDallavio As Integer, ByVal userState As Object)
            If (Me.CondicionesProfOperationCompleted Is Nothing) Then
                Me.CondicionesProfOperationCompleted = AddressOf Me.OnCondicionesProfOperationCompleted
            End If
            ' Uses the same one-element argument array as the blocking CondicionesProf.
            Me.InvokeAsync("CondicionesProf", New Object() {intDallavio}, Me.CondicionesProfOperationCompleted, userState)
        End Sub
        
        Private Sub OnCondicionesProfOperationCompleted(ByVal arg As Object)
            If (Not (Me.CondicionesProfCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CondicionesProfCompleted(Me, New CondicionesProfCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This method names its first parameter dallavio, while CondicionesKM, CondicionesProf and
        ''' Salidas use intDallavio. Under Wrapped style the element names differ per method, so
        ''' each name must stay as the service declares it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MedidasLlantas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MedidasLlantas(ByVal dallavio As Integer, ByVal descripcion As String) As MedidaLlanta()
            ' dallavio and descripcion go out as elements in this order. A Nothing descripcion is
            ' serialized as whatever the XmlSerializer writes for a null string, and this code
            ' does no substitution.
            Dim results() As Object = Me.Invoke("MedidasLlantas", New Object() {dallavio, descripcion})
            ' results(0) is cast to MedidaLlanta(), and a Nothing return stays Nothing.
            Return CType(results(0),MedidaLlanta())
        End Function
        
        Public Overloads Sub MedidasLlantasAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.MedidasLlantasAsync(dallavio, descripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' dallavio and descripcion keep the same order here as in the blocking MedidasLlantas,
        ''' because the base class maps them to parameters by position.
        ''' </summary>
        Public Overloads Sub MedidasLlantasAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.MedidasLlantasOperationCompleted Is Nothing) Then
                Me.MedidasLlantasOperationCompleted = AddressOf Me.OnMedidasLlantasOperationCompleted
            End If
            Me.InvokeAsync("MedidasLlantas", New Object() {dallavio, descripcion}, Me.MedidasLlantasOperationCompleted, userState)
        End Sub
        
        Private Sub OnMedidasLlantasOperationCompleted(ByVal arg As Object)
            If (Not (Me.MedidasLlantasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MedidasLlantasCompleted(Me, New MedidasLlantasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ModelosLlantas, like CondicionesKM, shares its name with its element type. The As clause
        ''' still resolves to the type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModelosLlantas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModelosLlantas(ByVal dallavio As Integer, ByVal descripcion As String) As ModelosLlantas()
            Dim results() As Object = Me.Invoke("ModelosLlantas", New Object() {dallavio, descripcion})
            ' A Nothing return stays Nothing, not an empty ModelosLlantas array.
            Return CType(results(0),ModelosLlantas())
        End Function
        
        Public Overloads Sub ModelosLlantasAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.ModelosLlantasAsync(dallavio, descripcion, Nothing)
        End Sub
        
        Public Overloads Sub ModelosLlantasAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.ModelosLlantasOperationCompleted Is Nothing) Then
                Me.ModelosLlantasOperationCompleted = AddressOf Me.OnModelosLlantasOperationCompleted
            End If
            Me.InvokeAsync("ModelosLlantas", New Object() {dallavio, descripcion}, Me.ModelosLlantasOperationCompleted, userState)
        End Sub
        
        Private Sub OnModelosLlantasOperationCompleted(ByVal arg As Object)
            If (Not (Me.ModelosLlantasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ModelosLlantasCompleted(Me, New ModelosLlantasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same dallavio and descripcion pair as the tyre lookups but returns
        ''' TipoRemision items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiposRemisiones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiposRemisiones(ByVal dallavio As Integer, ByVal descripcion As String) As TipoRemision()
            Dim results() As Object = Me.Invoke("TiposRemisiones", New Object() {dallavio, descripcion})
            Return CType(results(0),TipoRemision())
        End Function
        
        Public Overloads Sub TiposRemisionesAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.TiposRemisionesAsync(dallavio, descripcion, Nothing)
        End Sub
        
        Public Overloads Sub TiposRemisionesAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.TiposRemisionesOperationCompleted Is Nothing) Then
                Me.TiposRemisionesOperationCompleted = AddressOf Me.OnTiposRemisionesOperationCompleted
            End If
            ' The argument order matches the blocking TiposRemisiones.
            Me.InvokeAsync("TiposRemisiones", New Object() {dallavio, descripcion}, Me.TiposRemisionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnTiposRemisionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.TiposRemisionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TiposRemisionesCompleted(Me, New TiposRemisionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tanques, Tanques_Inventario and Tanques_Foraneos take the same two inputs and return
        ''' Tanques arrays. They differ only in SOAPAction and wrapper element, so the method called
        ''' decides which server operation runs while the result shape stays the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tanques", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tanques(ByVal dallavio As Integer, ByVal descripcion As String) As Tanques()
            Dim results() As Object = Me.Invoke("Tanques", New Object() {dallavio, descripcion})
            ' A Nothing return stays Nothing.
            Return CType(results(0),Tanques())
        End Function
        
        Public Overloads Sub TanquesAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.TanquesAsync(dallavio, descripcion, Nothing)
        End Sub
        
        Public Overloads Sub TanquesAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.TanquesOperationCompleted Is Nothing) Then
                Me.TanquesOperationCompleted = AddressOf Me.OnTanquesOperationCompleted
            End If
            Me.InvokeAsync("Tanques", New Object() {dallavio, descripcion}, Me.TanquesOperationCompleted, userState)
        End Sub
        
        Private Sub OnTanquesOperationCompleted(ByVal arg As Object)
            If (Not (Me.TanquesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TanquesCompleted(Me, New TanquesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the same Tanques element type as Tanques. Only the operation name sent differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tanques_Inventario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tanques_Inventario(ByVal dallavio As Integer, ByVal descripcion As String) As Tanques()
            Dim results() As Object = Me.Invoke("Tanques_Inventario", New Object() {dallavio, descripcion})
            Return CType(results(0),Tanques())
        End Function
        
        Public Overloads Sub Tanques_InventarioAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.Tanques_InventarioAsync(dallavio, descripcion, Nothing)
        End Sub
        
        Public Overloads Sub Tanques_InventarioAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.Tanques_InventarioOperationCompleted Is Nothing) Then
                Me.Tanques_InventarioOperationCompleted = AddressOf Me.OnTanques_InventarioOperationCompleted
            End If
            ' The operation name string must match the method name Tanques_Inventario, underscore
            ' included.
            Me.InvokeAsync("Tanques_Inventario", New Object() {dallavio, descripcion}, Me.Tanques_InventarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnTanques_InventarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tanques_InventarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tanques_InventarioCompleted(Me, New Tanques_InventarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tanques_Nivel returns Graficas_Tanques instead of Tanques, although its inputs match the
        ''' other tank calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tanques_Nivel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tanques_Nivel(ByVal dallavio As Integer, ByVal descripcion As String) As Graficas_Tanques()
            Dim results() As Object = Me.Invoke("Tanques_Nivel", New Object() {dallavio, descripcion})
            ' The cast targets Graficas_Tanques(). Changing the return type requires changing this
            ' cast too, or an InvalidCastException is thrown at run time.
            Return CType(results(0),Graficas_Tanques())
        End Function
        
        Public Overloads Sub Tanques_NivelAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.Tanques_NivelAsync(dallavio, descripcion, Nothing)
        End Sub
        
        Public Overloads Sub Tanques_NivelAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.Tanques_NivelOperationCompleted Is Nothing) Then
                Me.Tanques_NivelOperationCompleted = AddressOf Me.OnTanques_NivelOperationCompleted
            End If
            Me.InvokeAsync("Tanques_Nivel", New Object() {dallavio, descripcion}, Me.Tanques_NivelOperationCompleted, userState)
        End Sub
        
        Private Sub OnTanques_NivelOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tanques_NivelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tanques_NivelCompleted(Me, New Tanques_NivelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same inputs and result type as Tanques but calls the Tanques_Foraneos operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tanques_Foraneos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tanques_Foraneos(ByVal dallavio As Integer, ByVal descripcion As String) As Tanques()
            Dim results() As Object = Me.Invoke("Tanques_Foraneos", New Object() {dallavio, descripcion})
            Return CType(results(0),Tanques())
        End Function
        
        Public Overloads Sub Tanques_ForaneosAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.Tanques_ForaneosAsync(dallavio, descripcion, Nothing)
        End Sub
        
        Public Overloads Sub Tanques_ForaneosAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.Tanques_ForaneosOperationCompleted Is Nothing) Then
                Me.Tanques_ForaneosOperationCompleted = AddressOf Me.OnTanques_ForaneosOperationCompleted
            End If
            ' The argument order is dallavio then descripcion, as in every two-argument call in
            ' this class.
            Me.InvokeAsync("Tanques_Foraneos", New Object() {dallavio, descripcion}, Me.Tanques_ForaneosOperationCompleted, userState)
        End Sub
        
        Private Sub OnTanques_ForaneosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tanques_ForaneosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tanques_ForaneosCompleted(Me, New Tanques_ForaneosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The function name is singular and the result type Vehiculos is plural. Invoke uses the
        ''' function name, so Vehiculo is the string that must match.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Vehiculo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Vehiculo(ByVal dallavio As Integer, ByVal descripcion As String) As Vehiculos()
            Dim results() As Object = Me.Invoke("Vehiculo", New Object() {dallavio, descripcion})
            ' A Nothing return stays Nothing, not an empty Vehiculos array.
            Return CType(results(0),Vehiculos())
        End Function
        
        Public Overloads Sub VehiculoAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.VehiculoAsync(dallavio, descripcion, Nothing)
        End Sub
        
        Public Overloads Sub VehiculoAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.VehiculoOperationCompleted Is Nothing) Then
                Me.VehiculoOperationCompleted = AddressOf Me.OnVehiculoOperationCompleted
            End If
            Me.InvokeAsync("Vehiculo", New Object() {dallavio, descripcion}, Me.VehiculoOperationCompleted, userState)
        End Sub
        
        Private Sub OnVehiculoOperationCompleted(ByVal arg As Object)
            If (Not (Me.VehiculoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VehiculoCompleted(Me, New VehiculoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nine parameters go out as elements in declared order: the id, two Date values and six
        ''' Integer filters. XmlSerializer writes Date values as xs:dateTime, so the time part
        ''' travels too, and each value's Kind affects whether an offset is written. Every Integer
        ''' filter is sent even when it is 0, so the client cannot leave a filter out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Salidas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Salidas(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer) As Salidas()
            ' Array order must match the parameter list exactly. TipoRemision at index 3 and
            ' tipocombustible at index 4 are both Integer, so swapping them would compile and
            ' serialize without complaint but ask the service for the wrong filters.
            Dim results() As Object = Me.Invoke("Salidas", New Object() {intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision})
            ' results(0) is cast to Salidas(), and a Nothing return stays Nothing.
            Return CType(results(0),Salidas())
        End Function
        
        Public Overloads Sub SalidasAsync(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer)
            ' Forwards all nine values plus Nothing as userState.
            Me.SalidasAsync(intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision, Nothing)
        End Sub
        
        Public Overloads Sub SalidasAsync(ByVal intDallavio As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal TipoRemision As Integer, ByVal tipocombustible As Integer, ByVal intcliente As Integer, ByVal intoperador As Integer, ByVal intvehiculo As Integer, ByVal estatus_remision As Integer, ByVal userState As Object)
            If (Me.SalidasOperationCompleted Is Nothing) Then
                Me.SalidasOperationCompleted = AddressOf Me.OnSalidasOperationCompleted
            End If
            ' Repeats the same nine-element array as Salidas. A change to the parameter list must
            ' be mirrored in both places.
            Me.InvokeAsync("Salidas", New Object() {intDallavio, fecha_inicial, fecha_final, TipoRemision, tipocombustible, intcliente, intoperador, intvehiculo, estatus_remision}, Me.SalidasOperationCompleted, userState)
        End Sub
        
        Private Sub OnSalidasOperationCompleted(ByVal arg As Object)
            If (Not (Me.SalidasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SalidasCompleted with the copied outcome, and only when a handler is
                ' attached.
                RaiseEvent SalidasCompleted(Me, New SalidasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
