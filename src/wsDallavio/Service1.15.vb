' Client-side proxy methods that call a SOAP web service, grouped by operation: a synchronous
' function that sends the arguments and waits, two asynchronous overloads, and a private callback
' that re-raises the framework's completion data as a typed event. Each synchronous function
' passes an operation name and an object array to the inherited Invoke, which finds the proxy
' method with that name and serializes the array by position as that method's parameters.
' Asynchronous calls use InvokeAsync instead, caching a completion delegate in a per-operation
' field on first use. When a reply arrives, the callback raises the matching Completed event only
' if a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Receives the framework's InvokeCompletedEventArgs typed as Object and re-raises it as
        ''' GuardaOperadorCompleted, following the same shape as the other callbacks below.
        ''' </summary>
        Private Sub OnGuardaOperadorOperationCompleted(ByVal arg As Object)
            ' Tests the event's hidden backing field first, so no event-args object is built when
            ' nobody listens; in that case the reply is dropped without notice.
            If (Not (Me.GuardaOperadorCompletedEvent) Is Nothing) Then
                ' The framework hands InvokeCompletedEventArgs to callbacks given to InvokeAsync,
                ' so this cast holds for that route; any other argument type would throw
                ' InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged, so a handler can
                ' tell a failed, cancelled or overlapping call apart from a successful one.
                RaiseEvent GuardaOperadorCompleted(Me, New GuardaOperadorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first string becomes the SOAPAction header. Literal use with Wrapped style puts the
        ''' request in one GuardaPozo element whose children are named after this function's
        ''' parameters, so renaming a parameter changes what the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaPozo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaPozo(ByVal id As Integer, ByVal nombre As String, ByVal intcliente As Integer, ByVal valor As Double, ByVal comision As Double, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal activo As Integer, ByVal intarea As Integer) As String
            ' Invoke looks the method up by this string, which must match the function name, and
            ' pairs the array with its parameters by position. Example: swapping valor and
            ' comision compiles and sends each Double under the other's element.
            Dim results() As Object = Me.Invoke("GuardaPozo", New Object() {id, nombre, intcliente, valor, comision, dallavio, maquina, usuario, activo, intarea})
            ' Index 0 holds the return value, since there are no ByRef parameters. A SOAP fault is
            ' thrown as an exception by Invoke, so this line is never reached on failure.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completion event carries no caller value that could
        ''' separate two overlapping GuardaPozo calls.
        ''' </summary>
        Public Overloads Sub GuardaPozoAsync(ByVal id As Integer, ByVal nombre As String, ByVal intcliente As Integer, ByVal valor As Double, ByVal comision As Double, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal activo As Integer, ByVal intarea As Integer)
            Me.GuardaPozoAsync(id, nombre, intcliente, valor, comision, dallavio, maquina, usuario, activo, intarea, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the HTTP exchange runs in the background and its outcome arrives only
        ''' through GuardaPozoCompleted.
        ''' </summary>
        Public Overloads Sub GuardaPozoAsync(ByVal id As Integer, ByVal nombre As String, ByVal intcliente As Integer, ByVal valor As Double, ByVal comision As Double, ByVal dallavio As Integer, ByVal maquina As String, ByVal usuario As String, ByVal activo As Integer, ByVal intarea As Integer, ByVal userState As Object)
            ' Builds the callback delegate on first use and keeps it in the field, so later calls
            ' reuse one delegate instead of creating a new one each time.
            If (Me.GuardaPozoOperationCompleted Is Nothing) Then
                Me.GuardaPozoOperationCompleted = AddressOf Me.OnGuardaPozoOperationCompleted
            End If
            ' InvokeAsync also serializes against the GuardaPozo function's parameter list, so
            ' this array must keep exactly the same order as the one in GuardaPozo.
            Me.InvokeAsync("GuardaPozo", New Object() {id, nombre, intcliente, valor, comision, dallavio, maquina, usuario, activo, intarea}, Me.GuardaPozoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GuardaPozoAsync; reached only through the delegate cached in
        ''' GuardaPozoAsync.
        ''' </summary>
        Private Sub OnGuardaPozoOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is subscribed to GuardaPozoCompleted.
            If (Not (Me.GuardaPozoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaPozoCompleted(Me, New GuardaPozoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fourteen values are sent, twelve of them String, so their order here is the only thing
        ''' keeping each address field under its own element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaProveedor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaProveedor(ByVal id As Integer, ByVal nombre As String, ByVal calle As String, ByVal nointerior As String, ByVal noexterior As String, ByVal colonia As String, ByVal codigo_postal As String, ByVal municipio As String, ByVal estado As String, ByVal contacto As String, ByVal emial As String, ByVal intactivo As Integer, ByVal maquina As String, ByVal usuario As String) As String
            ' Example: passing calle and colonia the wrong way round compiles, because both are
            ' String, and the server receives the street value under the colonia element.
            Dim results() As Object = Me.Invoke("GuardaProveedor", New Object() {id, nombre, calle, nointerior, noexterior, colonia, codigo_postal, municipio, estado, contacto, emial, intactivo, maquina, usuario})
            ' A nil response element comes back as Nothing and stays Nothing through the String
            ' cast.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; completion is reported only through
        ''' GuardaProveedorCompleted.
        ''' </summary>
        Public Overloads Sub GuardaProveedorAsync(ByVal id As Integer, ByVal nombre As String, ByVal calle As String, ByVal nointerior As String, ByVal noexterior As String, ByVal colonia As String, ByVal codigo_postal As String, ByVal municipio As String, ByVal estado As String, ByVal contacto As String, ByVal emial As String, ByVal intactivo As Integer, ByVal maquina As String, ByVal usuario As String)
            Me.GuardaProveedorAsync(id, nombre, calle, nointerior, noexterior, colonia, codigo_postal, municipio, estado, contacto, emial, intactivo, maquina, usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fire-and-return overload; the caller's userState comes back unchanged in the completion
        ''' event args.
        ''' </summary>
        Public Overloads Sub GuardaProveedorAsync(ByVal id As Integer, ByVal nombre As String, ByVal calle As String, ByVal nointerior As String, ByVal noexterior As String, ByVal colonia As String, ByVal codigo_postal As String, ByVal municipio As String, ByVal estado As String, ByVal contacto As String, ByVal emial As String, ByVal intactivo As Integer, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused by every later
            ' GuardaProveedorAsync call.
            If (Me.GuardaProveedorOperationCompleted Is Nothing) Then
                Me.GuardaProveedorOperationCompleted = AddressOf Me.OnGuardaProveedorOperationCompleted
            End If
            ' Must list the same fourteen values in the same order as GuardaProveedor, since both
            ' are matched to that function's parameters.
            Me.InvokeAsync("GuardaProveedor", New Object() {id, nombre, calle, nointerior, noexterior, colonia, codigo_postal, municipio, estado, contacto, emial, intactivo, maquina, usuario}, Me.GuardaProveedorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the raw completion data into GuardaProveedorCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnGuardaProveedorOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the finished call's result and any error are discarded.
            If (Not (Me.GuardaProveedorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaProveedorCompleted(Me, New GuardaProveedorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns Object rather than String, so the response value is passed back uncast and the
        ''' caller must convert whatever type the serializer built.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Remision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modifica_Remision(ByVal intDallavio As Integer, ByVal intRemision As Integer, ByVal intLitros As Integer, ByVal maquina As String, ByVal usuario As String) As Object
            ' intDallavio, intRemision and intLitros are all Integer, so a swapped pair compiles
            ' and reaches the server under the wrong elements.
            Dim results() As Object = Me.Invoke("Modifica_Remision", New Object() {intDallavio, intRemision, intLitros, maquina, usuario})
            ' No cast is applied here; a fault from the server has already been thrown by Invoke
            ' before this line.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; the event args of overlapping calls then cannot be told
        ''' apart by state.
        ''' </summary>
        Public Overloads Sub Modifica_RemisionAsync(ByVal intDallavio As Integer, ByVal intRemision As Integer, ByVal intLitros As Integer, ByVal maquina As String, ByVal usuario As String)
            Me.Modifica_RemisionAsync(intDallavio, intRemision, intLitros, maquina, usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and returns; the result arrives through Modifica_RemisionCompleted.
        ''' </summary>
        Public Overloads Sub Modifica_RemisionAsync(ByVal intDallavio As Integer, ByVal intRemision As Integer, ByVal intLitros As Integer, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            ' Caches the callback delegate on the first asynchronous call.
            If (Me.Modifica_RemisionOperationCompleted Is Nothing) Then
                Me.Modifica_RemisionOperationCompleted = AddressOf Me.OnModifica_RemisionOperationCompleted
            End If
            ' The array order must match Modifica_Remision's parameter list, which is also used to
            ' serialize this call.
            Me.InvokeAsync("Modifica_Remision", New Object() {intDallavio, intRemision, intLitros, maquina, usuario}, Me.Modifica_RemisionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for Modifica_RemisionAsync.
        ''' </summary>
        Private Sub OnModifica_RemisionOperationCompleted(ByVal arg As Object)
            ' Builds event args only when a handler is attached.
            If (Not (Me.Modifica_RemisionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Modifica_RemisionCompleted(Me, New Modifica_RemisionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal style: the request is one Elimina_Nota element whose four children carry
        ''' this function's parameter names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Elimina_Nota", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Elimina_Nota(ByVal intDallavio As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal LF As String) As Object
            ' intDallavio, dblNota and intEstacion are all Integer. Their order in this array is
            ' the only thing keeping them under the right elements.
            Dim results() As Object = Me.Invoke("Elimina_Nota", New Object() {intDallavio, dblNota, intEstacion, LF})
            ' Returned uncast as Object; the caller decides how to interpret the response value.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Elimina_NotaAsync(ByVal intDallavio As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal LF As String)
            Me.Elimina_NotaAsync(intDallavio, dblNota, intEstacion, LF, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately; the outcome, including any error, is delivered through
        ''' Elimina_NotaCompleted.
        ''' </summary>
        Public Overloads Sub Elimina_NotaAsync(ByVal intDallavio As Integer, ByVal dblNota As Integer, ByVal intEstacion As Integer, ByVal LF As String, ByVal userState As Object)
            ' Creates the callback delegate once and reuses it afterwards.
            If (Me.Elimina_NotaOperationCompleted Is Nothing) Then
                Me.Elimina_NotaOperationCompleted = AddressOf Me.OnElimina_NotaOperationCompleted
            End If
            ' Same four values in the same order as Elimina_Nota, since both are serialized
            ' against that function's parameters.
            Me.InvokeAsync("Elimina_Nota", New Object() {intDallavio, dblNota, intEstacion, LF}, Me.Elimina_NotaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Elimina_NotaCompleted with the framework's results, error, cancellation flag and
        ''' user state.
        ''' </summary>
        Private Sub OnElimina_NotaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Elimina_NotaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Elimina_NotaCompleted(Me, New Elimina_NotaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares the exact parameter list of Modifica_Remision; only the operation name and
        ''' SOAPAction differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Desmarca_Remision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Desmarca_Remision(ByVal intDallavio As Integer, ByVal intRemision As Integer, ByVal intLitros As Integer, ByVal maquina As String, ByVal usuario As String) As Object
            ' Example: passing intLitros in the intRemision slot compiles, because both are
            ' Integer, and reaches the server as a remision number.
            Dim results() As Object = Me.Invoke("Desmarca_Remision", New Object() {intDallavio, intRemision, intLitros, maquina, usuario})
            ' Returned uncast as Object, like Modifica_Remision.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub Desmarca_RemisionAsync(ByVal intDallavio As Integer, ByVal intRemision As Integer, ByVal intLitros As Integer, ByVal maquina As String, ByVal usuario As String)
            Me.Desmarca_RemisionAsync(intDallavio, intRemision, intLitros, maquina, usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form; completion is reported through Desmarca_RemisionCompleted.
        ''' </summary>
        Public Overloads Sub Desmarca_RemisionAsync(ByVal intDallavio As Integer, ByVal intRemision As Integer, ByVal intLitros As Integer, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            ' The delegate is created on first use and kept for later calls.
            If (Me.Desmarca_RemisionOperationCompleted Is Nothing) Then
                Me.Desmarca_RemisionOperationCompleted = AddressOf Me.OnDesmarca_RemisionOperationCompleted
            End If
            ' Array order must match Desmarca_Remision's parameters.
            Me.InvokeAsync("Desmarca_Remision", New Object() {intDallavio, intRemision, intLitros, maquina, usuario}, Me.Desmarca_RemisionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for Desmarca_RemisionAsync.
        ''' </summary>
        Private Sub OnDesmarca_RemisionOperationCompleted(ByVal arg As Object)
            If (Not (Me.Desmarca_RemisionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Desmarca_RemisionCompleted(Me, New Desmarca_RemisionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a Date and a Double along with Integer and String values; the serializer writes
        ''' the Date as an XML dateTime value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaMantenimiento", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaMantenimiento(ByVal id As Integer, ByVal intDallavio As Integer, ByVal intUnidad As Integer, ByVal datFecha As Date, ByVal dblTotal As Double, ByVal strComentario As String, ByVal maquina As String, ByVal usuario As String, ByVal activo As Integer, ByVal strTipoMantenimiento As String, ByVal intcliente As Integer, ByVal strCliente As String) As String
            ' twelve values, four of them Integer (id, intDallavio, intUnidad, activo, plus
            ' intcliente). Their positions here must track the signature exactly.
            Dim results() As Object = Me.Invoke("GuardaMantenimiento", New Object() {id, intDallavio, intUnidad, datFecha, dblTotal, strComentario, maquina, usuario, activo, strTipoMantenimiento, intcliente, strCliente})
            ' The String reply comes from index 0; a SOAP fault has already been thrown by Invoke.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GuardaMantenimientoAsync(ByVal id As Integer, ByVal intDallavio As Integer, ByVal intUnidad As Integer, ByVal datFecha As Date, ByVal dblTotal As Double, ByVal strComentario As String, ByVal maquina As String, ByVal usuario As String, ByVal activo As Integer, ByVal strTipoMantenimiento As String, ByVal intcliente As Integer, ByVal strCliente As String)
            Me.GuardaMantenimientoAsync(id, intDallavio, intUnidad, datFecha, dblTotal, strComentario, maquina, usuario, activo, strTipoMantenimiento, intcliente, strCliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the result is delivered through GuardaMantenimientoCompleted.
        ''' </summary>
        Public Overloads Sub GuardaMantenimientoAsync(ByVal id As Integer, ByVal intDallavio As Integer, ByVal intUnidad As Integer, ByVal datFecha As Date, ByVal dblTotal As Double, ByVal strComentario As String, ByVal maquina As String, ByVal usuario As String, ByVal activo As Integer, ByVal strTipoMantenimiento As String, ByVal intcliente As Integer, ByVal strCliente As String, ByVal userState As Object)
            If (Me.GuardaMantenimientoOperationCompleted Is Nothing) Then
                Me.GuardaMantenimientoOperationCompleted = AddressOf Me.OnGuardaMantenimientoOperationCompleted
            End If
            ' Must keep the twelve values in the same order as GuardaMantenimiento.
            Me.InvokeAsync("GuardaMantenimiento", New Object() {id, intDallavio, intUnidad, datFecha, dblTotal, strComentario, maquina, usuario, activo, strTipoMantenimiento, intcliente, strCliente}, Me.GuardaMantenimientoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GuardaMantenimientoCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGuardaMantenimientoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaMantenimientoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaMantenimientoCompleted(Me, New GuardaMantenimientoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fifteen values; paterno, materno, nomina, rfc and curp are all String, so swapping any
        ''' two compiles and sends each under the other's element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaPersonal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaPersonal(ByVal id As Integer, ByVal nombre As String, ByVal paterno As String, ByVal materno As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal nomina As String, ByVal fecha_ingreso As Date, ByVal sueldo As Double, ByVal rfc As String, ByVal curp As String, ByVal intvehiculo As Integer, ByVal observacion As String, ByVal maquina As String, ByVal usuario As String) As String
            ' fecha_ingreso goes out as an XML dateTime and sueldo as an XML double; the other
            ' values go out in the order of the signature.
            Dim results() As Object = Me.Invoke("GuardaPersonal", New Object() {id, nombre, paterno, materno, activo, dallavio, nomina, fecha_ingreso, sueldo, rfc, curp, intvehiculo, observacion, maquina, usuario})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GuardaPersonalAsync(ByVal id As Integer, ByVal nombre As String, ByVal paterno As String, ByVal materno As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal nomina As String, ByVal fecha_ingreso As Date, ByVal sueldo As Double, ByVal rfc As String, ByVal curp As String, ByVal intvehiculo As Integer, ByVal observacion As String, ByVal maquina As String, ByVal usuario As String)
            Me.GuardaPersonalAsync(id, nombre, paterno, materno, activo, dallavio, nomina, fecha_ingreso, sueldo, rfc, curp, intvehiculo, observacion, maquina, usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form; completion arrives through GuardaPersonalCompleted.
        ''' </summary>
        Public Overloads Sub GuardaPersonalAsync(ByVal id As Integer, ByVal nombre As String, ByVal paterno As String, ByVal materno As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal nomina As String, ByVal fecha_ingreso As Date, ByVal sueldo As Double, ByVal rfc As String, ByVal curp As String, ByVal intvehiculo As Integer, ByVal observacion As String, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            If (Me.GuardaPersonalOperationCompleted Is Nothing) Then
                Me.GuardaPersonalOperationCompleted = AddressOf Me.OnGuardaPersonalOperationCompleted
            End If
            ' Same fifteen values in the same order as GuardaPersonal.
            Me.InvokeAsync("GuardaPersonal", New Object() {id, nombre, paterno, materno, activo, dallavio, nomina, fecha_ingreso, sueldo, rfc, curp, intvehiculo, observacion, maquina, usuario}, Me.GuardaPersonalOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaPersonalOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaPersonalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaPersonalCompleted(Me, New GuardaPersonalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' usuario and usuario_session, and nombre and nombre_usuario, are same-typed pairs, so a
        ''' swap between them compiles and changes which element each value reaches.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaUsuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaUsuario(ByVal id As Integer, ByVal nombre As String, ByVal usuario As String, ByVal contrasena As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal nombre_usuario As String, ByVal datfecha As Date, ByVal usuario_session As String, ByVal maquina_session As String, ByVal idgrupo As Integer) As String
            ' Eleven values in signature order, matched by position to this function's parameters.
            Dim results() As Object = Me.Invoke("GuardaUsuario", New Object() {id, nombre, usuario, contrasena, activo, dallavio, nombre_usuario, datfecha, usuario_session, maquina_session, idgrupo})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GuardaUsuarioAsync(ByVal id As Integer, ByVal nombre As String, ByVal usuario As String, ByVal contrasena As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal nombre_usuario As String, ByVal datfecha As Date, ByVal usuario_session As String, ByVal maquina_session As String, ByVal idgrupo As Integer)
            Me.GuardaUsuarioAsync(id, nombre, usuario, contrasena, activo, dallavio, nombre_usuario, datfecha, usuario_session, maquina_session, idgrupo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the result is delivered through GuardaUsuarioCompleted.
        ''' </summary>
        Public Overloads Sub GuardaUsuarioAsync(ByVal id As Integer, ByVal nombre As String, ByVal usuario As String, ByVal contrasena As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal nombre_usuario As String, ByVal datfecha As Date, ByVal usuario_session As String, ByVal maquina_session As String, ByVal idgrupo As Integer, ByVal userState As Object)
            If (Me.GuardaUsuarioOperationCompleted Is Nothing) Then
                Me.GuardaUsuarioOperationCompleted = AddressOf Me.OnGuardaUsuarioOperationCompleted
            End If
            ' Must keep the same order as GuardaUsuario.
            Me.InvokeAsync("GuardaUsuario", New Object() {id, nombre, usuario, contrasena, activo, dallavio, nombre_usuario, datfecha, usuario_session, maquina_session, idgrupo}, Me.GuardaUsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaUsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaUsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaUsuarioCompleted(Me, New GuardaUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seventeen values; intLlanta is declared String here, so what the request sends under it
        ''' follows that declaration.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaLlanta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaLlanta(ByVal intDallavio As Integer, ByVal intLlanta As String, ByVal intModelo As Integer, ByVal intMarca As Integer, ByVal intMedida As Integer, ByVal intEstatus As Integer, ByVal strDescripcion As String, ByVal intKm As Integer, ByVal strserie As String, ByVal dblProfundidad As Double, ByVal strobservacion As String, ByVal intCosto As Integer, ByVal datFechaRegistro As Date, ByVal activo As Integer, ByVal unidades As Integer, ByVal maquina As String, ByVal usuario As String) As String
            ' Order must match the signature exactly; eight Integer values sit in it, and any two
            ' of them can be swapped without a compile error.
            Dim results() As Object = Me.Invoke("GuardaLlanta", New Object() {intDallavio, intLlanta, intModelo, intMarca, intMedida, intEstatus, strDescripcion, intKm, strserie, dblProfundidad, strobservacion, intCosto, datFechaRegistro, activo, unidades, maquina, usuario})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GuardaLlantaAsync(ByVal intDallavio As Integer, ByVal intLlanta As String, ByVal intModelo As Integer, ByVal intMarca As Integer, ByVal intMedida As Integer, ByVal intEstatus As Integer, ByVal strDescripcion As String, ByVal intKm As Integer, ByVal strserie As String, ByVal dblProfundidad As Double, ByVal strobservacion As String, ByVal intCosto As Integer, ByVal datFechaRegistro As Date, ByVal activo As Integer, ByVal unidades As Integer, ByVal maquina As String, ByVal usuario As String)
            Me.GuardaLlantaAsync(intDallavio, intLlanta, intModelo, intMarca, intMedida, intEstatus, strDescripcion, intKm, strserie, dblProfundidad, strobservacion, intCosto, datFechaRegistro, activo, unidades, maquina, usuario, Nothing)
        End Sub
        
        Public Overloads Sub GuardaLlantaAsync(ByVal intDallavio As Integer, ByVal intLlanta As String, ByVal intModelo As Integer, ByVal intMarca As Integer, ByVal intMedida As Integer, ByVal intEstatus As Integer, ByVal strDescripcion As String, ByVal intKm As Integer, ByVal strserie As String, ByVal dblProfundidad As Double, ByVal strobservacion As String, ByVal intCosto As Integer, ByVal datFechaRegistro As Date, ByVal activo As Integer, ByVal unidades As Integer, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            If (Me.GuardaLlantaOperationCompleted Is Nothing) Then
                Me.GuardaLlantaOperationCompleted = AddressOf Me.OnGuardaLlantaOperationCompleted
            End If
            ' Same seventeen values in the same order as GuardaLlanta.
            Me.InvokeAsync("GuardaLlanta", New Object() {intDallavio, intLlanta, intModelo, intMarca, intMedida, intEstatus, strDescripcion, intKm, strserie, dblProfundidad, strobservacion, intCosto, datFechaRegistro, activo, unidades, maquina, usuario}, Me.GuardaLlantaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GuardaLlantaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGuardaLlantaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaLlantaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaLlantaCompleted(Me, New GuardaLlantaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A three-value query; the request element and its children follow this function's name
        ''' and parameter names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Verifica_fecha_movimiento_llanta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Verifica_fecha_movimiento_llanta(ByVal intDallavio As Integer, ByVal fecha As Date, ByVal intllanta As Integer) As String
            ' The three values must stay in this order. intDallavio and intllanta are both Integer
            ' and would compile swapped.
            Dim results() As Object = Me.Invoke("Verifica_fecha_movimiento_llanta", New Object() {intDallavio, fecha, intllanta})
            ' The server's String reply from index 0; Nothing if the element came back nil.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Verifica_fecha_movimiento_llantaAsync(ByVal intDallavio As Integer, ByVal fecha As Date, ByVal intllanta As Integer)
            Me.Verifica_fecha_movimiento_llantaAsync(intDallavio, fecha, intllanta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the answer arrives through Verifica_fecha_movimiento_llantaCompleted.
        ''' </summary>
        Public Overloads Sub Verifica_fecha_movimiento_llantaAsync(ByVal intDallavio As Integer, ByVal fecha As Date, ByVal intllanta As Integer, ByVal userState As Object)
            If (Me.Verifica_fecha_movimiento_llantaOperationCompleted Is Nothing) Then
                Me.Verifica_fecha_movimiento_llantaOperationCompleted = AddressOf Me.OnVerifica_fecha_movimiento_llantaOperationCompleted
            End If
            ' Same three values in the same order as the synchronous function.
            Me.InvokeAsync("Verifica_fecha_movimiento_llanta", New Object() {intDallavio, fecha, intllanta}, Me.Verifica_fecha_movimiento_llantaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for Verifica_fecha_movimiento_llantaAsync.
        ''' </summary>
        Private Sub OnVerifica_fecha_movimiento_llantaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Verifica_fecha_movimiento_llantaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Verifica_fecha_movimiento_llantaCompleted(Me, New Verifica_fecha_movimiento_llantaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a series string between two Integer values; the order of those three values is all
        ''' that separates the two Integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Verifica_Serie", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Verifica_Serie(ByVal intDallavio As Integer, ByVal serie As String, ByVal intllanta As Integer) As String
            ' serie sits between the two Integer values; putting intllanta first would compile and
            ' send it under the intDallavio element.
            Dim results() As Object = Me.Invoke("Verifica_Serie", New Object() {intDallavio, serie, intllanta})
            ' The String reply from index 0; a SOAP fault is thrown by Invoke before this line.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
