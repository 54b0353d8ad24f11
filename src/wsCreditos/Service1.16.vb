' Implements the client side of a SOAP web service, giving each remote operation a blocking
' function, two asynchronous overloads and a private completion callback. A blocking function
' passes the operation name and an argument array to the base class's Invoke. Invoke sends a
' document-literal wrapped request and returns the deserialized response parts, and element 0 of
' those parts is the return value. The asynchronous path first stores a per-operation callback
' delegate in a field, then passes that delegate and the caller's userState to InvokeAsync. When
' the call ends, the callback raises the operation's Completed event with the results, error,
' cancellation flag and userState. Every conversion in the file is written as an explicit CType,
' even though Option Strict Off would allow implicit ones.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Long asynchronous overload. The five values are matched to the request elements by
        ''' position, so their order in the array must follow the service's parameter order. Passing
        ''' denominacion and cantidad the other way round would still compile, because both are
        ''' Decimal, but the service would receive the wrong values.
        ''' </summary>
        Public Overloads Sub Registro_Detalle_Desgloce_DenominacionesAsync(ByVal intID As Integer, ByVal denominacion As Decimal, ByVal cantidad As Decimal, ByVal total As Decimal, ByVal strTipo As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call only and then reused, so
            ' every pending call of this operation reports through the same callback.
            If (Me.Registro_Detalle_Desgloce_DenominacionesOperationCompleted Is Nothing) Then
                Me.Registro_Detalle_Desgloce_DenominacionesOperationCompleted = AddressOf Me.OnRegistro_Detalle_Desgloce_DenominacionesOperationCompleted
            End If
            ' InvokeAsync returns at once. The request runs in the background, and the stored
            ' delegate is later called on the synchronization context that was current when this
            ' call started, with userState carried through unchanged.
            Me.InvokeAsync("Registro_Detalle_Desgloce_Denominaciones", New Object() {intID, denominacion, cantidad, total, strTipo}, Me.Registro_Detalle_Desgloce_DenominacionesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback. The base class always passes an InvokeCompletedEventArgs as arg.
        ''' When no handler is attached, the results, including any Error, are discarded without
        ''' being looked at.
        ''' </summary>
        Private Sub OnRegistro_Detalle_Desgloce_DenominacionesOperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the delegate that VB generates behind the Completed
            ' event. It stays Nothing until a handler is added with AddHandler or a Handles
            ' clause.
            If (Not (Me.Registro_Detalle_Desgloce_DenominacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds all deserialized response parts, not just the return value. Error
                ' and Cancelled go to the typed event args alongside it, so a handler must check
                ' them before trusting the result.
                RaiseEvent Registro_Detalle_Desgloce_DenominacionesCompleted(Me, New Registro_Detalle_Desgloce_DenominacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base class reads this attribute from the method named in Invoke. Literal use with
        ''' Wrapped style means each parameter becomes a child element of a single element named
        ''' after the operation, in the namespace given here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Revision_Polizas_PorCapturar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Revision_Polizas_PorCapturar(ByVal strestacion As String) As String
            ' Invoke finds this method's metadata through the string, so the string must equal the
            ' method's own name. A single argument is still sent as a one-element array.
            Dim results() As Object = Me.Invoke("qrySIO8_Revision_Polizas_PorCapturar", New Object() {strestacion})
            ' results(0) has already been deserialized as the declared String return type, so the
            ' cast only changes the static type. A nil response value comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short overload. It passes Nothing as userState, which leaves a handler with no way to
        ''' tell this call apart from other pending calls of the same operation.
        ''' </summary>
        Public Overloads Sub qrySIO8_Revision_Polizas_PorCapturarAsync(ByVal strestacion As String)
            Me.qrySIO8_Revision_Polizas_PorCapturarAsync(strestacion, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO8_Revision_Polizas_PorCapturarAsync(ByVal strestacion As String, ByVal userState As Object)
            ' Same lazy creation of the delegate as in the other operations. The field is per
            ' operation, so each operation's completions reach only its own event.
            If (Me.qrySIO8_Revision_Polizas_PorCapturarOperationCompleted Is Nothing) Then
                Me.qrySIO8_Revision_Polizas_PorCapturarOperationCompleted = AddressOf Me.OnqrySIO8_Revision_Polizas_PorCapturarOperationCompleted
            End If
            ' The one-element array must match the single parameter of the synchronous function
            ' above, because the base class uses that method's metadata to build the request.
            Me.InvokeAsync("qrySIO8_Revision_Polizas_PorCapturar", New Object() {strestacion}, Me.qrySIO8_Revision_Polizas_PorCapturarOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO8_Revision_Polizas_PorCapturarOperationCompleted(ByVal arg As Object)
            ' Raising the event only when handlers exist also avoids building the typed event args
            ' for calls nobody listens to.
            If (Not (Me.qrySIO8_Revision_Polizas_PorCapturarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO8_Revision_Polizas_PorCapturarCompleted(Me, New qrySIO8_Revision_Polizas_PorCapturarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation has six parameters. Baja_Vale is the only Date among them, and
        ''' intzonavale is the only Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Upd_ValesxDevengar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Upd_ValesxDevengar(ByVal strEstacion As String, ByVal Baja_Vale As Date, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal intzonavale As Integer) As String
            ' Baja_Vale is serialized as an XML date-time, so its Kind decides what is written: a
            ' local value gets an offset, a UTC value gets a Z, and an unspecified value gets
            ' neither. Vale_Valor travels as text because it is declared as String.
            Dim results() As Object = Me.Invoke("qrySIO8_Upd_ValesxDevengar", New Object() {strEstacion, Baja_Vale, Vale_Estacion, Vale_Valor, Vale_Folio, intzonavale})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub qrySIO8_Upd_ValesxDevengarAsync(ByVal strEstacion As String, ByVal Baja_Vale As Date, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal intzonavale As Integer)
            ' Forwards to the long overload with Nothing as userState. The six values pass through
            ' in the same order.
            Me.qrySIO8_Upd_ValesxDevengarAsync(strEstacion, Baja_Vale, Vale_Estacion, Vale_Valor, Vale_Folio, intzonavale, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO8_Upd_ValesxDevengarAsync(ByVal strEstacion As String, ByVal Baja_Vale As Date, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal intzonavale As Integer, ByVal userState As Object)
            ' The delegate is assigned once and then reused by later calls of this operation.
            If (Me.qrySIO8_Upd_ValesxDevengarOperationCompleted Is Nothing) Then
                Me.qrySIO8_Upd_ValesxDevengarOperationCompleted = AddressOf Me.OnqrySIO8_Upd_ValesxDevengarOperationCompleted
            End If
            ' The argument array must list the same six values in the same order as the
            ' synchronous function, or the request elements will not line up with their names.
            Me.InvokeAsync("qrySIO8_Upd_ValesxDevengar", New Object() {strEstacion, Baja_Vale, Vale_Estacion, Vale_Valor, Vale_Folio, intzonavale}, Me.qrySIO8_Upd_ValesxDevengarOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO8_Upd_ValesxDevengarOperationCompleted(ByVal arg As Object)
            ' The handler field is checked before the cast, so arg is only read when somebody is
            ' listening.
            If (Not (Me.qrySIO8_Upd_ValesxDevengarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO8_Upd_ValesxDevengarCompleted(Me, New qrySIO8_Upd_ValesxDevengarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eight parameters. dblTransaccion is declared as String, so the transaction value is sent
        ''' as text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_App_ConsumosVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_App_ConsumosVales(ByVal strEstacion As String, ByVal dblTransaccion As String, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal datFechaHora As Date, ByVal strUsuario As String, ByVal strmaquina As String) As String
            ' Because Option Strict Off is set, a numeric value passed for dblTransaccion is
            ' converted to text implicitly using the current culture's number format. The text
            ' sent can therefore differ between machines with different locales.
            Dim results() As Object = Me.Invoke("qrySIO8_App_ConsumosVales", New Object() {strEstacion, dblTransaccion, Vale_Estacion, Vale_Valor, Vale_Folio, datFechaHora, strUsuario, strmaquina})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub qrySIO8_App_ConsumosValesAsync(ByVal strEstacion As String, ByVal dblTransaccion As String, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal datFechaHora As Date, ByVal strUsuario As String, ByVal strmaquina As String)
            ' Short overload, which supplies Nothing as userState.
            Me.qrySIO8_App_ConsumosValesAsync(strEstacion, dblTransaccion, Vale_Estacion, Vale_Valor, Vale_Folio, datFechaHora, strUsuario, strmaquina, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO8_App_ConsumosValesAsync(ByVal strEstacion As String, ByVal dblTransaccion As String, ByVal Vale_Estacion As String, ByVal Vale_Valor As String, ByVal Vale_Folio As String, ByVal datFechaHora As Date, ByVal strUsuario As String, ByVal strmaquina As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call of this operation.
            If (Me.qrySIO8_App_ConsumosValesOperationCompleted Is Nothing) Then
                Me.qrySIO8_App_ConsumosValesOperationCompleted = AddressOf Me.OnqrySIO8_App_ConsumosValesOperationCompleted
            End If
            Me.InvokeAsync("qrySIO8_App_ConsumosVales", New Object() {strEstacion, dblTransaccion, Vale_Estacion, Vale_Valor, Vale_Folio, datFechaHora, strUsuario, strmaquina}, Me.qrySIO8_App_ConsumosValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO8_App_ConsumosValesOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the outcome of this call is dropped.
            If (Not (Me.qrySIO8_App_ConsumosValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO8_App_ConsumosValesCompleted(Me, New qrySIO8_App_ConsumosValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three parameters: a String, an Integer period and a String identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Eliminar_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Eliminar_Poliza(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String) As String
            ' The String returned is the service's reply, passed back as is. The proxy does not
            ' interpret it.
            Dim results() As Object = Me.Invoke("Eliminar_Poliza", New Object() {Estacion, intPeriodo, strPoliza})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Eliminar_PolizaAsync(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String)
            ' Forwards to the long overload with Nothing as userState.
            Me.Eliminar_PolizaAsync(Estacion, intPeriodo, strPoliza, Nothing)
        End Sub
        
        Public Overloads Sub Eliminar_PolizaAsync(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal userState As Object)
            ' The callback is bound once per proxy instance and shared by all calls of this
            ' operation.
            If (Me.Eliminar_PolizaOperationCompleted Is Nothing) Then
                Me.Eliminar_PolizaOperationCompleted = AddressOf Me.OnEliminar_PolizaOperationCompleted
            End If
            Me.InvokeAsync("Eliminar_Poliza", New Object() {Estacion, intPeriodo, strPoliza}, Me.Eliminar_PolizaOperationCompleted, userState)
        End Sub
        
        Private Sub OnEliminar_PolizaOperationCompleted(ByVal arg As Object)
            ' The typed event args wraps the same four values as every other operation's callback.
            If (Not (Me.Eliminar_PolizaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Eliminar_PolizaCompleted(Me, New Eliminar_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes a single Integer argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Elimina_Nota_Marina", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Elimina_Nota_Marina(ByVal Nota As Integer) As String
            ' Nota is serialized as an integer element. A value of zero is still sent, because
            ' value types are never left out of the request.
            Dim results() As Object = Me.Invoke("Elimina_Nota_Marina", New Object() {Nota})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Elimina_Nota_MarinaAsync(ByVal Nota As Integer)
            ' Short overload, which supplies Nothing as userState.
            Me.Elimina_Nota_MarinaAsync(Nota, Nothing)
        End Sub
        
        Public Overloads Sub Elimina_Nota_MarinaAsync(ByVal Nota As Integer, ByVal userState As Object)
            If (Me.Elimina_Nota_MarinaOperationCompleted Is Nothing) Then
                Me.Elimina_Nota_MarinaOperationCompleted = AddressOf Me.OnElimina_Nota_MarinaOperationCompleted
            End If
            ' The one-element array mirrors the synchronous call above.
            Me.InvokeAsync("Elimina_Nota_Marina", New Object() {Nota}, Me.Elimina_Nota_MarinaOperationCompleted, userState)
        End Sub
        
        Private Sub OnElimina_Nota_MarinaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Elimina_Nota_MarinaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Elimina_Nota_MarinaCompleted(Me, New Elimina_Nota_MarinaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two parameters: a String and a Date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Transmitir_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Transmitir_Poliza(ByVal Estacion As String, ByVal Fecha_poliza As Date) As String
            ' Fecha_poliza is sent as a date-time value, not a date-only value, so the time part
            ' and Kind of the Date are included in the request.
            Dim results() As Object = Me.Invoke("Transmitir_Poliza", New Object() {Estacion, Fecha_poliza})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Transmitir_PolizaAsync(ByVal Estacion As String, ByVal Fecha_poliza As Date)
            ' Short overload, which passes Nothing as userState.
            Me.Transmitir_PolizaAsync(Estacion, Fecha_poliza, Nothing)
        End Sub
        
        Public Overloads Sub Transmitir_PolizaAsync(ByVal Estacion As String, ByVal Fecha_poliza As Date, ByVal userState As Object)
            If (Me.Transmitir_PolizaOperationCompleted Is Nothing) Then
                Me.Transmitir_PolizaOperationCompleted = AddressOf Me.OnTransmitir_PolizaOperationCompleted
            End If
            ' As with every async call, InvokeAsync returns before the service replies, and the
            ' result arrives only through the Completed event.
            Me.InvokeAsync("Transmitir_Poliza", New Object() {Estacion, Fecha_poliza}, Me.Transmitir_PolizaOperationCompleted, userState)
        End Sub
        
        Private Sub OnTransmitir_PolizaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Transmitir_PolizaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Transmitir_PolizaCompleted(Me, New Transmitir_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nine parameters, including two Decimal amounts, Cargos and Abonos.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Registro_Encabezado_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Registro_Encabezado_Poliza(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strDescripcion As String, ByVal Cargos As Decimal, ByVal Abonos As Decimal, ByVal strUsuario As String) As String
            ' Cargos and Abonos are written with invariant XML formatting, so the decimal
            ' separator is always a period whatever the client's locale. For example, 1500.75 goes
            ' out as the text 1500.75.
            Dim results() As Object = Me.Invoke("Registro_Encabezado_Poliza", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza, strFolioPoliza, strDescripcion, Cargos, Abonos, strUsuario})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Registro_Encabezado_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strDescripcion As String, ByVal Cargos As Decimal, ByVal Abonos As Decimal, ByVal strUsuario As String)
            ' Forwards all nine values with Nothing as userState.
            Me.Registro_Encabezado_PolizaAsync(strEstacion, fecha, strPoliza, strTipoPoliza, strFolioPoliza, strDescripcion, Cargos, Abonos, strUsuario, Nothing)
        End Sub
        
        Public Overloads Sub Registro_Encabezado_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strDescripcion As String, ByVal Cargos As Decimal, ByVal Abonos As Decimal, ByVal strUsuario As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and kept for later ones.
            If (Me.Registro_Encabezado_PolizaOperationCompleted Is Nothing) Then
                Me.Registro_Encabezado_PolizaOperationCompleted = AddressOf Me.OnRegistro_Encabezado_PolizaOperationCompleted
            End If
            Me.InvokeAsync("Registro_Encabezado_Poliza", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza, strFolioPoliza, strDescripcion, Cargos, Abonos, strUsuario}, Me.Registro_Encabezado_PolizaOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegistro_Encabezado_PolizaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Registro_Encabezado_PolizaCompletedEvent) Is Nothing) Then
                ' arg is cast without a check. The base class is the only caller of this delegate,
                ' and it always supplies InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Registro_Encabezado_PolizaCompleted(Me, New Registro_Encabezado_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Twelve parameters. intPartida and intCargo are both Integer, and dblImporte is Decimal.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Registro_Detalle_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Registro_Detalle_Poliza(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strcuenta As String, ByVal intPartida As Integer, ByVal strDescripcion As String, ByVal strReferencia As String, ByVal intCargo As Integer, ByVal dblImporte As Decimal, ByVal strTipoCodifi As String) As String
            ' Arguments are matched by position. Swapping intPartida and intCargo, or
            ' strDescripcion and strReferencia, would still compile but would send each value
            ' under the wrong element name.
            Dim results() As Object = Me.Invoke("Registro_Detalle_Poliza", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza, strFolioPoliza, strcuenta, intPartida, strDescripcion, strReferencia, intCargo, dblImporte, strTipoCodifi})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Registro_Detalle_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strcuenta As String, ByVal intPartida As Integer, ByVal strDescripcion As String, ByVal strReferencia As String, ByVal intCargo As Integer, ByVal dblImporte As Decimal, ByVal strTipoCodifi As String)
            ' Short overload. It passes all twelve values through, with Nothing as userState.
            Me.Registro_Detalle_PolizaAsync(strEstacion, fecha, strPoliza, strTipoPoliza, strFolioPoliza, strcuenta, intPartida, strDescripcion, strReferencia, intCargo, dblImporte, strTipoCodifi, Nothing)
        End Sub
        
        Public Overloads Sub Registro_Detalle_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strcuenta As String, ByVal intPartida As Integer, ByVal strDescripcion As String, ByVal strReferencia As String, ByVal intCargo As Integer, ByVal dblImporte As Decimal, ByVal strTipoCodifi As String, ByVal userState As Object)
            If (Me.Registro_Detalle_PolizaOperationCompleted Is Nothing) Then
                Me.Registro_Detalle_PolizaOperationCompleted = AddressOf Me.OnRegistro_Detalle_PolizaOperationCompleted
            End If
            ' This array must be kept in step with the one in the synchronous function whenever a
            ' parameter is added or reordered.
            Me.InvokeAsync("Registro_Detalle_Poliza", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza, strFolioPoliza, strcuenta, intPartida, strDescripcion, strReferencia, intCargo, dblImporte, strTipoCodifi}, Me.Registro_Detalle_PolizaOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegistro_Detalle_PolizaOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.Registro_Detalle_PolizaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Registro_Detalle_PolizaCompleted(Me, New Registro_Detalle_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four parameters, which are the same first four as in the header and detail operations
        ''' above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Registro_Enlace_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Registro_Enlace_Poliza(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String) As String
            ' The return String is passed back unchanged from the response.
            Dim results() As Object = Me.Invoke("Registro_Enlace_Poliza", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Registro_Enlace_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String)
            ' Short overload, which supplies Nothing as userState.
            Me.Registro_Enlace_PolizaAsync(strEstacion, fecha, strPoliza, strTipoPoliza, Nothing)
        End Sub
        
        Public Overloads Sub Registro_Enlace_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal userState As Object)
            ' The callback delegate is created lazily, like the other operations' callbacks.
            If (Me.Registro_Enlace_PolizaOperationCompleted Is Nothing) Then
                Me.Registro_Enlace_PolizaOperationCompleted = AddressOf Me.OnRegistro_Enlace_PolizaOperationCompleted
            End If
            Me.InvokeAsync("Registro_Enlace_Poliza", New Object() {strEstacion, fecha, strPoliza, strTipoPoliza}, Me.Registro_Enlace_PolizaOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegistro_Enlace_PolizaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Registro_Enlace_PolizaCompletedEvent) Is Nothing) Then
                ' arg carries the outcome of the Registro_Enlace_Poliza request only, because each
                ' operation has its own callback field.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Registro_Enlace_PolizaCompleted(Me, New Registro_Enlace_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the only operation here that returns an array. Each element is a
        ''' clsqrySIO_Rep_ComisionVales object built from a repeated element in the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_Rep_ComisionVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO_Rep_ComisionVales(ByVal datFechaIni As Date, ByVal datFechaFin As Date, ByVal strRFC As String, ByVal BaseDatos As String) As clsqrySIO_Rep_ComisionVales()
            ' The two dates are sent as date-time values in the order given here, start date
            ' first. strRFC and BaseDatos are sent as plain text.
            Dim results() As Object = Me.Invoke("qrySIO_Rep_ComisionVales", New Object() {datFechaIni, datFechaFin, strRFC, BaseDatos})
            ' The XmlSerializer has already built the typed array. A response with no items can
            ' come back as an empty array or as Nothing, so callers must handle both.
            Return CType(results(0),clsqrySIO_Rep_ComisionVales())
        End Function
        
        Public Overloads Sub qrySIO_Rep_ComisionValesAsync(ByVal datFechaIni As Date, ByVal datFechaFin As Date, ByVal strRFC As String, ByVal BaseDatos As String)
            ' Short overload, which passes Nothing as userState.
            Me.qrySIO_Rep_ComisionValesAsync(datFechaIni, datFechaFin, strRFC, BaseDatos, Nothing)
        End Sub
        
        Public Overloads Sub qrySIO_Rep_ComisionValesAsync(ByVal datFechaIni As Date, ByVal datFechaFin As Date, ByVal strRFC As String, ByVal BaseDatos As String, ByVal userState As Object)
            If (Me.qrySIO_Rep_ComisionValesOperationCompleted Is Nothing) Then
                Me.qrySIO_Rep_ComisionValesOperationCompleted = AddressOf Me.OnqrySIO_Rep_ComisionValesOperationCompleted
            End If
            ' The array returned by the service reaches the handler only through the Results
            ' carried by the event args.
            Me.InvokeAsync("qrySIO_Rep_ComisionVales", New Object() {datFechaIni, datFechaFin, strRFC, BaseDatos}, Me.qrySIO_Rep_ComisionValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnqrySIO_Rep_ComisionValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO_Rep_ComisionValesCompletedEvent) Is Nothing) Then
                ' The same cast and guard as in the other callbacks.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO_Rep_ComisionValesCompleted(Me, New qrySIO_Rep_ComisionValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call started with this userState. The base class then
        ''' completes that call with Cancelled set, so its Completed event still fires. Shadows
        ''' hides the base method only when it is called through a Service1 reference, and both
        ''' paths reach the same base logic.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose host is localhost and whose port is 1024 or
        ''' higher. For example, localhost on port 8080 gives True, while localhost on the default
        ''' HTTP port 80, or any other host on any port, gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the String.Empty instance return False before any Uri is built.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A string that cannot be parsed as an absolute URI, such as a relative path, makes
            ' this constructor throw UriFormatException instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port holds the explicit port, or the scheme's default port when none is given. An
            ' HTTP URL without a port therefore reports 80 and fails the test. The host is
            ' compared ordinally without regard to case, so LOCALHOST also matches.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
