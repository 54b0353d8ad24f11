' Client-side proxy methods that send one wide record of identifiers, text fields and numeric
' amounts to a remote SOAP web service, in four operation shapes (V2 through V5), where each later
' shape takes all of the earlier shape's arguments in the same order plus a few more at the end.
' For each shape there is a blocking call through the base class's Invoke that returns the first
' value of the reply, and a pair of asynchronous overloads through InvokeAsync whose outcome later
' arrives through a completion event. The asynchronous path uses a callback delegate per
' operation, stored on the instance, created on first use and reused after that. A private handler
' per operation turns the base class's completion arguments into that operation's own event
' arguments. Each call depends on three things agreeing: the operation name string, the method
' whose attribute describes it, and the order of the argument array.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Marks the method as a document/literal, wrapped SOAP operation, so the request body is
        ''' one element named after the operation, with one child element per parameter in
        ''' declaration order. The action string in the attribute is sent with the request and must
        ''' match what the service expects, so renaming the method or editing this attribute changes
        ''' the wire contract. All 38 parameters are required positionally. lngCliente is a 32-bit
        ''' Integer, so client numbers above 2,147,483,647 cannot be passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaClienteAreasV2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaClienteAreasV2(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer) As Object
            ' Invoke finds this method's metadata by the name string, so that string must equal
            ' the method name. It then serializes the array against the parameter list by
            ' position, so the array must hold all 38 values in exactly the signature's order; two
            ' swapped Strings would still serialize but land in the wrong elements. The thread
            ' blocks until the reply arrives, a SOAP fault surfaces as a SoapException and
            ' transport trouble as a WebException.
            Dim results() As Object = Me.Invoke("GuardaClienteAreasV2", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones})
            ' The returned array holds the return value first, followed by any ByRef values; none
            ' are declared here, so index 0 is the whole answer. Because the declared type is
            ' Object, what comes back depends on how the reply types its element, so callers must
            ' inspect or cast it.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Overload for callers that do not need to tell concurrent requests apart. It forwards
        ''' every argument unchanged and passes Nothing as the user state to the overload below,
        ''' which does all the work. It returns at once, and the result comes only through
        ''' GuardaClienteAreasV2Completed.
        ''' </summary>
        Public Overloads Sub GuardaClienteAreasV2Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer)
            Me.GuardaClienteAreasV2Async(intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back untouched in the completion event's arguments, which lets a
        ''' caller match each reply to the request that started it when several calls are in flight.
        ''' </summary>
        Public Overloads Sub GuardaClienteAreasV2Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal userState As Object)
            ' The callback delegate is built lazily and kept on the instance, so the first
            ' asynchronous V2 call creates it and every later call reuses the same delegate.
            If (Me.GuardaClienteAreasV2OperationCompleted Is Nothing) Then
                Me.GuardaClienteAreasV2OperationCompleted = AddressOf Me.OnGuardaClienteAreasV2OperationCompleted
            End If
            ' Sends the same 38 values in the same order as the blocking call. When the reply or
            ' an error comes back, the base class calls the stored delegate, normally on the
            ' synchronization context that was current when the call started, so a UI caller
            ' receives the event on its UI thread.
            Me.InvokeAsync("GuardaClienteAreasV2", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones}, Me.GuardaClienteAreasV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion argument arrives typed as Object. The cast below relies on the base class
        ''' passing an InvokeCompletedEventArgs to callbacks registered through InvokeAsync.
        ''' </summary>
        Private Sub OnGuardaClienteAreasV2OperationCompleted(ByVal arg As Object)
            ' GuardaClienteAreasV2CompletedEvent is the hidden backing field Visual Basic creates
            ' for the event, and it is Nothing while no handler is attached. A reply that arrives
            ' with no subscribers is therefore dropped, together with any error it carries.
            If (Not (Me.GuardaClienteAreasV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the results, error, cancellation flag and user state into the
                ' operation-specific arguments type. A failed call still raises this event, so a
                ' handler should check Error and Cancelled before it reads the result.
                RaiseEvent GuardaClienteAreasV2Completed(Me, New GuardaClienteAreasV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding style as the V2 operation but with its own action string, so the service
        ''' dispatches V3 as a separate operation rather than an overload of V2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaClienteAreasV3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaClienteAreasV3(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String) As Object
            ' Identical to the V2 request except that strinterior and strexterior are appended as
            ' values 39 and 40. The first 38 positions keep the V2 order, so moving a caller from
            ' V2 to V3 only means adding the two trailing strings.
            Dim results() As Object = Me.Invoke("GuardaClienteAreasV3", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior})
            ' As with V2, index 0 is the operation's return value, typed only as Object.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Forwards to the user-state overload with Nothing placed after the two extra trailing
        ''' strings, so only one overload builds the request.
        ''' </summary>
        Public Overloads Sub GuardaClienteAreasV3Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String)
            Me.GuardaClienteAreasV3Async(intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate setup and event dispatch as the V2 path, but with a separate
        ''' delegate and handler, so completions of V2 and V3 calls never reach each other's events.
        ''' </summary>
        Public Overloads Sub GuardaClienteAreasV3Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal userState As Object)
            If (Me.GuardaClienteAreasV3OperationCompleted Is Nothing) Then
                Me.GuardaClienteAreasV3OperationCompleted = AddressOf Me.OnGuardaClienteAreasV3OperationCompleted
            End If
            ' This array must stay in step with the array in the V3 blocking call. If one of them
            ' gains or reorders a value and the other does not, the synchronous and asynchronous
            ' forms send different requests for the same arguments.
            Me.InvokeAsync("GuardaClienteAreasV3", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior}, Me.GuardaClienteAreasV3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GuardaClienteAreasV3Completed only when a handler is attached. Otherwise the
        ''' completion, including any error, is discarded.
        ''' </summary>
        Private Sub OnGuardaClienteAreasV3OperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaClienteAreasV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The V3 arguments type carries the same four pieces of state as in V2, with the
                ' user state given to GuardaClienteAreasV3Async passed back unchanged.
                RaiseEvent GuardaClienteAreasV3Completed(Me, New GuardaClienteAreasV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' V4 has its own action string and the same document/literal wrapped layout, with 44
        ''' parameters in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaClienteAreasV4", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaClienteAreasV4(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal) As Object
            ' Extends the V3 list with nocuenta, clabe, EESS and DescuentoPorcentualflete as
            ' positions 41 through 44. DescuentoPorcentualflete is a Decimal, so it is serialized
            ' as an exact decimal value, unlike saldo, flete and the other Double amounts earlier
            ' in the list. For example, passing 2.5D puts exactly 2.5 in that element.
            Dim results() As Object = Me.Invoke("GuardaClienteAreasV4", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete})
            ' Index 0 again carries the only return value, because no parameter is passed ByRef.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state after DescuentoPorcentualflete, so V4 callers that need
        ''' no correlation can skip that argument.
        ''' </summary>
        Public Overloads Sub GuardaClienteAreasV4Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal)
            Me.GuardaClienteAreasV4Async(intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state comes after the 44 request values and is not sent to the service; it only
        ''' travels through the local completion path.
        ''' </summary>
        Public Overloads Sub GuardaClienteAreasV4Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal userState As Object)
            If (Me.GuardaClienteAreasV4OperationCompleted Is Nothing) Then
                Me.GuardaClienteAreasV4OperationCompleted = AddressOf Me.OnGuardaClienteAreasV4OperationCompleted
            End If
            ' Builds the same 44-value array as the blocking V4 call and reuses the V4 delegate
            ' created just above. dblManiobraFija through dblFacGalones are declared Integer here
            ' as in every shape, so they travel as whole numbers. If calling code converts a
            ' Double implicitly, Visual Basic rounds half to even, so 2.5 arrives as 2 and 3.5 as
            ' 4.
            Me.InvokeAsync("GuardaClienteAreasV4", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete}, Me.GuardaClienteAreasV4OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base completion arguments into GuardaClienteAreasV4CompletedEventArgs, but
        ''' only when a handler is subscribed to GuardaClienteAreasV4Completed.
        ''' </summary>
        Private Sub OnGuardaClienteAreasV4OperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaClienteAreasV4CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaClienteAreasV4Completed(Me, New GuardaClienteAreasV4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' V5 is the widest shape, with 49 parameters, bound the same way under its own action
        ''' string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaClienteAreasV5", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaClienteAreasV5(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String) As Object
            ' Appends DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad and
            ' dblMargenFijo, all Decimal, and the SIIC string as positions 45 through 49, while
            ' the first 44 keep the V4 order. Leaving a value out will not compile, but swapping
            ' two of the four Decimals compiles and sends each one under the other's element name.
            Dim results() As Object = Me.Invoke("GuardaClienteAreasV5", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC})
            ' Returns the first element of the reply array, with the same Object typing as the
            ' earlier shapes.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Forwards the 49 values plus Nothing as the user state, so the overload below is the
        ''' single place where the V5 asynchronous request is built.
        ''' </summary>
        Public Overloads Sub GuardaClienteAreasV5Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String)
            Me.GuardaClienteAreasV5Async(intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like the other shapes, the asynchronous V5 form takes the full argument list plus
        ''' userState; the extra argument stays on the client and is returned in the event.
        ''' </summary>
        Public Overloads Sub GuardaClienteAreasV5Async(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal dblManiobraFija As Integer, ByVal dblManiobraAparte As Integer, ByVal dblAvisoCancelacion As Integer, ByVal dblFacGalones As Integer, ByVal strinterior As String, ByVal strexterior As String, ByVal nocuenta As String, ByVal clabe As String, ByVal EESS As String, ByVal DescuentoPorcentualflete As Decimal, ByVal DescuentoPorcentualProducto As Decimal, ByVal dblMargenComercial As Decimal, ByVal dblVariableCalidad As Decimal, ByVal dblMargenFijo As Decimal, ByVal SIIC As String, ByVal userState As Object)
            ' The V5 delegate is independent of the V2, V3 and V4 delegates, so the first V5
            ' asynchronous call sets it up even if other shapes have already been used.
            If (Me.GuardaClienteAreasV5OperationCompleted Is Nothing) Then
                Me.GuardaClienteAreasV5OperationCompleted = AddressOf Me.OnGuardaClienteAreasV5OperationCompleted
            End If
            ' Sends the same 49 values in the same order as the blocking V5 call. Any change to
            ' the V5 signature has to be repeated in this array, the blocking array and both V5
            ' asynchronous overloads.
            Me.InvokeAsync("GuardaClienteAreasV5", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, dblManiobraFija, dblManiobraAparte, dblAvisoCancelacion, dblFacGalones, strinterior, strexterior, nocuenta, clabe, EESS, DescuentoPorcentualflete, DescuentoPorcentualProducto, dblMargenComercial, dblVariableCalidad, dblMargenFijo, SIIC}, Me.GuardaClienteAreasV5OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Final completion handler. It checks the event's backing field before casting, so no
        ''' event arguments are allocated when nobody is listening.
        ''' </summary>
        Private Sub OnGuardaClienteAreasV5OperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaClienteAreasV5CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands results, error, cancellation flag and user state to
                ' GuardaClienteAreasV5CompletedEventArgs. Subscribers should test Error first,
                ' because a failed V5 call arrives through this same event.
                RaiseEvent GuardaClienteAreasV5Completed(Me, New GuardaClienteAreasV5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
