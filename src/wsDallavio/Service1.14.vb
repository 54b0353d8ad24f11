' Exposes a set of remote SOAP operations (GuardaClienteAreasV9, GuardaCliente and its _V2 to _V4
' variants, GuardaPedido and GuardaOperador) as ordinary methods on a client proxy class. For each
' operation, a synchronous function packs its arguments into an Object array in declaration order
' and passes it to the inherited Invoke, which blocks until the reply arrives. A pair of Async
' overloads passes the same array to InvokeAsync and returns at once. Completion then goes through
' a per-operation callback delegate created on first use, then a private handler that wraps the
' outcome in an operation-specific event-args object and raises the matching Completed event.
' Option Strict Off lets untyped reply objects be returned or converted without explicit
' narrowing.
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
        
        '''<remarks/>
        Public Overloads Sub GuardaClienteAreasV9Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String, ByVal DescuentoGasolina As Decimal, ByVal CreditoSucursal As Decimal, ByVal premium As Integer, ByVal magna As Integer, ByVal diesel As Integer, ByVal marino As Integer, ByVal Latitud As String, ByVal Longitud As String)
            ' Convenience overload that forwards all 57 values unchanged and supplies Nothing as
            ' userState, so the completion event reports no caller token; use the other overload
            ' when several calls of this operation may be outstanding and must be told apart.
            Me.GuardaClienteAreasV9Async(intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC, DescuentoGasolina, CreditoSucursal, premium, magna, diesel, marino, Latitud, Longitud, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaClienteAreasV9Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String, ByVal DescuentoGasolina As Decimal, ByVal CreditoSucursal As Decimal, ByVal premium As Integer, ByVal magna As Integer, ByVal diesel As Integer, ByVal marino As Integer, ByVal Latitud As String, ByVal Longitud As String, ByVal userState As Object)
            ' The callback delegate is built only once per proxy instance and reused by every
            ' later call of this operation. Without this check a Nothing delegate would be passed
            ' to InvokeAsync and no completion handler would run.
            If (Me.GuardaClienteAreasV9OperationCompleted Is Nothing) Then
                ' Binds the delegate to the private handler below, which turns the raw completion
                ' argument into the typed GuardaClienteAreasV9Completed event.
                Me.GuardaClienteAreasV9OperationCompleted = AddressOf Me.OnGuardaClienteAreasV9OperationCompleted
            End If
            ' The 57 values must stay in the same order as the operation's parameter list. The
            ' SOAP layer matches array elements to parameter names by position, so swapping two
            ' entries of the same type (for example Latitud and Longitud) would send each value
            ' under the other's element name without any error. InvokeAsync returns immediately,
            ' and the reply or failure arrives later through the delegate along with userState.
            Me.InvokeAsync("GuardaClienteAreasV9", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC, DescuentoGasolina, CreditoSucursal, premium, magna, diesel, marino, Latitud, Longitud}, Me.GuardaClienteAreasV9OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call finishes, whether it succeeded, failed or was cancelled.
        ''' arg is the completion object that InvokeAsync passes to its callback.
        ''' </summary>
        Private Sub OnGuardaClienteAreasV9OperationCompleted(ByVal arg As Object)
            ' Reads the event's hidden backing field that Visual Basic creates for every event.
            ' With no subscribers, the handler returns without allocating event args, and the
            ' reply is simply discarded.
            If (Not (Me.GuardaClienteAreasV9CompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always reports completion with an
                ' InvokeCompletedEventArgs instance. Any other argument type would make CType
                ' throw here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through unchanged. A server fault
                ' or transport failure therefore reaches subscribers as Error instead of being
                ' thrown on this thread.
                RaiseEvent GuardaClienteAreasV9Completed(Me, New GuardaClienteAreasV9CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaCliente(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal dblSolicitud As Integer, ByVal dblCreditoAutoriz As Integer, ByVal intCondCredito As Integer, ByVal intGrupoCte As Integer, ByVal strNombre As String, ByVal strRFC As String, ByVal intEstatus As Integer, ByVal intZona As Integer, ByVal strUsuario As String, ByVal strMaquina As String, ByVal intAutoConsumo As Integer) As Object
            ' Invoke serializes the 14 arguments as a wrapped document-literal request under the
            ' action declared in the attribute above. It blocks until the response is parsed, and
            ' a SOAP fault or network failure is thrown from this call.
            Dim results() As Object = Me.Invoke("GuardaCliente", New Object() {intDallavio, intTipoCte, lngCliente, dblSolicitud, dblCreditoAutoriz, intCondCredito, intGrupoCte, strNombre, strRFC, intEstatus, intZona, strUsuario, strMaquina, intAutoConsumo})
            ' Element zero of the results array is the operation's return value. It is handed back
            ' as Object without conversion, so callers must cast it themselves and should expect
            ' whatever type the response deserialized to.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaClienteAsync(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal dblSolicitud As Integer, ByVal dblCreditoAutoriz As Integer, ByVal intCondCredito As Integer, ByVal intGrupoCte As Integer, ByVal strNombre As String, ByVal strRFC As String, ByVal intEstatus As Integer, ByVal intZona As Integer, ByVal strUsuario As String, ByVal strMaquina As String, ByVal intAutoConsumo As Integer)
            ' Forwards the 14 values with a Nothing userState. The completion event then carries
            ' no token identifying which of several concurrent GuardaCliente calls finished.
            Me.GuardaClienteAsync(intDallavio, intTipoCte, lngCliente, dblSolicitud, dblCreditoAutoriz, intCondCredito, intGrupoCte, strNombre, strRFC, intEstatus, intZona, strUsuario, strMaquina, intAutoConsumo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaClienteAsync(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal dblSolicitud As Integer, ByVal dblCreditoAutoriz As Integer, ByVal intCondCredito As Integer, ByVal intGrupoCte As Integer, ByVal strNombre As String, ByVal strRFC As String, ByVal intEstatus As Integer, ByVal intZona As Integer, ByVal strUsuario As String, ByVal strMaquina As String, ByVal intAutoConsumo As Integer, ByVal userState As Object)
            ' Lazily creates the shared completion delegate for GuardaCliente, so repeated async
            ' calls on one proxy do not allocate a new delegate each time.
            If (Me.GuardaClienteOperationCompleted Is Nothing) Then
                ' Points completion at OnGuardaClienteOperationCompleted, which raises
                ' GuardaClienteCompleted.
                Me.GuardaClienteOperationCompleted = AddressOf Me.OnGuardaClienteOperationCompleted
            End If
            ' The array order mirrors the synchronous GuardaCliente signature above; the two must
            ' change together, or values will be serialized under the wrong element names. A
            ' userState already in use by a pending call on this proxy is rejected by InvokeAsync.
            Me.InvokeAsync("GuardaCliente", New Object() {intDallavio, intTipoCte, lngCliente, dblSolicitud, dblCreditoAutoriz, intCondCredito, intGrupoCte, strNombre, strRFC, intEstatus, intZona, strUsuario, strMaquina, intAutoConsumo}, Me.GuardaClienteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GuardaCliente. Like the other handlers, it runs through the
        ''' synchronization context that was current when the call started, so in a UI application
        ''' subscribers run on the thread that made the call.
        ''' </summary>
        Private Sub OnGuardaClienteOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is attached to GuardaClienteCompleted.
            If (Not (Me.GuardaClienteCompletedEvent) Is Nothing) Then
                ' The completion argument arrives typed as Object and is narrowed to the concrete
                ' args type that InvokeAsync always supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized reply. Error and Cancelled must be checked before
                ' reading it, because on failure no usable reply exists.
                RaiseEvent GuardaClienteCompleted(Me, New GuardaClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaPedido", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaPedido(ByVal intDallavio As Integer, ByVal intCliente As Integer, ByVal intArea As Integer, ByVal strDomicilioEntrega As String, ByVal datFechaSolicitadaEntrega As Date, ByVal intProducto As Integer, ByVal intLitros As Decimal, ByVal intEstatus As Integer, ByVal datFechaEntrega As Date, ByVal strComentario As String, ByVal strUsuario As String, ByVal turno As String) As Object
            ' Sends 12 values. The two Date parameters are value types, so they can never be
            ' omitted; a caller with no real date still sends some Date value, such as
            ' Date.MinValue if left at its default.
            Dim results() As Object = Me.Invoke("GuardaPedido", New Object() {intDallavio, intCliente, intArea, strDomicilioEntrega, datFechaSolicitadaEntrega, intProducto, intLitros, intEstatus, datFechaEntrega, strComentario, strUsuario, turno})
            ' Returns the first reply element as Object, matching GuardaCliente; no conversion
            ' happens here.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaPedidoAsync(ByVal intDallavio As Integer, ByVal intCliente As Integer, ByVal intArea As Integer, ByVal strDomicilioEntrega As String, ByVal datFechaSolicitadaEntrega As Date, ByVal intProducto As Integer, ByVal intLitros As Decimal, ByVal intEstatus As Integer, ByVal datFechaEntrega As Date, ByVal strComentario As String, ByVal strUsuario As String, ByVal turno As String)
            ' Same forwarding pattern: the 12 order fields go through untouched and userState
            ' becomes Nothing.
            Me.GuardaPedidoAsync(intDallavio, intCliente, intArea, strDomicilioEntrega, datFechaSolicitadaEntrega, intProducto, intLitros, intEstatus, datFechaEntrega, strComentario, strUsuario, turno, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaPedidoAsync(ByVal intDallavio As Integer, ByVal intCliente As Integer, ByVal intArea As Integer, ByVal strDomicilioEntrega As String, ByVal datFechaSolicitadaEntrega As Date, ByVal intProducto As Integer, ByVal intLitros As Decimal, ByVal intEstatus As Integer, ByVal datFechaEntrega As Date, ByVal strComentario As String, ByVal strUsuario As String, ByVal turno As String, ByVal userState As Object)
            ' Creates the GuardaPedido completion delegate only on the first async call and keeps
            ' it for all later ones.
            If (Me.GuardaPedidoOperationCompleted Is Nothing) Then
                ' Routes completion to OnGuardaPedidoOperationCompleted.
                Me.GuardaPedidoOperationCompleted = AddressOf Me.OnGuardaPedidoOperationCompleted
            End If
            ' Keep this array identical in order to the one in GuardaPedido. The request is built
            ' from position, not from the argument names written here.
            Me.InvokeAsync("GuardaPedido", New Object() {intDallavio, intCliente, intArea, strDomicilioEntrega, datFechaSolicitadaEntrega, intProducto, intLitros, intEstatus, datFechaEntrega, strComentario, strUsuario, turno}, Me.GuardaPedidoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the raw completion of a GuardaPedido call into the GuardaPedidoCompleted event.
        ''' </summary>
        Private Sub OnGuardaPedidoOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event args are created and the result is dropped.
            If (Not (Me.GuardaPedidoCompletedEvent) Is Nothing) Then
                ' Safe to narrow because InvokeAsync supplies this concrete type to the callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all four completion facts unchanged, including the userState given to
                ' GuardaPedidoAsync, or Nothing from the shorter overload.
                RaiseEvent GuardaPedidoCompleted(Me, New GuardaPedidoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaCliente_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaCliente_V2(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal dblSolicitud As Integer, ByVal dblCreditoAutoriz As Integer, ByVal intCondCredito As Integer, ByVal intGrupoCte As Integer, ByVal strNombre As String, ByVal strRFC As String, ByVal intEstatus As Integer, ByVal intZona As Integer, ByVal strUsuario As String, ByVal strMaquina As String, ByVal intAutoConsumo As Integer, ByVal dblconsumoAproximado As Decimal, ByVal strTipoCliente As String) As Object
            ' _V2 sends the same 14 leading values as GuardaCliente, in the same order, and
            ' appends dblconsumoAproximado and strTipoCliente for 16 in total. It targets its own
            ' SOAP action, so it does not reach the GuardaCliente operation.
            Dim results() As Object = Me.Invoke("GuardaCliente_V2", New Object() {intDallavio, intTipoCte, lngCliente, dblSolicitud, dblCreditoAutoriz, intCondCredito, intGrupoCte, strNombre, strRFC, intEstatus, intZona, strUsuario, strMaquina, intAutoConsumo, dblconsumoAproximado, strTipoCliente})
            ' Result handling matches GuardaCliente: element zero is returned as Object.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaCliente_V2Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal dblSolicitud As Integer, ByVal dblCreditoAutoriz As Integer, ByVal intCondCredito As Integer, ByVal intGrupoCte As Integer, ByVal strNombre As String, ByVal strRFC As String, ByVal intEstatus As Integer, ByVal intZona As Integer, ByVal strUsuario As String, ByVal strMaquina As String, ByVal intAutoConsumo As Integer, ByVal dblconsumoAproximado As Decimal, ByVal strTipoCliente As String)
            ' Forwards 16 values plus a Nothing userState.
            Me.GuardaCliente_V2Async(intDallavio, intTipoCte, lngCliente, dblSolicitud, dblCreditoAutoriz, intCondCredito, intGrupoCte, strNombre, strRFC, intEstatus, intZona, strUsuario, strMaquina, intAutoConsumo, dblconsumoAproximado, strTipoCliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaCliente_V2Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal dblSolicitud As Integer, ByVal dblCreditoAutoriz As Integer, ByVal intCondCredito As Integer, ByVal intGrupoCte As Integer, ByVal strNombre As String, ByVal strRFC As String, ByVal intEstatus As Integer, ByVal intZona As Integer, ByVal strUsuario As String, ByVal strMaquina As String, ByVal intAutoConsumo As Integer, ByVal dblconsumoAproximado As Decimal, ByVal strTipoCliente As String, ByVal userState As Object)
            ' Separate lazily created delegate for _V2. Each operation keeps its own delegate, so
            ' completions of different operations never share a handler.
            If (Me.GuardaCliente_V2OperationCompleted Is Nothing) Then
                ' Binds _V2 completion to its own handler and event.
                Me.GuardaCliente_V2OperationCompleted = AddressOf Me.OnGuardaCliente_V2OperationCompleted
            End If
            ' The 16-element array must follow the _V2 parameter order exactly: the 14
            ' GuardaCliente fields first, then the two additions.
            Me.InvokeAsync("GuardaCliente_V2", New Object() {intDallavio, intTipoCte, lngCliente, dblSolicitud, dblCreditoAutoriz, intCondCredito, intGrupoCte, strNombre, strRFC, intEstatus, intZona, strUsuario, strMaquina, intAutoConsumo, dblconsumoAproximado, strTipoCliente}, Me.GuardaCliente_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GuardaCliente_V2Completed for a finished _V2 call.
        ''' </summary>
        Private Sub OnGuardaCliente_V2OperationCompleted(ByVal arg As Object)
            ' Returns immediately when nothing listens to GuardaCliente_V2Completed.
            If (Not (Me.GuardaCliente_V2CompletedEvent) Is Nothing) Then
                ' Casts the callback argument to the completion type that InvokeAsync always
                ' passes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the reply, any error, the cancellation flag and their own
                ' userState.
                RaiseEvent GuardaCliente_V2Completed(Me, New GuardaCliente_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaCliente_V3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaCliente_V3(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal dblSolicitud As Integer, ByVal dblCreditoAutoriz As Integer, ByVal intCondCredito As Integer, ByVal intGrupoCte As Integer, ByVal strNombre As String, ByVal strRFC As String, ByVal intEstatus As Integer, ByVal intZona As Integer, ByVal strUsuario As String, ByVal strMaquina As String, ByVal intAutoConsumo As Integer, ByVal dblconsumoAproximado As Decimal, ByVal strTipoCliente As String, ByVal strFoliofianza As String, ByVal dblMontoFianza As Decimal, ByVal datFechaVencimientofianza As Date, ByVal strUsuarioWEB As String, ByVal strCpontrasenaWEB As String) As Object
            ' _V3 extends _V2's 16 values with five more (folio, amount and expiry date of the
            ' fianza, plus a web user name and password) for 21 in total. Every value, including
            ' the password string, goes into the request body as written.
            Dim results() As Object = Me.Invoke("GuardaCliente_V3", New Object() {intDallavio, intTipoCte, lngCliente, dblSolicitud, dblCreditoAutoriz, intCondCredito, intGrupoCte, strNombre, strRFC, intEstatus, intZona, strUsuario, strMaquina, intAutoConsumo, dblconsumoAproximado, strTipoCliente, strFoliofianza, dblMontoFianza, datFechaVencimientofianza, strUsuarioWEB, strCpontrasenaWEB})
            ' Returns the untyped first reply element, like the earlier variants.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaCliente_V3Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal dblSolicitud As Integer, ByVal dblCreditoAutoriz As Integer, ByVal intCondCredito As Integer, ByVal intGrupoCte As Integer, ByVal strNombre As String, ByVal strRFC As String, ByVal intEstatus As Integer, ByVal intZona As Integer, ByVal strUsuario As String, ByVal strMaquina As String, ByVal intAutoConsumo As Integer, ByVal dblconsumoAproximado As Decimal, ByVal strTipoCliente As String, ByVal strFoliofianza As String, ByVal dblMontoFianza As Decimal, ByVal datFechaVencimientofianza As Date, ByVal strUsuarioWEB As String, ByVal strCpontrasenaWEB As String)
            ' Forwards all 21 values and adds a Nothing userState.
            Me.GuardaCliente_V3Async(intDallavio, intTipoCte, lngCliente, dblSolicitud, dblCreditoAutoriz, intCondCredito, intGrupoCte, strNombre, strRFC, intEstatus, intZona, strUsuario, strMaquina, intAutoConsumo, dblconsumoAproximado, strTipoCliente, strFoliofianza, dblMontoFianza, datFechaVencimientofianza, strUsuarioWEB, strCpontrasenaWEB, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaCliente_V3Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal dblSolicitud As Integer, ByVal dblCreditoAutoriz As Integer, ByVal intCondCredito As Integer, ByVal intGrupoCte As Integer, ByVal strNombre As String, ByVal strRFC As String, ByVal intEstatus As Integer, ByVal intZona As Integer, ByVal strUsuario As String, ByVal strMaquina As String, ByVal intAutoConsumo As Integer, ByVal dblconsumoAproximado As Decimal, ByVal strTipoCliente As String, ByVal strFoliofianza As String, ByVal dblMontoFianza As Decimal, ByVal datFechaVencimientofianza As Date, ByVal strUsuarioWEB As String, ByVal strCpontrasenaWEB As String, ByVal userState As Object)
            ' Creates the _V3 completion delegate once per proxy instance.
            If (Me.GuardaCliente_V3OperationCompleted Is Nothing) Then
                ' Connects _V3 completion to OnGuardaCliente_V3OperationCompleted.
                Me.GuardaCliente_V3OperationCompleted = AddressOf Me.OnGuardaCliente_V3OperationCompleted
            End If
            ' Array order is the 16 _V2 fields followed by the five _V3 additions. Inserting a new
            ' field anywhere but the end of both lists shifts every later value.
            Me.InvokeAsync("GuardaCliente_V3", New Object() {intDallavio, intTipoCte, lngCliente, dblSolicitud, dblCreditoAutoriz, intCondCredito, intGrupoCte, strNombre, strRFC, intEstatus, intZona, strUsuario, strMaquina, intAutoConsumo, dblconsumoAproximado, strTipoCliente, strFoliofianza, dblMontoFianza, datFechaVencimientofianza, strUsuarioWEB, strCpontrasenaWEB}, Me.GuardaCliente_V3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns a finished _V3 call into the GuardaCliente_V3Completed event.
        ''' </summary>
        Private Sub OnGuardaCliente_V3OperationCompleted(ByVal arg As Object)
            ' No handler attached means no args object is created.
            If (Not (Me.GuardaCliente_V3CompletedEvent) Is Nothing) Then
                ' The argument is always the base completion args produced by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four completion facts in the _V3-specific args type for subscribers.
                RaiseEvent GuardaCliente_V3Completed(Me, New GuardaCliente_V3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaCliente_V4", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaCliente_V4(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal dblSolicitud As Integer, ByVal dblCreditoAutoriz As Integer, ByVal intCondCredito As Integer, ByVal intGrupoCte As Integer, ByVal strNombre As String, ByVal strRFC As String, ByVal intEstatus As Integer, ByVal intZona As Integer, ByVal strUsuario As String, ByVal strMaquina As String, ByVal intAutoConsumo As Integer, ByVal dblconsumoAproximado As Decimal, ByVal strTipoCliente As String, ByVal strFoliofianza As String, ByVal dblMontoFianza As Decimal, ByVal datFechaVencimientofianza As Date, ByVal strUsuarioWEB As String, ByVal strCpontrasenaWEB As String, ByVal strNotificacionProgramacion As String) As Object
            ' _V4 is _V3 plus strNotificacionProgramacion appended last, giving 22 values: 14 base
            ' fields, plus 2 from _V2, plus 5 from _V3, plus this one.
            Dim results() As Object = Me.Invoke("GuardaCliente_V4", New Object() {intDallavio, intTipoCte, lngCliente, dblSolicitud, dblCreditoAutoriz, intCondCredito, intGrupoCte, strNombre, strRFC, intEstatus, intZona, strUsuario, strMaquina, intAutoConsumo, dblconsumoAproximado, strTipoCliente, strFoliofianza, dblMontoFianza, datFechaVencimientofianza, strUsuarioWEB, strCpontrasenaWEB, strNotificacionProgramacion})
            ' Element zero of the reply is returned unconverted as Object.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaCliente_V4Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal dblSolicitud As Integer, ByVal dblCreditoAutoriz As Integer, ByVal intCondCredito As Integer, ByVal intGrupoCte As Integer, ByVal strNombre As String, ByVal strRFC As String, ByVal intEstatus As Integer, ByVal intZona As Integer, ByVal strUsuario As String, ByVal strMaquina As String, ByVal intAutoConsumo As Integer, ByVal dblconsumoAproximado As Decimal, ByVal strTipoCliente As String, ByVal strFoliofianza As String, ByVal dblMontoFianza As Decimal, ByVal datFechaVencimientofianza As Date, ByVal strUsuarioWEB As String, ByVal strCpontrasenaWEB As String, ByVal strNotificacionProgramacion As String)
            ' Forwards 22 values with Nothing as userState.
            Me.GuardaCliente_V4Async(intDallavio, intTipoCte, lngCliente, dblSolicitud, dblCreditoAutoriz, intCondCredito, intGrupoCte, strNombre, strRFC, intEstatus, intZona, strUsuario, strMaquina, intAutoConsumo, dblconsumoAproximado, strTipoCliente, strFoliofianza, dblMontoFianza, datFechaVencimientofianza, strUsuarioWEB, strCpontrasenaWEB, strNotificacionProgramacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaCliente_V4Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal dblSolicitud As Integer, ByVal dblCreditoAutoriz As Integer, ByVal intCondCredito As Integer, ByVal intGrupoCte As Integer, ByVal strNombre As String, ByVal strRFC As String, ByVal intEstatus As Integer, ByVal intZona As Integer, ByVal strUsuario As String, ByVal strMaquina As String, ByVal intAutoConsumo As Integer, ByVal dblconsumoAproximado As Decimal, ByVal strTipoCliente As String, ByVal strFoliofianza As String, ByVal dblMontoFianza As Decimal, ByVal datFechaVencimientofianza As Date, ByVal strUsuarioWEB As String, ByVal strCpontrasenaWEB As String, ByVal strNotificacionProgramacion As String, ByVal userState As Object)
            ' Lazily creates and caches the _V4 completion delegate.
            If (Me.GuardaCliente_V4OperationCompleted Is Nothing) Then
                ' Routes _V4 completion to its own handler.
                Me.GuardaCliente_V4OperationCompleted = AddressOf Me.OnGuardaCliente_V4OperationCompleted
            End If
            ' The 22-element order must match GuardaCliente_V4's parameter list, since the SOAP
            ' layer pairs values with parameter names by position.
            Me.InvokeAsync("GuardaCliente_V4", New Object() {intDallavio, intTipoCte, lngCliente, dblSolicitud, dblCreditoAutoriz, intCondCredito, intGrupoCte, strNombre, strRFC, intEstatus, intZona, strUsuario, strMaquina, intAutoConsumo, dblconsumoAproximado, strTipoCliente, strFoliofianza, dblMontoFianza, datFechaVencimientofianza, strUsuarioWEB, strCpontrasenaWEB, strNotificacionProgramacion}, Me.GuardaCliente_V4OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GuardaCliente_V4Completed when an asynchronous _V4 call ends.
        ''' </summary>
        Private Sub OnGuardaCliente_V4OperationCompleted(ByVal arg As Object)
            ' Skipped entirely when the event has no subscribers.
            If (Not (Me.GuardaCliente_V4CompletedEvent) Is Nothing) Then
                ' Narrows the callback argument to the completion type that InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes through the reply, the error, the cancellation flag and the caller's
                ' userState.
                RaiseEvent GuardaCliente_V4Completed(Me, New GuardaCliente_V4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaOperador", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaOperador(ByVal id As Integer, ByVal nombre As String, ByVal paterno As String, ByVal materno As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal nomina As Double, ByVal fecha_ingreso As Date, ByVal sueldo As Double, ByVal rfc As String, ByVal curp As String, ByVal intvehiculo As Integer, ByVal observacion As String, ByVal maquina As String, ByVal usuario As String) As String
            ' Sends 15 values in declaration order. Unlike the other functions, this operation's
            ' reply is expected to be text, which is why the return type is String.
            Dim results() As Object = Me.Invoke("GuardaOperador", New Object() {id, nombre, paterno, materno, activo, dallavio, nomina, fecha_ingreso, sueldo, rfc, curp, intvehiculo, observacion, maquina, usuario})
            ' CType converts the first reply element to String. A missing element value gives
            ' Nothing, and a non-string value is converted under Option Strict Off rules, which
            ' can throw if no conversion exists.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaOperadorAsync(ByVal id As Integer, ByVal nombre As String, ByVal paterno As String, ByVal materno As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal nomina As Double, ByVal fecha_ingreso As Date, ByVal sueldo As Double, ByVal rfc As String, ByVal curp As String, ByVal intvehiculo As Integer, ByVal observacion As String, ByVal maquina As String, ByVal usuario As String)
            ' Forwards the 15 values and a Nothing userState to the full overload.
            Me.GuardaOperadorAsync(id, nombre, paterno, materno, activo, dallavio, nomina, fecha_ingreso, sueldo, rfc, curp, intvehiculo, observacion, maquina, usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaOperadorAsync(ByVal id As Integer, ByVal nombre As String, ByVal paterno As String, ByVal materno As String, ByVal activo As Integer, ByVal dallavio As Integer, ByVal nomina As Double, ByVal fecha_ingreso As Date, ByVal sueldo As Double, ByVal rfc As String, ByVal curp As String, ByVal intvehiculo As Integer, ByVal observacion As String, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            ' First async GuardaOperador call creates the completion delegate; later calls reuse
            ' it.
            If (Me.GuardaOperadorOperationCompleted Is Nothing) Then
                ' Binds completion to OnGuardaOperadorOperationCompleted, the handler expected to
                ' raise the operation's Completed event.
                Me.GuardaOperadorOperationCompleted = AddressOf Me.OnGuardaOperadorOperationCompleted
            End If
            ' The 15-element array mirrors GuardaOperador's parameter order. The reply reaches
            ' subscribers through the completion callback, not as a return value.
            Me.InvokeAsync("GuardaOperador", New Object() {id, nombre, paterno, materno, activo, dallavio, nomina, fecha_ingreso, sueldo, rfc, curp, intvehiculo, observacion, maquina, usuario}, Me.GuardaOperadorOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
