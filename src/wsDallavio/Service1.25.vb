' Calls the operations of a SOAP web service over HTTP, mostly as pairs of one blocking function
' and an event-based asynchronous variant. A blocking call passes the operation name and an
' ordered argument array to Invoke, then casts the first returned value to that operation's array
' or string type. An asynchronous call builds its completion delegate once and stores it in a
' per-operation field. It passes that delegate to InvokeAsync, and when the reply arrives the
' matching private handler repacks the library's result into a typed event-args object and raises
' the operation's Completed event. The class derives from SoapHttpClientProtocol, so the endpoint
' address, timeout and credentials set on an instance apply to every operation here.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts a MarcasLlantas call without blocking, and the reply comes back through
        ''' OnMarcasLlantasOperationCompleted. InvokeAsync rejects a second call that passes the
        ''' same non-Nothing userState while the first is still pending. Callers with overlapping
        ''' requests therefore need a distinct token for each call.
        ''' </summary>
        Public Overloads Sub MarcasLlantasAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            ' The completion delegate is built on first use and kept in the field, so repeated
            ' calls reuse one delegate instead of allocating a new one each time.
            If (Me.MarcasLlantasOperationCompleted Is Nothing) Then
                Me.MarcasLlantasOperationCompleted = AddressOf Me.OnMarcasLlantasOperationCompleted
            End If
            ' Arguments travel by position, so dallavio must stay first and descripcion second to
            ' line up with the parameters of the operation named here.
            Me.InvokeAsync("MarcasLlantas", New Object() {dallavio, descripcion}, Me.MarcasLlantasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, on the synchronization context captured when the call
        ''' began, so a handler started from a UI thread can touch controls directly.
        ''' </summary>
        Private Sub OnMarcasLlantasOperationCompleted(ByVal arg As Object)
            ' MarcasLlantasCompletedEvent is the backing field Visual Basic creates for the
            ' MarcasLlantasCompleted event. It is Nothing while no handler is attached, so this
            ' check skips building event args that nobody would receive.
            If (Not (Me.MarcasLlantasCompletedEvent) Is Nothing) Then
                ' arg arrives typed as Object because the callback has the SendOrPostCallback
                ' shape. InvokeAsync hands over an InvokeCompletedEventArgs carrying the returned
                ' values, any exception, the cancel flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled call does not throw here. The exception travels in
                ' invokeArgs.Error and the flag in invokeArgs.Cancelled, so handlers must check
                ' both before using the results.
                RaiseEvent MarcasLlantasCompleted(Me, New MarcasLlantasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the wire format, and the first string is sent as the SOAPAction
        ''' header. Literal, wrapped style puts each argument in a child element named after its
        ''' parameter, inside an element named after the operation. Renaming a parameter therefore
        ''' changes the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryKMS_X_Estacion_TADS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryKMS_X_Estacion_TADS(ByVal descripcion As String) As String
            ' Invoke finds the method description by the name passed here, so it must stay
            ' identical to this function's own name. The call blocks until the reply arrives and
            ' raises an exception for a SOAP fault or a transport error.
            Dim results() As Object = Me.Invoke("qryKMS_X_Estacion_TADS", New Object() {descripcion})
            ' results(0) holds the operation's return value, and a reply value of Nothing comes
            ' back as Nothing rather than as an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the caller has no token of its own to tell this call's
        ''' completion apart from others.
        ''' </summary>
        Public Overloads Sub qryKMS_X_Estacion_TADSAsync(ByVal descripcion As String)
            Me.qryKMS_X_Estacion_TADSAsync(descripcion, Nothing)
        End Sub
        
        Public Overloads Sub qryKMS_X_Estacion_TADSAsync(ByVal descripcion As String, ByVal userState As Object)
            If (Me.qryKMS_X_Estacion_TADSOperationCompleted Is Nothing) Then
                Me.qryKMS_X_Estacion_TADSOperationCompleted = AddressOf Me.OnqryKMS_X_Estacion_TADSOperationCompleted
            End If
            Me.InvokeAsync("qryKMS_X_Estacion_TADS", New Object() {descripcion}, Me.qryKMS_X_Estacion_TADSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the whole raw results array, not results(0), into
        ''' qryKMS_X_Estacion_TADSCompletedEventArgs, and pulling the value out is left to that
        ''' class.
        ''' </summary>
        Private Sub OnqryKMS_X_Estacion_TADSOperationCompleted(ByVal arg As Object)
            If (Not (Me.qryKMS_X_Estacion_TADSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qryKMS_X_Estacion_TADSCompleted(Me, New qryKMS_X_Estacion_TADSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike qryKMS_X_Estacion_TADS, which sends only descripcion, this operation also sends
        ''' the Integer dallavio ahead of it and gets back an array of clsqryKMSPEMEX.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/KMSPEMEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KMSPEMEX(ByVal dallavio As Integer, ByVal descripcion As String) As clsqryKMSPEMEX()
            Dim results() As Object = Me.Invoke("KMSPEMEX", New Object() {dallavio, descripcion})
            ' CType on an array is a reference conversion. If the returned object were another
            ' array type this line would throw InvalidCastException, while a Nothing value passes
            ' through as Nothing, so callers should test for Nothing before looping.
            Return CType(results(0),clsqryKMSPEMEX())
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with Nothing for userState, so both overloads
        ''' end in the same InvokeAsync call.
        ''' </summary>
        Public Overloads Sub KMSPEMEXAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.KMSPEMEXAsync(dallavio, descripcion, Nothing)
        End Sub
        
        Public Overloads Sub KMSPEMEXAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.KMSPEMEXOperationCompleted Is Nothing) Then
                Me.KMSPEMEXOperationCompleted = AddressOf Me.OnKMSPEMEXOperationCompleted
            End If
            ' InvokeAsync returns at once, and the KMSPEMEX reply is not available until
            ' OnKMSPEMEXOperationCompleted runs. Code after this line must not expect it.
            Me.InvokeAsync("KMSPEMEX", New Object() {dallavio, descripcion}, Me.KMSPEMEXOperationCompleted, userState)
        End Sub
        
        Private Sub OnKMSPEMEXOperationCompleted(ByVal arg As Object)
            ' The field is read when the reply arrives, not when the call begins. Handlers
            ' attached after KMSPEMEXAsync was started but before it finishes still receive this
            ' event.
            If (Not (Me.KMSPEMEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent KMSPEMEXCompleted(Me, New KMSPEMEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Anios takes no arguments, and the function shares its name with its element type. The
        ''' CType target below is a type context, so it names the type Anios and is not a recursive
        ''' call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Anios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Anios() As Anios()
            ' New Object(-1) {} gives a zero-length array, because Visual Basic sizes arrays by
            ' upper bound. A bound of -1 means 0 elements, and a bound of 1 would mean 2.
            Dim results() As Object = Me.Invoke("Anios", New Object(-1) {})
            Return CType(results(0),Anios())
        End Function
        
        Public Overloads Sub AniosAsync()
            Me.AniosAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the same empty argument array as the blocking Anios, and only the way the reply is
        ''' delivered differs.
        ''' </summary>
        Public Overloads Sub AniosAsync(ByVal userState As Object)
            If (Me.AniosOperationCompleted Is Nothing) Then
                Me.AniosOperationCompleted = AddressOf Me.OnAniosOperationCompleted
            End If
            Me.InvokeAsync("Anios", New Object(-1) {}, Me.AniosOperationCompleted, userState)
        End Sub
        
        Private Sub OnAniosOperationCompleted(ByVal arg As Object)
            If (Not (Me.AniosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AniosCompleted(Me, New AniosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Dallavios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Dallavios() As Dallavios()
            ' Dallavios takes no arguments and returns the whole list the service sends back.
            Dim results() As Object = Me.Invoke("Dallavios", New Object(-1) {})
            ' The reply's first value is cast to Dallavios(), and as with the other array results
            ' a Nothing value passes through unchanged.
            Return CType(results(0),Dallavios())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState. Use the other overload when several Dallavios
        ''' requests may be pending at once and each needs its own token.
        ''' </summary>
        Public Overloads Sub DallaviosAsync()
            Me.DallaviosAsync(Nothing)
        End Sub
        
        Public Overloads Sub DallaviosAsync(ByVal userState As Object)
            If (Me.DallaviosOperationCompleted Is Nothing) Then
                Me.DallaviosOperationCompleted = AddressOf Me.OnDallaviosOperationCompleted
            End If
            Me.InvokeAsync("Dallavios", New Object(-1) {}, Me.DallaviosOperationCompleted, userState)
        End Sub
        
        Private Sub OnDallaviosOperationCompleted(ByVal arg As Object)
            If (Not (Me.DallaviosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The userState given to DallaviosAsync comes back unchanged in
                ' invokeArgs.UserState, which lets one handler match each reply to its request.
                RaiseEvent DallaviosCompleted(Me, New DallaviosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Permisos_Periodo_Cobranza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Permisos_Periodo_Cobranza(ByVal intDallavio As Integer, ByVal intanio As Integer) As PeriodoPermisos()
            ' intDallavio comes before intanio. Both are Integer, so a swap still compiles but
            ' sends the two values in each other's places.
            Dim results() As Object = Me.Invoke("Permisos_Periodo_Cobranza", New Object() {intDallavio, intanio})
            ' The result is cast to PeriodoPermisos(), an element type whose name differs from the
            ' operation's. Anios, Dallavios and Productos instead return types named like their
            ' operation.
            Return CType(results(0),PeriodoPermisos())
        End Function
        
        Public Overloads Sub Permisos_Periodo_CobranzaAsync(ByVal intDallavio As Integer, ByVal intanio As Integer)
            Me.Permisos_Periodo_CobranzaAsync(intDallavio, intanio, Nothing)
        End Sub
        
        ''' <summary>
        ''' The two Integers go into the array in the same order as in the blocking call, so both
        ''' paths send identical requests for identical inputs.
        ''' </summary>
        Public Overloads Sub Permisos_Periodo_CobranzaAsync(ByVal intDallavio As Integer, ByVal intanio As Integer, ByVal userState As Object)
            If (Me.Permisos_Periodo_CobranzaOperationCompleted Is Nothing) Then
                Me.Permisos_Periodo_CobranzaOperationCompleted = AddressOf Me.OnPermisos_Periodo_CobranzaOperationCompleted
            End If
            Me.InvokeAsync("Permisos_Periodo_Cobranza", New Object() {intDallavio, intanio}, Me.Permisos_Periodo_CobranzaOperationCompleted, userState)
        End Sub
        
        Private Sub OnPermisos_Periodo_CobranzaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Permisos_Periodo_CobranzaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Permisos_Periodo_CobranzaCompleted(Me, New Permisos_Periodo_CobranzaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lecturas sends a dallavio number, a garza number and a fecha Date. fecha is a value type
        ''' and cannot be Nothing: passing Nothing yields Date's default value, which is then sent
        ''' like any other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lecturas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lecturas(ByVal dallavio As Integer, ByVal garza As Integer, ByVal fecha As Date) As Lectura()
            Dim results() As Object = Me.Invoke("Lecturas", New Object() {dallavio, garza, fecha})
            ' Lectura() is also the result type of Lecturas_Inventario and Lecturas_anterior, so
            ' one routine can consume all three replies.
            Return CType(results(0),Lectura())
        End Function
        
        Public Overloads Sub LecturasAsync(ByVal dallavio As Integer, ByVal garza As Integer, ByVal fecha As Date)
            Me.LecturasAsync(dallavio, garza, fecha, Nothing)
        End Sub
        
        Public Overloads Sub LecturasAsync(ByVal dallavio As Integer, ByVal garza As Integer, ByVal fecha As Date, ByVal userState As Object)
            If (Me.LecturasOperationCompleted Is Nothing) Then
                Me.LecturasOperationCompleted = AddressOf Me.OnLecturasOperationCompleted
            End If
            Me.InvokeAsync("Lecturas", New Object() {dallavio, garza, fecha}, Me.LecturasOperationCompleted, userState)
        End Sub
        
        Private Sub OnLecturasOperationCompleted(ByVal arg As Object)
            ' This check runs for each reply. If every handler is removed before the reply
            ' arrives, the Lecturas result is silently discarded.
            If (Not (Me.LecturasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LecturasCompleted(Me, New LecturasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape and result type as Lecturas, but the second number is intTanque and the
        ''' operation name differs. When copying between these methods, change the SOAPAction
        ''' string, the Invoke name and the handler name together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lecturas_Inventario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lecturas_Inventario(ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal fecha As Date) As Lectura()
            Dim results() As Object = Me.Invoke("Lecturas_Inventario", New Object() {dallavio, intTanque, fecha})
            Return CType(results(0),Lectura())
        End Function
        
        Public Overloads Sub Lecturas_InventarioAsync(ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal fecha As Date)
            Me.Lecturas_InventarioAsync(dallavio, intTanque, fecha, Nothing)
        End Sub
        
        Public Overloads Sub Lecturas_InventarioAsync(ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal fecha As Date, ByVal userState As Object)
            If (Me.Lecturas_InventarioOperationCompleted Is Nothing) Then
                Me.Lecturas_InventarioOperationCompleted = AddressOf Me.OnLecturas_InventarioOperationCompleted
            End If
            Me.InvokeAsync("Lecturas_Inventario", New Object() {dallavio, intTanque, fecha}, Me.Lecturas_InventarioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler is private and is reached only through
        ''' Lecturas_InventarioOperationCompleted, which Lecturas_InventarioAsync points here.
        ''' </summary>
        Private Sub OnLecturas_InventarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.Lecturas_InventarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Lecturas_InventarioCompleted(Me, New Lecturas_InventarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lecturas_anterior takes exactly the parameters of Lecturas, so swapping one call for the
        ''' other compiles without complaint. Only the operation name tells the two requests apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lecturas_anterior", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lecturas_anterior(ByVal dallavio As Integer, ByVal garza As Integer, ByVal fecha As Date) As Lectura()
            Dim results() As Object = Me.Invoke("Lecturas_anterior", New Object() {dallavio, garza, fecha})
            Return CType(results(0),Lectura())
        End Function
        
        Public Overloads Sub Lecturas_anteriorAsync(ByVal dallavio As Integer, ByVal garza As Integer, ByVal fecha As Date)
            Me.Lecturas_anteriorAsync(dallavio, garza, fecha, Nothing)
        End Sub
        
        Public Overloads Sub Lecturas_anteriorAsync(ByVal dallavio As Integer, ByVal garza As Integer, ByVal fecha As Date, ByVal userState As Object)
            If (Me.Lecturas_anteriorOperationCompleted Is Nothing) Then
                Me.Lecturas_anteriorOperationCompleted = AddressOf Me.OnLecturas_anteriorOperationCompleted
            End If
            Me.InvokeAsync("Lecturas_anterior", New Object() {dallavio, garza, fecha}, Me.Lecturas_anteriorOperationCompleted, userState)
        End Sub
        
        Private Sub OnLecturas_anteriorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Lecturas_anteriorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Lecturas_anteriorCompleted(Me, New Lecturas_anteriorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Descripcion is capitalized here, while other operations use descripcion. The element
        ''' name comes from the parameter name and XML names are case-sensitive, so changing the
        ''' case changes the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rellenos_anterior", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Rellenos_anterior(ByVal dallavio As Integer, ByVal Descripcion As String, ByVal fecha As Date) As Rellenos()
            Dim results() As Object = Me.Invoke("Rellenos_anterior", New Object() {dallavio, Descripcion, fecha})
            Return CType(results(0),Rellenos())
        End Function
        
        Public Overloads Sub Rellenos_anteriorAsync(ByVal dallavio As Integer, ByVal Descripcion As String, ByVal fecha As Date)
            Me.Rellenos_anteriorAsync(dallavio, Descripcion, fecha, Nothing)
        End Sub
        
        Public Overloads Sub Rellenos_anteriorAsync(ByVal dallavio As Integer, ByVal Descripcion As String, ByVal fecha As Date, ByVal userState As Object)
            If (Me.Rellenos_anteriorOperationCompleted Is Nothing) Then
                Me.Rellenos_anteriorOperationCompleted = AddressOf Me.OnRellenos_anteriorOperationCompleted
            End If
            Me.InvokeAsync("Rellenos_anterior", New Object() {dallavio, Descripcion, fecha}, Me.Rellenos_anteriorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Cancelled is copied from invokeArgs, so a call stopped through CancelAsync with its
        ''' userState still raises Rellenos_anteriorCompleted, with the flag set.
        ''' </summary>
        Private Sub OnRellenos_anteriorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Rellenos_anteriorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Rellenos_anteriorCompleted(Me, New Rellenos_anteriorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only dallavio and fecha and returns ResumenMovimientos(), which is a different
        ''' element type from the Lectura() of the other Lecturas operations despite the shared name
        ''' prefix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lecturas_movimientos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lecturas_movimientos(ByVal dallavio As Integer, ByVal fecha As Date) As ResumenMovimientos()
            Dim results() As Object = Me.Invoke("Lecturas_movimientos", New Object() {dallavio, fecha})
            Return CType(results(0),ResumenMovimientos())
        End Function
        
        Public Overloads Sub Lecturas_movimientosAsync(ByVal dallavio As Integer, ByVal fecha As Date)
            Me.Lecturas_movimientosAsync(dallavio, fecha, Nothing)
        End Sub
        
        Public Overloads Sub Lecturas_movimientosAsync(ByVal dallavio As Integer, ByVal fecha As Date, ByVal userState As Object)
            If (Me.Lecturas_movimientosOperationCompleted Is Nothing) Then
                Me.Lecturas_movimientosOperationCompleted = AddressOf Me.OnLecturas_movimientosOperationCompleted
            End If
            Me.InvokeAsync("Lecturas_movimientos", New Object() {dallavio, fecha}, Me.Lecturas_movimientosOperationCompleted, userState)
        End Sub
        
        Private Sub OnLecturas_movimientosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Lecturas_movimientosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Lecturas_movimientosCompleted(Me, New Lecturas_movimientosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Productos, Productos_WEB and Productos_WEB_ALL all return Productos(), but only this one
        ''' also sends a descripcion text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Productos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Productos(ByVal dallavio As Integer, ByVal descripcion As String) As Productos()
            Dim results() As Object = Me.Invoke("Productos", New Object() {dallavio, descripcion})
            Return CType(results(0),Productos())
        End Function
        
        Public Overloads Sub ProductosAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            Me.ProductosAsync(dallavio, descripcion, Nothing)
        End Sub
        
        Public Overloads Sub ProductosAsync(ByVal dallavio As Integer, ByVal descripcion As String, ByVal userState As Object)
            If (Me.ProductosOperationCompleted Is Nothing) Then
                Me.ProductosOperationCompleted = AddressOf Me.OnProductosOperationCompleted
            End If
            Me.InvokeAsync("Productos", New Object() {dallavio, descripcion}, Me.ProductosOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductosCompleted(Me, New ProductosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Productos_WEB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Productos_WEB(ByVal intDallaVio As Integer, ByVal intcliente As Integer, ByVal intarea As Integer) As Productos()
            ' The order is intDallaVio, intcliente, intarea. All three are Integer, so the
            ' compiler cannot catch a swap.
            Dim results() As Object = Me.Invoke("Productos_WEB", New Object() {intDallaVio, intcliente, intarea})
            Return CType(results(0),Productos())
        End Function
        
        Public Overloads Sub Productos_WEBAsync(ByVal intDallaVio As Integer, ByVal intcliente As Integer, ByVal intarea As Integer)
            Me.Productos_WEBAsync(intDallaVio, intcliente, intarea, Nothing)
        End Sub
        
        Public Overloads Sub Productos_WEBAsync(ByVal intDallaVio As Integer, ByVal intcliente As Integer, ByVal intarea As Integer, ByVal userState As Object)
            If (Me.Productos_WEBOperationCompleted Is Nothing) Then
                Me.Productos_WEBOperationCompleted = AddressOf Me.OnProductos_WEBOperationCompleted
            End If
            ' Productos_WEB and Productos_WEB_ALL use separate delegate fields and separate
            ' events. A handler on one never sees the other's replies, even though both carry
            ' Productos().
            Me.InvokeAsync("Productos_WEB", New Object() {intDallaVio, intcliente, intarea}, Me.Productos_WEBOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductos_WEBOperationCompleted(ByVal arg As Object)
            If (Not (Me.Productos_WEBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Productos_WEBCompleted(Me, New Productos_WEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Productos_WEB_ALL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Productos_WEB_ALL(ByVal intDallaVio As Integer) As Productos()
            ' Only intDallaVio is sent, so the list is narrowed by nothing but that value.
            Dim results() As Object = Me.Invoke("Productos_WEB_ALL", New Object() {intDallaVio})
            Return CType(results(0),Productos())
        End Function
        
        Public Overloads Sub Productos_WEB_ALLAsync(ByVal intDallaVio As Integer)
            Me.Productos_WEB_ALLAsync(intDallaVio, Nothing)
        End Sub
        
        Public Overloads Sub Productos_WEB_ALLAsync(ByVal intDallaVio As Integer, ByVal userState As Object)
            If (Me.Productos_WEB_ALLOperationCompleted Is Nothing) Then
                Me.Productos_WEB_ALLOperationCompleted = AddressOf Me.OnProductos_WEB_ALLOperationCompleted
            End If
            Me.InvokeAsync("Productos_WEB_ALL", New Object() {intDallaVio}, Me.Productos_WEB_ALLOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductos_WEB_ALLOperationCompleted(ByVal arg As Object)
            If (Not (Me.Productos_WEB_ALLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Productos_WEB_ALLCompleted(Me, New Productos_WEB_ALLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TURNOS_ENTREGA_WEB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TURNOS_ENTREGA_WEB() As clsTurnosEntrega()
            ' Like Anios and Dallavios, this sends an empty argument array.
            Dim results() As Object = Me.Invoke("TURNOS_ENTREGA_WEB", New Object(-1) {})
            Return CType(results(0),clsTurnosEntrega())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, the same as the other parameterless Async overloads
        ''' do.
        ''' </summary>
        Public Overloads Sub TURNOS_ENTREGA_WEBAsync()
            Me.TURNOS_ENTREGA_WEBAsync(Nothing)
        End Sub
        
        Public Overloads Sub TURNOS_ENTREGA_WEBAsync(ByVal userState As Object)
            If (Me.TURNOS_ENTREGA_WEBOperationCompleted Is Nothing) Then
                Me.TURNOS_ENTREGA_WEBOperationCompleted = AddressOf Me.OnTURNOS_ENTREGA_WEBOperationCompleted
            End If
            ' No arguments are sent, so the userState token is the only thing that tells
            ' concurrent TURNOS_ENTREGA_WEB calls apart. Give each pending call its own token.
            Me.InvokeAsync("TURNOS_ENTREGA_WEB", New Object(-1) {}, Me.TURNOS_ENTREGA_WEBOperationCompleted, userState)
        End Sub
        
        Private Sub OnTURNOS_ENTREGA_WEBOperationCompleted(ByVal arg As Object)
            If (Not (Me.TURNOS_ENTREGA_WEBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TURNOS_ENTREGA_WEBCompleted(Me, New TURNOS_ENTREGA_WEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LetraFolio returns an array of LetraFolios even though it takes the same dallavio and
        ''' descripcion pair as KMSPEMEX and Productos.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LetraFolio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LetraFolio(ByVal dallavio As Integer, ByVal descripcion As String) As LetraFolios()
            ' Invoke is given "LetraFolio", matching this function's name rather than the plural
            ' LetraFolios type. The method description is looked up by that name alone.
            Dim results() As Object = Me.Invoke("LetraFolio", New Object() {dallavio, descripcion})
            Return CType(results(0),LetraFolios())
        End Function
        
        Public Overloads Sub LetraFolioAsync(ByVal dallavio As Integer, ByVal descripcion As String)
            ' Completes through the three-argument LetraFolioAsync with Nothing as userState, as
            ' the other short overloads do.
            Me.LetraFolioAsync(dallavio, descripcion, Nothing)
        End Sub
        
    End Class
    
End Namespace
