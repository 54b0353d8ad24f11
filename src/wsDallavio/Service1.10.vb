' Calls a remote SOAP service for this client class. For each operation there is a synchronous
' function, up to two asynchronous starters and a private completion handler. A synchronous call
' packs its arguments into an Object array in declared order, passes it with the operation name to
' the base protocol's Invoke, and returns element 0 of the reply. An asynchronous call first
' creates the operation's completion delegate if it does not exist yet, then queues the same array
' through InvokeAsync. The base class later hands an InvokeCompletedEventArgs to the handler,
' which raises the operation's Completed event only when a subscriber exists. Option Strict Off
' lets the file use implicit narrowing and late binding.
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
        Public Overloads Sub GuardaResumenAsync(ByVal id As Integer, ByVal dallavio As Integer, ByVal datfecha As Date, ByVal intCalibraciones As Integer, ByVal intMantenimiento As Integer, ByVal intOtrosVehiculos As Integer, ByVal intMantenimientosAutoconsumos As Integer, ByVal intCalibracionesAutoConsumos As Integer, ByVal intComprasOtros As Integer, ByVal intTraspasosEntrada As Integer, ByVal intDescargaCalibracion As Integer, ByVal intInventarioFisico As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous GuardaResumen call and
            ' kept in the field, so later calls reuse one instance instead of allocating a
            ' delegate each time. If two threads reach this check together, both assign a delegate
            ' to the same handler, and the outcome is the same.
            If (Me.GuardaResumenOperationCompleted Is Nothing) Then
                Me.GuardaResumenOperationCompleted = AddressOf Me.OnGuardaResumenOperationCompleted
            End If
            ' The 15 values must follow the parameter order of the operation's SOAP method,
            ' because the base class pairs array positions with message parts by index: datfecha
            ' is element 2 and maquina element 14. userState is passed unchanged to the completion
            ' event. When it is not Nothing, it must not equal the state of a call still pending
            ' on this instance, or InvokeAsync raises an ArgumentException.
            Me.InvokeAsync("GuardaResumen", New Object() {id, dallavio, datfecha, intCalibraciones, intMantenimiento, intOtrosVehiculos, intMantenimientosAutoconsumos, intCalibracionesAutoConsumos, intComprasOtros, intTraspasosEntrada, intDescargaCalibracion, intInventarioFisico, intactivo, usuario, maquina}, Me.GuardaResumenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that the base class posts after the reply arrives,
        ''' fails or is cancelled. The post goes through the synchronization context captured when
        ''' InvokeAsync was called, so the handler runs on the caller's context.
        ''' </summary>
        Private Sub OnGuardaResumenOperationCompleted(ByVal arg As Object)
            ' Not binds more loosely than Is, so this tests that the event has subscribers. With
            ' none, the result and any error of the call are dropped and never reported.
            If (Not (Me.GuardaResumenCompletedEvent) Is Nothing) Then
                ' The callback delegate delivers its argument as Object, so this cast recovers the
                ' typed Results, Error, Cancelled and UserState members.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries a transport failure or SOAP fault instead of it being thrown, and
                ' Cancelled marks an aborted call. Subscribers should check both before reading
                ' the result from the event arguments.
                RaiseEvent GuardaResumenCompleted(Me, New GuardaResumenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaRelleno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaRelleno(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As String, ByVal datfecha As Date, ByVal hora As String, ByVal idvehiculo As Integer, ByVal economico As String, ByVal litros As Integer, ByVal temp As Double, ByVal inventario As Double, ByVal sellos As String, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String) As Object
            ' Invoke blocks until the reply arrives and looks up this method's SOAP attributes by
            ' the name string, so the string must match the function name exactly. It throws on a
            ' SOAP fault or transport failure instead of returning. The 14 values become the child
            ' elements of a wrapped, literal request in this order.
            Dim results() As Object = Me.Invoke("GuardaRelleno", New Object() {id, dallavio, tipo, datfecha, hora, idvehiculo, economico, litros, temp, inventario, sellos, intactivo, usuario, maquina})
            ' Element 0 holds the operation's return value. With an Object return type, the
            ' deserialized value depends on the type markup in the response, and the CType to
            ' Object leaves it unchanged.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaRellenoAsync(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As String, ByVal datfecha As Date, ByVal hora As String, ByVal idvehiculo As Integer, ByVal economico As String, ByVal litros As Integer, ByVal temp As Double, ByVal inventario As Double, ByVal sellos As String, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String)
            ' Passing Nothing as user state lets several such calls run at once on this instance,
            ' but their completion events cannot then be told apart by state.
            Me.GuardaRellenoAsync(id, dallavio, tipo, datfecha, hora, idvehiculo, economico, litros, temp, inventario, sellos, intactivo, usuario, maquina, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaRellenoAsync(ByVal id As Integer, ByVal dallavio As Integer, ByVal tipo As String, ByVal datfecha As Date, ByVal hora As String, ByVal idvehiculo As Integer, ByVal economico As String, ByVal litros As Integer, ByVal temp As Double, ByVal inventario As Double, ByVal sellos As String, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            ' This operation has its own completion field, so completions of GuardaRelleno never
            ' reach another operation's handler.
            If (Me.GuardaRellenoOperationCompleted Is Nothing) Then
                Me.GuardaRellenoOperationCompleted = AddressOf Me.OnGuardaRellenoOperationCompleted
            End If
            ' litros goes out as an integer and temp and inventario as doubles, at elements 7, 8
            ' and 9. Because the array is typed Object, swapping any two of them compiles and
            ' sends the values under the wrong element names.
            Me.InvokeAsync("GuardaRelleno", New Object() {id, dallavio, tipo, datfecha, hora, idvehiculo, economico, litros, temp, inventario, sellos, intactivo, usuario, maquina}, Me.GuardaRellenoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous GuardaRelleno call, including failed and cancelled
        ''' ones.
        ''' </summary>
        Private Sub OnGuardaRellenoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaRellenoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed over whole to the event arguments, which expose it to
                ' subscribers. UserState lets a subscriber match this event to the call that
                ' started it.
                RaiseEvent GuardaRellenoCompleted(Me, New GuardaRellenoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaGrupo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaGrupo(ByVal id As Integer, ByVal nombre As String, ByVal intActivo As Integer, ByVal intAccesos As String) As Object
            ' intAccesos is declared String, so it is sent as text in whatever form the caller
            ' builds it. The four values map in order to id, nombre, intActivo and intAccesos.
            Dim results() As Object = Me.Invoke("GuardaGrupo", New Object() {id, nombre, intActivo, intAccesos})
            ' Any fault has already been thrown by Invoke, so reaching this line means the service
            ' replied normally.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaGrupoAsync(ByVal id As Integer, ByVal nombre As String, ByVal intActivo As Integer, ByVal intAccesos As String)
            ' Forwards with no user state, so completions from this overload carry Nothing in
            ' UserState.
            Me.GuardaGrupoAsync(id, nombre, intActivo, intAccesos, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaGrupoAsync(ByVal id As Integer, ByVal nombre As String, ByVal intActivo As Integer, ByVal intAccesos As String, ByVal userState As Object)
            ' The handler is attached once; repeated asynchronous calls share it and are told
            ' apart only by their user state.
            If (Me.GuardaGrupoOperationCompleted Is Nothing) Then
                Me.GuardaGrupoOperationCompleted = AddressOf Me.OnGuardaGrupoOperationCompleted
            End If
            ' This array must match the one in GuardaGrupo element for element, since both paths
            ' address the same remote operation.
            Me.InvokeAsync("GuardaGrupo", New Object() {id, nombre, intActivo, intAccesos}, Me.GuardaGrupoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaGrupoOperationCompleted(ByVal arg As Object)
            ' Each handler tests only its own event, so a subscriber to GuardaGrupoCompleted never
            ' receives completions of other operations on this client.
            If (Not (Me.GuardaGrupoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the context posted to by the base class, so a subscriber
                ' that updates a user interface may not need to marshal the call.
                RaiseEvent GuardaGrupoCompleted(Me, New GuardaGrupoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaTransaccionesITLOG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaTransaccionesITLOG(ByVal NUMERO_SITIO As String, ByVal NOMBRE_SITIO As String, ByVal NUMERO_TANQUE As String, ByVal NUMERO_BOMBA As String, ByVal FECHA_TRANSACCION As Date, ByVal DATO_ENTRADA1 As String, ByVal DATO_ENTRADA2 As String, ByVal ID_CONDUCTOR As String, ByVal ID_CONDUCTOR1 As String, ByVal ID_CONDUCTOR2 As String, ByVal ID_CONDUCTOR3 As String, ByVal NUMERO_VEHICULO As String, ByVal VEHICULO_REGISTRADO As String, ByVal VEHICULO_FLOTA As String, ByVal GRUPO_VEHICULO1 As String, ByVal GRUPO_VEHICULO2 As String, ByVal GRUPO_VEHICULO3 As String, ByVal GRUPO_VEHICULO4 As String, ByVal TIPO_COMBUSTIBLE As String, ByVal ABRIR_ODOMETRO As String, ByVal REGISTRO_ODOMETRO As String, ByVal CUENTA_KILOMETROS As String, ByVal LITROS_SURTIDOS As Decimal, ByVal UNIDADES_COMBUSTIBLE As String, ByVal VALOR_CALCULADO As String) As Object
            ' With 25 arguments, position errors are easy to make. FECHA_TRANSACCION is element 4
            ' and is sent as a date-time, and LITROS_SURTIDOS is element 22 and is sent as a
            ' decimal. Every other field, the odometer and kilometre ones included, goes as a
            ' string, so the caller decides their format.
            Dim results() As Object = Me.Invoke("GuardaTransaccionesITLOG", New Object() {NUMERO_SITIO, NOMBRE_SITIO, NUMERO_TANQUE, NUMERO_BOMBA, FECHA_TRANSACCION, DATO_ENTRADA1, DATO_ENTRADA2, ID_CONDUCTOR, ID_CONDUCTOR1, ID_CONDUCTOR2, ID_CONDUCTOR3, NUMERO_VEHICULO, VEHICULO_REGISTRADO, VEHICULO_FLOTA, GRUPO_VEHICULO1, GRUPO_VEHICULO2, GRUPO_VEHICULO3, GRUPO_VEHICULO4, TIPO_COMBUSTIBLE, ABRIR_ODOMETRO, REGISTRO_ODOMETRO, CUENTA_KILOMETROS, LITROS_SURTIDOS, UNIDADES_COMBUSTIBLE, VALOR_CALCULADO})
            ' Returns element 0 of the reply without conversion, leaving it to the caller to cast
            ' the result.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaTransaccionesITLOGAsync(ByVal NUMERO_SITIO As String, ByVal NOMBRE_SITIO As String, ByVal NUMERO_TANQUE As String, ByVal NUMERO_BOMBA As String, ByVal FECHA_TRANSACCION As Date, ByVal DATO_ENTRADA1 As String, ByVal DATO_ENTRADA2 As String, ByVal ID_CONDUCTOR As String, ByVal ID_CONDUCTOR1 As String, ByVal ID_CONDUCTOR2 As String, ByVal ID_CONDUCTOR3 As String, ByVal NUMERO_VEHICULO As String, ByVal VEHICULO_REGISTRADO As String, ByVal VEHICULO_FLOTA As String, ByVal GRUPO_VEHICULO1 As String, ByVal GRUPO_VEHICULO2 As String, ByVal GRUPO_VEHICULO3 As String, ByVal GRUPO_VEHICULO4 As String, ByVal TIPO_COMBUSTIBLE As String, ByVal ABRIR_ODOMETRO As String, ByVal REGISTRO_ODOMETRO As String, ByVal CUENTA_KILOMETROS As String, ByVal LITROS_SURTIDOS As Decimal, ByVal UNIDADES_COMBUSTIBLE As String, ByVal VALOR_CALCULADO As String)
            ' Forwards all 25 values unchanged and adds Nothing as the 26th argument, the user
            ' state.
            Me.GuardaTransaccionesITLOGAsync(NUMERO_SITIO, NOMBRE_SITIO, NUMERO_TANQUE, NUMERO_BOMBA, FECHA_TRANSACCION, DATO_ENTRADA1, DATO_ENTRADA2, ID_CONDUCTOR, ID_CONDUCTOR1, ID_CONDUCTOR2, ID_CONDUCTOR3, NUMERO_VEHICULO, VEHICULO_REGISTRADO, VEHICULO_FLOTA, GRUPO_VEHICULO1, GRUPO_VEHICULO2, GRUPO_VEHICULO3, GRUPO_VEHICULO4, TIPO_COMBUSTIBLE, ABRIR_ODOMETRO, REGISTRO_ODOMETRO, CUENTA_KILOMETROS, LITROS_SURTIDOS, UNIDADES_COMBUSTIBLE, VALOR_CALCULADO, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaTransaccionesITLOGAsync(ByVal NUMERO_SITIO As String, ByVal NOMBRE_SITIO As String, ByVal NUMERO_TANQUE As String, ByVal NUMERO_BOMBA As String, ByVal FECHA_TRANSACCION As Date, ByVal DATO_ENTRADA1 As String, ByVal DATO_ENTRADA2 As String, ByVal ID_CONDUCTOR As String, ByVal ID_CONDUCTOR1 As String, ByVal ID_CONDUCTOR2 As String, ByVal ID_CONDUCTOR3 As String, ByVal NUMERO_VEHICULO As String, ByVal VEHICULO_REGISTRADO As String, ByVal VEHICULO_FLOTA As String, ByVal GRUPO_VEHICULO1 As String, ByVal GRUPO_VEHICULO2 As String, ByVal GRUPO_VEHICULO3 As String, ByVal GRUPO_VEHICULO4 As String, ByVal TIPO_COMBUSTIBLE As String, ByVal ABRIR_ODOMETRO As String, ByVal REGISTRO_ODOMETRO As String, ByVal CUENTA_KILOMETROS As String, ByVal LITROS_SURTIDOS As Decimal, ByVal UNIDADES_COMBUSTIBLE As String, ByVal VALOR_CALCULADO As String, ByVal userState As Object)
            ' Lazily binds this operation's handler so the delegate exists before InvokeAsync
            ' needs it as the completion callback.
            If (Me.GuardaTransaccionesITLOGOperationCompleted Is Nothing) Then
                Me.GuardaTransaccionesITLOGOperationCompleted = AddressOf Me.OnGuardaTransaccionesITLOGOperationCompleted
            End If
            ' Uses the same 25-element order as the synchronous call. LITROS_SURTIDOS is a
            ' Decimal, so a value such as 40.125 keeps its exact digits in the message, which a
            ' Double would not guarantee.
            Me.InvokeAsync("GuardaTransaccionesITLOG", New Object() {NUMERO_SITIO, NOMBRE_SITIO, NUMERO_TANQUE, NUMERO_BOMBA, FECHA_TRANSACCION, DATO_ENTRADA1, DATO_ENTRADA2, ID_CONDUCTOR, ID_CONDUCTOR1, ID_CONDUCTOR2, ID_CONDUCTOR3, NUMERO_VEHICULO, VEHICULO_REGISTRADO, VEHICULO_FLOTA, GRUPO_VEHICULO1, GRUPO_VEHICULO2, GRUPO_VEHICULO3, GRUPO_VEHICULO4, TIPO_COMBUSTIBLE, ABRIR_ODOMETRO, REGISTRO_ODOMETRO, CUENTA_KILOMETROS, LITROS_SURTIDOS, UNIDADES_COMBUSTIBLE, VALOR_CALCULADO}, Me.GuardaTransaccionesITLOGOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaTransaccionesITLOGOperationCompleted(ByVal arg As Object)
            ' Without subscribers there is no point creating event arguments, so the handler
            ' returns at once.
            If (Not (Me.GuardaTransaccionesITLOGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the event arguments from the four members of the base-class result and
                ' raises the event to every subscriber in turn.
                RaiseEvent GuardaTransaccionesITLOGCompleted(Me, New GuardaTransaccionesITLOGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaPistoleo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaPistoleo(ByVal intdallavio As Integer, ByVal intPistoleo As Integer, ByVal intremision As Integer, ByVal intpozo As Integer, ByVal intunidad As Integer, ByVal intoperador As Integer, ByVal intFolio As Integer, ByVal intLitros As Double, ByVal fecha As Date, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String) As Object
            ' intLitros is declared Double, so fractional litres such as 12.5 are sent as 12.5.
            ' The twelve values run in order from intdallavio to maquina.
            Dim results() As Object = Me.Invoke("GuardaPistoleo", New Object() {intdallavio, intPistoleo, intremision, intpozo, intunidad, intoperador, intFolio, intLitros, fecha, intactivo, usuario, maquina})
            ' The reply's element 0 is returned as deserialized; its runtime type follows the
            ' response markup, not this declaration.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaPistoleoAsync(ByVal intdallavio As Integer, ByVal intPistoleo As Integer, ByVal intremision As Integer, ByVal intpozo As Integer, ByVal intunidad As Integer, ByVal intoperador As Integer, ByVal intFolio As Integer, ByVal intLitros As Double, ByVal fecha As Date, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String)
            ' Supplies Nothing as the thirteenth argument so callers without state can use the
            ' shorter signature.
            Me.GuardaPistoleoAsync(intdallavio, intPistoleo, intremision, intpozo, intunidad, intoperador, intFolio, intLitros, fecha, intactivo, usuario, maquina, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaPistoleoAsync(ByVal intdallavio As Integer, ByVal intPistoleo As Integer, ByVal intremision As Integer, ByVal intpozo As Integer, ByVal intunidad As Integer, ByVal intoperador As Integer, ByVal intFolio As Integer, ByVal intLitros As Double, ByVal fecha As Date, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            ' Reuses the delegate created by an earlier asynchronous GuardaPistoleo call, if there
            ' was one.
            If (Me.GuardaPistoleoOperationCompleted Is Nothing) Then
                Me.GuardaPistoleoOperationCompleted = AddressOf Me.OnGuardaPistoleoOperationCompleted
            End If
            ' fecha is element 8 here, whereas datfecha is element 3 in the refill call. Code
            ' copied between the two operations must keep each operation's own order.
            Me.InvokeAsync("GuardaPistoleo", New Object() {intdallavio, intPistoleo, intremision, intpozo, intunidad, intoperador, intFolio, intLitros, fecha, intactivo, usuario, maquina}, Me.GuardaPistoleoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaPistoleoOperationCompleted(ByVal arg As Object)
            ' Skips all work when no subscriber exists, so the call's result and error are lost in
            ' that case.
            If (Not (Me.GuardaPistoleoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GuardaPistoleoCompleted once per finished call, with UserState set to
                ' whatever the caller passed to the longer overload.
                RaiseEvent GuardaPistoleoCompleted(Me, New GuardaPistoleoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaDireccionEntrega", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaDireccionEntrega(ByVal intdallavio As Integer, ByVal intID As Integer, ByVal lngCliente As Integer, ByVal strNombreCorto As String, ByVal strCalle As String, ByVal strNoExterior As String, ByVal strNoInterior As String, ByVal strColonia As String, ByVal strMunicipio As String, ByVal strEstado As String, ByVal strPais As String, ByVal strLocalidad As String, ByVal strReferencia As String, ByVal strCodigo As String, ByVal intActivo As Integer, ByVal usuario As String, ByVal maquina As String) As Object
            ' Sends 17 elements. lngCliente is declared Integer, so client numbers above
            ' 2,147,483,647 cannot be passed. intActivo, usuario and maquina are the last three
            ' elements, at 14, 15 and 16.
            Dim results() As Object = Me.Invoke("GuardaDireccionEntrega", New Object() {intdallavio, intID, lngCliente, strNombreCorto, strCalle, strNoExterior, strNoInterior, strColonia, strMunicipio, strEstado, strPais, strLocalidad, strReferencia, strCodigo, intActivo, usuario, maquina})
            ' Returns the reply value from element 0; exceptions from Invoke propagate unchanged
            ' to the caller.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaDireccionEntregaAsync(ByVal intdallavio As Integer, ByVal intID As Integer, ByVal lngCliente As Integer, ByVal strNombreCorto As String, ByVal strCalle As String, ByVal strNoExterior As String, ByVal strNoInterior As String, ByVal strColonia As String, ByVal strMunicipio As String, ByVal strEstado As String, ByVal strPais As String, ByVal strLocalidad As String, ByVal strReferencia As String, ByVal strCodigo As String, ByVal intActivo As Integer, ByVal usuario As String, ByVal maquina As String)
            ' Forwards the 17 address values with a Nothing user state.
            Me.GuardaDireccionEntregaAsync(intdallavio, intID, lngCliente, strNombreCorto, strCalle, strNoExterior, strNoInterior, strColonia, strMunicipio, strEstado, strPais, strLocalidad, strReferencia, strCodigo, intActivo, usuario, maquina, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaDireccionEntregaAsync(ByVal intdallavio As Integer, ByVal intID As Integer, ByVal lngCliente As Integer, ByVal strNombreCorto As String, ByVal strCalle As String, ByVal strNoExterior As String, ByVal strNoInterior As String, ByVal strColonia As String, ByVal strMunicipio As String, ByVal strEstado As String, ByVal strPais As String, ByVal strLocalidad As String, ByVal strReferencia As String, ByVal strCodigo As String, ByVal intActivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            ' This field is separate from the one used by the V2 variant, so a V2 completion never
            ' raises GuardaDireccionEntregaCompleted.
            If (Me.GuardaDireccionEntregaOperationCompleted Is Nothing) Then
                Me.GuardaDireccionEntregaOperationCompleted = AddressOf Me.OnGuardaDireccionEntregaOperationCompleted
            End If
            ' The array matches the synchronous version, so both paths send an identical message
            ' for the same inputs.
            Me.InvokeAsync("GuardaDireccionEntrega", New Object() {intdallavio, intID, lngCliente, strNombreCorto, strCalle, strNoExterior, strNoInterior, strColonia, strMunicipio, strEstado, strPais, strLocalidad, strReferencia, strCodigo, intActivo, usuario, maquina}, Me.GuardaDireccionEntregaOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaDireccionEntregaOperationCompleted(ByVal arg As Object)
            ' Tests for subscribers to this operation's event only.
            If (Not (Me.GuardaDireccionEntregaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the four base-class result members into the operation's own event
                ' arguments before raising the event.
                RaiseEvent GuardaDireccionEntregaCompleted(Me, New GuardaDireccionEntregaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaDireccionEntrega_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaDireccionEntrega_V2(ByVal intdallavio As Integer, ByVal intID As Integer, ByVal lngCliente As Integer, ByVal strNombreCorto As String, ByVal strCalle As String, ByVal strNoExterior As String, ByVal strNoInterior As String, ByVal strColonia As String, ByVal strMunicipio As String, ByVal strEstado As String, ByVal strPais As String, ByVal strLocalidad As String, ByVal strReferencia As String, ByVal strCodigo As String, ByVal intActivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal strLatitud As String, ByVal strLongitud As String) As Object
            ' Sends the same first 17 elements as GuardaDireccionEntrega and appends strLatitud
            ' and strLongitud as elements 17 and 18. Both go as text, so the culture used to
            ' format them on the caller side decides whether a comma or a period separates the
            ' decimals.
            Dim results() As Object = Me.Invoke("GuardaDireccionEntrega_V2", New Object() {intdallavio, intID, lngCliente, strNombreCorto, strCalle, strNoExterior, strNoInterior, strColonia, strMunicipio, strEstado, strPais, strLocalidad, strReferencia, strCodigo, intActivo, usuario, maquina, strLatitud, strLongitud})
            ' The caller receives element 0 of the V2 reply as deserialized.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaDireccionEntrega_V2Async(ByVal intdallavio As Integer, ByVal intID As Integer, ByVal lngCliente As Integer, ByVal strNombreCorto As String, ByVal strCalle As String, ByVal strNoExterior As String, ByVal strNoInterior As String, ByVal strColonia As String, ByVal strMunicipio As String, ByVal strEstado As String, ByVal strPais As String, ByVal strLocalidad As String, ByVal strReferencia As String, ByVal strCodigo As String, ByVal intActivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal strLatitud As String, ByVal strLongitud As String)
            ' Forwards the 19 values and a Nothing user state to the full overload.
            Me.GuardaDireccionEntrega_V2Async(intdallavio, intID, lngCliente, strNombreCorto, strCalle, strNoExterior, strNoInterior, strColonia, strMunicipio, strEstado, strPais, strLocalidad, strReferencia, strCodigo, intActivo, usuario, maquina, strLatitud, strLongitud, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaDireccionEntrega_V2Async(ByVal intdallavio As Integer, ByVal intID As Integer, ByVal lngCliente As Integer, ByVal strNombreCorto As String, ByVal strCalle As String, ByVal strNoExterior As String, ByVal strNoInterior As String, ByVal strColonia As String, ByVal strMunicipio As String, ByVal strEstado As String, ByVal strPais As String, ByVal strLocalidad As String, ByVal strReferencia As String, ByVal strCodigo As String, ByVal intActivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal strLatitud As String, ByVal strLongitud As String, ByVal userState As Object)
            ' The V2 operation keeps its own completion delegate, created on its first
            ' asynchronous call.
            If (Me.GuardaDireccionEntrega_V2OperationCompleted Is Nothing) Then
                Me.GuardaDireccionEntrega_V2OperationCompleted = AddressOf Me.OnGuardaDireccionEntrega_V2OperationCompleted
            End If
            ' The array has 19 elements in the same order as the synchronous V2 call; dropping the
            ' two coordinates would shift nothing, but the remote operation would receive no
            ' values for them.
            Me.InvokeAsync("GuardaDireccionEntrega_V2", New Object() {intdallavio, intID, lngCliente, strNombreCorto, strCalle, strNoExterior, strNoInterior, strColonia, strMunicipio, strEstado, strPais, strLocalidad, strReferencia, strCodigo, intActivo, usuario, maquina, strLatitud, strLongitud}, Me.GuardaDireccionEntrega_V2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaDireccionEntrega_V2OperationCompleted(ByVal arg As Object)
            ' If no code subscribes to the V2 completion event, the outcome of the asynchronous
            ' call is discarded.
            If (Not (Me.GuardaDireccionEntrega_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with this client as sender, so one handler shared by several
                ' clients can tell them apart.
                RaiseEvent GuardaDireccionEntrega_V2Completed(Me, New GuardaDireccionEntrega_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaPistoleo_AutConsumo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaPistoleo_AutConsumo(ByVal intdallavio As Integer, ByVal intPistoleo As Integer, ByVal intTanque As Integer, ByVal intcliente As Integer, ByVal dblLitros As Double, ByVal strFolio As String, ByVal datfecha As Date, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal dblLitrosAutorizados As Double, ByVal strUnidad As String, ByVal strOperador As String, ByVal strTicket As String) As Object
            ' dblLitros is element 4 and dblLitrosAutorizados element 10, both sent as doubles.
            ' strFolio and strTicket are text at elements 5 and 13. Keeping the two litre values
            ' in these positions matters because both have the same type and a swap would go
            ' unnoticed by the compiler.
            Dim results() As Object = Me.Invoke("GuardaPistoleo_AutConsumo", New Object() {intdallavio, intPistoleo, intTanque, intcliente, dblLitros, strFolio, datfecha, intactivo, usuario, maquina, dblLitrosAutorizados, strUnidad, strOperador, strTicket})
            ' Element 0 of the reply is returned to the caller as is.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaPistoleo_AutConsumoAsync(ByVal intdallavio As Integer, ByVal intPistoleo As Integer, ByVal intTanque As Integer, ByVal intcliente As Integer, ByVal dblLitros As Double, ByVal strFolio As String, ByVal datfecha As Date, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal dblLitrosAutorizados As Double, ByVal strUnidad As String, ByVal strOperador As String, ByVal strTicket As String)
            ' Passes Nothing as the fifteenth argument, so this call cannot be distinguished by
            ' state from other pending calls.
            Me.GuardaPistoleo_AutConsumoAsync(intdallavio, intPistoleo, intTanque, intcliente, dblLitros, strFolio, datfecha, intactivo, usuario, maquina, dblLitrosAutorizados, strUnidad, strOperador, strTicket, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaPistoleo_AutConsumoAsync(ByVal intdallavio As Integer, ByVal intPistoleo As Integer, ByVal intTanque As Integer, ByVal intcliente As Integer, ByVal dblLitros As Double, ByVal strFolio As String, ByVal datfecha As Date, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal dblLitrosAutorizados As Double, ByVal strUnidad As String, ByVal strOperador As String, ByVal strTicket As String, ByVal userState As Object)
            ' Binds this operation's handler on first use; the field then keeps it for the
            ' client's lifetime.
            If (Me.GuardaPistoleo_AutConsumoOperationCompleted Is Nothing) Then
                Me.GuardaPistoleo_AutConsumoOperationCompleted = AddressOf Me.OnGuardaPistoleo_AutConsumoOperationCompleted
            End If
            ' Queues the 14 values in the same order as the synchronous call, with the shared
            ' completion delegate and the caller's user state.
            Me.InvokeAsync("GuardaPistoleo_AutConsumo", New Object() {intdallavio, intPistoleo, intTanque, intcliente, dblLitros, strFolio, datfecha, intactivo, usuario, maquina, dblLitrosAutorizados, strUnidad, strOperador, strTicket}, Me.GuardaPistoleo_AutConsumoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaPistoleo_AutConsumoOperationCompleted(ByVal arg As Object)
            ' Returns immediately when nobody subscribes to GuardaPistoleo_AutConsumoCompleted.
            If (Not (Me.GuardaPistoleo_AutConsumoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the result, error, cancellation flag and user state of the
                ' finished call, which ends the asynchronous path for this operation.
                RaiseEvent GuardaPistoleo_AutConsumoCompleted(Me, New GuardaPistoleo_AutConsumoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
