' Client-side proxy calls for four versions of a remote SOAP operation, GuardaClienteAreasV6
' through GuardaClienteAreasV9. Each later version sends all of the previous version's values in
' the same order, plus a few new ones at the end. Each synchronous function packs its arguments
' into an object array in declaration order, passes it to the inherited
' SoapHttpClientProtocol.Invoke, and returns the first element of the reply. For V6, V7 and V8, a
' pair of Async overloads adds the event-based pattern. The short overload forwards with a Nothing
' user state. The long overload creates a completion callback field on first use, then calls
' InvokeAsync. A private On...OperationCompleted handler turns the framework's
' InvokeCompletedEventArgs into a typed Completed event. The callback fields and event
' subscriptions are per-instance state, shared by every async call made through the same proxy
' object.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaClienteAreasV6", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaClienteAreasV6(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String, ByVal DescuentoGasolina As Decimal) As Object
            ' The array order must match the parameter list exactly. Invoke finds this method by
            ' the name passed in and serializes the values by position against its signature. If
            ' two values of the same type are swapped, such as NombreArea and NombreDepto, each is
            ' sent under the other's element name and nothing fails at compile time. V6 sends 50
            ' values. The call blocks until the reply arrives, and a SOAP fault or transport
            ' failure is thrown to the caller instead of being returned.
            Dim results() As Object = Me.Invoke("GuardaClienteAreasV6", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC, DescuentoGasolina})
            ' Invoke returns the operation's return value at index 0, followed by any out or ByRef
            ' values. No parameter here is ByRef, so index 0 is the only element that matters. The
            ' result is typed Object, so the caller has to convert or inspect it before use.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaClienteAreasV6Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String, ByVal DescuentoGasolina As Decimal)
            ' Forwards every argument unchanged and adds Nothing as userState. A completion
            ' handler then sees UserState as Nothing and cannot tell several in-flight V6 calls
            ' apart by state. Callers that start more than one save at a time should use the
            ' overload below and pass their own token.
            Me.GuardaClienteAreasV6Async(intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC, DescuentoGasolina, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaClienteAreasV6Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String, ByVal DescuentoGasolina As Decimal, ByVal userState As Object)
            ' The callback delegate is built only on the first async V6 call made on this proxy
            ' instance, and later calls reuse it. Every V6 completion on this instance therefore
            ' goes through the same handler, whichever overload started the call.
            If (Me.GuardaClienteAreasV6OperationCompleted Is Nothing) Then
                ' Points the stored callback at the private handler below, which is what converts
                ' the raw completion into the public typed event.
                Me.GuardaClienteAreasV6OperationCompleted = AddressOf Me.OnGuardaClienteAreasV6OperationCompleted
            End If
            ' Sends the same 50 values in the same order as the synchronous GuardaClienteAreasV6,
            ' so any change to the parameter list must be made in both arrays. InvokeAsync returns
            ' at once. The reply comes back later through the stored callback, together with
            ' userState. Failures are not thrown here; they reach the handler in the completion
            ' arguments.
            Me.InvokeAsync("GuardaClienteAreasV6", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC, DescuentoGasolina}, Me.GuardaClienteAreasV6OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished async V6 call, whether it succeeded, failed or was cancelled. The
        ''' argument is typed Object because the stored callback has the SendOrPostCallback shape,
        ''' which takes a single Object.
        ''' </summary>
        Private Sub OnGuardaClienteAreasV6OperationCompleted(ByVal arg As Object)
            ' GuardaClienteAreasV6CompletedEvent is the backing field Visual Basic generates for
            ' the GuardaClienteAreasV6Completed event. If nothing has subscribed, the reply is
            ' dropped without notice, so handlers must be attached before the async call is
            ' started.
            If (Not (Me.GuardaClienteAreasV6CompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync supplying an InvokeCompletedEventArgs to this
                ' callback. Any other argument type would make CType throw inside the completion
                ' path.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState unchanged into the typed
                ' arguments. A handler should check Error and Cancelled before using the result,
                ' because a failed call reports its exception through Error rather than throwing.
                RaiseEvent GuardaClienteAreasV6Completed(Me, New GuardaClienteAreasV6CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaClienteAreasV7", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaClienteAreasV7(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String, ByVal DescuentoGasolina As Decimal, ByVal CreditoSucursal As Decimal) As Object
            ' Same packing rule as V6, with CreditoSucursal appended as the 51st value. Because it
            ' is added last, the first 50 positions line up with the V6 layout. The order still
            ' has to match this method's own parameter list exactly, or values will be serialized
            ' under the wrong names.
            Dim results() As Object = Me.Invoke("GuardaClienteAreasV7", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC, DescuentoGasolina, CreditoSucursal})
            ' Takes only index 0 of the reply, since no parameter is ByRef. The caller receives an
            ' Object and has to convert it before use.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaClienteAreasV7Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String, ByVal DescuentoGasolina As Decimal, ByVal CreditoSucursal As Decimal)
            ' Forwards to the overload below with a Nothing userState. Concurrent V7 calls started
            ' this way all report the same UserState, so they can only be told apart by their
            ' results.
            Me.GuardaClienteAreasV7Async(intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC, DescuentoGasolina, CreditoSucursal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaClienteAreasV7Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String, ByVal DescuentoGasolina As Decimal, ByVal CreditoSucursal As Decimal, ByVal userState As Object)
            ' Creates the V7 completion delegate once per proxy instance. This field is separate
            ' from the V6 one, so V6 and V7 calls made on the same object complete through
            ' different handlers and events.
            If (Me.GuardaClienteAreasV7OperationCompleted Is Nothing) Then
                ' Binds the stored callback to the private handler that raises
                ' GuardaClienteAreasV7Completed.
                Me.GuardaClienteAreasV7OperationCompleted = AddressOf Me.OnGuardaClienteAreasV7OperationCompleted
            End If
            ' Sends the same 51 values as the synchronous GuardaClienteAreasV7 call, in the same
            ' order. Keep the two arrays identical when editing parameters. The call returns
            ' immediately, and the outcome, including any exception, arrives later through the
            ' stored callback.
            Me.InvokeAsync("GuardaClienteAreasV7", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC, DescuentoGasolina, CreditoSucursal}, Me.GuardaClienteAreasV7OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for every async V7 call on this instance. It receives the framework's
        ''' completion data as a plain Object, as the SendOrPostCallback shape requires.
        ''' </summary>
        Private Sub OnGuardaClienteAreasV7OperationCompleted(ByVal arg As Object)
            ' Tests the Visual Basic backing field of GuardaClienteAreasV7Completed. When no
            ' handler is attached, nothing is raised and the outcome of the call, including any
            ' error, is discarded.
            If (Not (Me.GuardaClienteAreasV7CompletedEvent) Is Nothing) Then
                ' Relies on InvokeAsync passing an InvokeCompletedEventArgs here. The explicit
                ' CType would throw on any other type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands Results, Error, Cancelled and UserState through unchanged, so the V7 event
                ' carries the same information a V6 event would. Handlers should check Error and
                ' Cancelled before reading any result.
                RaiseEvent GuardaClienteAreasV7Completed(Me, New GuardaClienteAreasV7CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaClienteAreasV8", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaClienteAreasV8(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String, ByVal DescuentoGasolina As Decimal, ByVal CreditoSucursal As Decimal, ByVal premium As Integer, ByVal magna As Integer, ByVal diesel As Integer, ByVal marino As Integer) As Object
            ' Extends the V7 array with four Integer values, premium, magna, diesel and marino,
            ' for 55 values in total. The first 51 positions keep the V7 layout. As with the other
            ' versions, the array must stay in exact step with this method's parameter list.
            Dim results() As Object = Me.Invoke("GuardaClienteAreasV8", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC, DescuentoGasolina, CreditoSucursal, premium, magna, diesel, marino})
            ' Returns the single return value found at index 0. The caller is responsible for
            ' converting the Object result.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaClienteAreasV8Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String, ByVal DescuentoGasolina As Decimal, ByVal CreditoSucursal As Decimal, ByVal premium As Integer, ByVal magna As Integer, ByVal diesel As Integer, ByVal marino As Integer)
            ' Adds a Nothing userState and forwards. This is the same pattern as the V6 and V7
            ' short overloads, so handlers for calls started here see a Nothing UserState.
            Me.GuardaClienteAreasV8Async(intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC, DescuentoGasolina, CreditoSucursal, premium, magna, diesel, marino, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaClienteAreasV8Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String, ByVal DescuentoGasolina As Decimal, ByVal CreditoSucursal As Decimal, ByVal premium As Integer, ByVal magna As Integer, ByVal diesel As Integer, ByVal marino As Integer, ByVal userState As Object)
            ' Lazily creates the V8 completion delegate. Once it is set on an instance, every
            ' later V8 async call on that instance reuses it.
            If (Me.GuardaClienteAreasV8OperationCompleted Is Nothing) Then
                ' Points the V8 callback at the handler that raises GuardaClienteAreasV8Completed.
                Me.GuardaClienteAreasV8OperationCompleted = AddressOf Me.OnGuardaClienteAreasV8OperationCompleted
            End If
            ' Passes the same 55 values as the synchronous V8 call, in the same order, along with
            ' the stored callback and the caller's userState. InvokeAsync does not wait for the
            ' reply, and errors arrive later through the callback rather than being thrown here.
            Me.InvokeAsync("GuardaClienteAreasV8", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC, DescuentoGasolina, CreditoSucursal, premium, magna, diesel, marino}, Me.GuardaClienteAreasV8OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished V8 call, whatever its outcome, as an Object argument.
        ''' </summary>
        Private Sub OnGuardaClienteAreasV8OperationCompleted(ByVal arg As Object)
            ' Checks the backing field Visual Basic creates for GuardaClienteAreasV8Completed.
            ' Without a subscriber, the result and any error are silently lost.
            If (Not (Me.GuardaClienteAreasV8CompletedEvent) Is Nothing) Then
                ' Assumes the argument is an InvokeCompletedEventArgs, as InvokeAsync supplies.
                ' Anything else would fail the explicit conversion.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four completion values in the typed V8 event arguments and raises the
                ' event on this proxy. Handlers must check Error and Cancelled first.
                RaiseEvent GuardaClienteAreasV8Completed(Me, New GuardaClienteAreasV8CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaClienteAreasV9", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaClienteAreasV9(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String, ByVal DescuentoGasolina As Decimal, ByVal CreditoSucursal As Decimal, ByVal premium As Integer, ByVal magna As Integer, ByVal diesel As Integer, ByVal marino As Integer, ByVal Latitud As String, ByVal Longitud As String) As Object
            ' Appends Latitud and Longitud, both sent as strings, to the V8 layout, giving 57
            ' values. The first 55 positions match V8 in order. Any parameter edit must keep this
            ' array aligned with the method signature, because serialization matches values by
            ' position.
            Dim results() As Object = Me.Invoke("GuardaClienteAreasV9", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC, DescuentoGasolina, CreditoSucursal, premium, magna, diesel, marino, Latitud, Longitud})
            ' Index 0 holds the operation's return value, since none of the 57 parameters is
            ' ByRef. It is returned as an untyped Object for the caller to convert.
            Return results(0)
        End Function
        
    End Class
    
End Namespace
