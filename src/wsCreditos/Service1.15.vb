' Client-side SOAP proxy calls for a set of web service operations: report queries that return
' arrays of typed rows, and registration calls that return a single string. Each operation follows
' the same pattern. A synchronous function packs its arguments, in declaration order, into an
' object array for Invoke and casts the first result. An Async pair forwards to a full overload
' that lazily creates one shared completion delegate, then starts InvokeAsync. A private handler
' turns the framework's completion arguments into the operation's own Completed event. Option
' Strict Off allows the late-bound and narrowing conversions the casts rely on.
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
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Rep_ListadoNotasCondensadoXDIAAsync(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call only and then kept
            ' in this field. Every later call for this operation reuses the same delegate instead
            ' of allocating a new one.
            If (Me.qrySIO8_Rep_ListadoNotasCondensadoXDIAOperationCompleted Is Nothing) Then
                ' The field holds a SendOrPostCallback that points at the private handler below.
                ' InvokeAsync calls it once the SOAP response arrives, fails or is cancelled.
                Me.qrySIO8_Rep_ListadoNotasCondensadoXDIAOperationCompleted = AddressOf Me.OnqrySIO8_Rep_ListadoNotasCondensadoXDIAOperationCompleted
            End If
            ' The operation name string must match the method that carries the SOAP attribute,
            ' because Invoke and InvokeAsync look up the message description by that name. The ten
            ' values must stay in the same order as that method's parameters: they are matched by
            ' position, and a swap would silently send a date or an integer in the wrong element.
            ' userState comes back unchanged in the completion arguments, so callers can tell
            ' overlapping calls apart.
            Me.InvokeAsync("qrySIO8_Rep_ListadoNotasCondensadoXDIA", New Object() {Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fecha_inicial, fecha_final}, Me.qrySIO8_Rep_ListadoNotasCondensadoXDIAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion object as a plain Object, because that is the
        ''' SendOrPostCallback signature. It re-raises that completion as this operation's strongly
        ''' typed Completed event.
        ''' </summary>
        Private Sub OnqrySIO8_Rep_ListadoNotasCondensadoXDIAOperationCompleted(ByVal arg As Object)
            ' The hidden event backing field is Nothing while no handler is attached. Testing it
            ' first skips building event arguments that nobody would receive.
            If (Not (Me.qrySIO8_Rep_ListadoNotasCondensadoXDIACompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes an InvokeCompletedEventArgs to this callback. The cast
                ' only narrows the Object parameter back to that type so its result, error, cancel
                ' flag and user state can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. A failed or
                ' cancelled call therefore reaches subscribers through the same event as a
                ' successful one, and handlers must check Error and Cancelled before they use the
                ' result.
                RaiseEvent qrySIO8_Rep_ListadoNotasCondensadoXDIACompleted(Me, New qrySIO8_Rep_ListadoNotasCondensadoXDIACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Rep_ListadoNotasCondensado_detallado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Rep_ListadoNotasCondensado_detallado(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date) As clsqrySIO8_Rep_ListadoNotasCondensado()
            ' Invoke blocks the calling thread until the response is read. It serializes the ten
            ' boxed arguments as child elements of a wrapper element named after the operation, in
            ' literal, wrapped document style. A SOAP fault raised by the service surfaces here as
            ' an exception rather than as a return value.
            Dim results() As Object = Me.Invoke("qrySIO8_Rep_ListadoNotasCondensado_detallado", New Object() {Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fecha_inicial, fecha_final})
            ' The return value of the operation is the first entry of the results array. CType to
            ' the row-class array succeeds when the deserializer produced that type, and an absent
            ' result stays Nothing, so callers must handle a Nothing array as well as an empty
            ' one.
            Return CType(results(0),clsqrySIO8_Rep_ListadoNotasCondensado())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Rep_ListadoNotasCondensado_detalladoAsync(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date)
            ' This convenience overload passes Nothing as userState, which leaves the caller no
            ' per-call token to tell this call's completion apart from another outstanding one.
            Me.qrySIO8_Rep_ListadoNotasCondensado_detalladoAsync(Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fecha_inicial, fecha_final, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Rep_ListadoNotasCondensado_detalladoAsync(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal userState As Object)
            ' Same lazy, one-time setup of the completion delegate as in the other asynchronous
            ' operations. Only the first call pays for creating it.
            If (Me.qrySIO8_Rep_ListadoNotasCondensado_detalladoOperationCompleted Is Nothing) Then
                Me.qrySIO8_Rep_ListadoNotasCondensado_detalladoOperationCompleted = AddressOf Me.OnqrySIO8_Rep_ListadoNotasCondensado_detalladoOperationCompleted
            End If
            ' The argument order here must stay identical to the synchronous detailed query. The
            ' service sees only element order and names, not which overload built the array.
            Me.InvokeAsync("qrySIO8_Rep_ListadoNotasCondensado_detallado", New Object() {Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fecha_inicial, fecha_final}, Me.qrySIO8_Rep_ListadoNotasCondensado_detalladoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion handler for the detailed report. Its structure is the same as the other
        ''' handlers, but it raises its own event type.
        ''' </summary>
        Private Sub OnqrySIO8_Rep_ListadoNotasCondensado_detalladoOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the completed response is dropped here and the data
            ' returned by the service is never seen.
            If (Not (Me.qrySIO8_Rep_ListadoNotasCondensado_detalladoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO8_Rep_ListadoNotasCondensado_detalladoCompleted(Me, New qrySIO8_Rep_ListadoNotasCondensado_detalladoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8EXVT4120_Sel_Rep_Facturas03", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8EXVT4120_Sel_Rep_Facturas03(ByVal Estacion As String, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal Opcion As Integer, ByVal intCliente As Integer, ByVal RFC As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal Folio_inicial As Integer, ByVal Folio_Final As Integer, ByVal Documento As String, ByVal intEstatus As Integer, ByVal Orden As Integer, ByVal NombreEstacion As String) As clsqryEXVT4120_Sel_Rep_Facturas03()
            ' The argument order differs from the other report calls: intEmpresa comes before
            ' intEstacion. The fourteen values are sent in exactly this order, so reusing an
            ' argument list copied from another query would swap company and station.
            Dim results() As Object = Me.Invoke("qrySIO8EXVT4120_Sel_Rep_Facturas03", New Object() {Estacion, intEmpresa, intEstacion, Opcion, intCliente, RFC, Fecha_inicial, Fecha_final, Folio_inicial, Folio_Final, Documento, intEstatus, Orden, NombreEstacion})
            ' Casts the first result to the invoice row-class array. If the server returns no rows
            ' element, the result is Nothing rather than a zero-length array.
            Return CType(results(0),clsqryEXVT4120_Sel_Rep_Facturas03())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8EXVT4120_Sel_Rep_Facturas03Async(ByVal Estacion As String, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal Opcion As Integer, ByVal intCliente As Integer, ByVal RFC As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal Folio_inicial As Integer, ByVal Folio_Final As Integer, ByVal Documento As String, ByVal intEstatus As Integer, ByVal Orden As Integer, ByVal NombreEstacion As String)
            ' Forwards all fourteen arguments unchanged and appends Nothing as userState.
            Me.qrySIO8EXVT4120_Sel_Rep_Facturas03Async(Estacion, intEmpresa, intEstacion, Opcion, intCliente, RFC, Fecha_inicial, Fecha_final, Folio_inicial, Folio_Final, Documento, intEstatus, Orden, NombreEstacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8EXVT4120_Sel_Rep_Facturas03Async(ByVal Estacion As String, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal Opcion As Integer, ByVal intCliente As Integer, ByVal RFC As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal Folio_inicial As Integer, ByVal Folio_Final As Integer, ByVal Documento As String, ByVal intEstatus As Integer, ByVal Orden As Integer, ByVal NombreEstacion As String, ByVal userState As Object)
            ' Lazy initialization as elsewhere. The delegate field is per proxy instance, so
            ' separate proxy objects each create their own.
            If (Me.qrySIO8EXVT4120_Sel_Rep_Facturas03OperationCompleted Is Nothing) Then
                Me.qrySIO8EXVT4120_Sel_Rep_Facturas03OperationCompleted = AddressOf Me.OnqrySIO8EXVT4120_Sel_Rep_Facturas03OperationCompleted
            End If
            ' The array must mirror the synchronous signature in count and order. For example, RFC
            ' goes in sixth position and NombreEstacion in last, so the service reads each value
            ' from its matching element.
            Me.InvokeAsync("qrySIO8EXVT4120_Sel_Rep_Facturas03", New Object() {Estacion, intEmpresa, intEstacion, Opcion, intCliente, RFC, Fecha_inicial, Fecha_final, Folio_inicial, Folio_Final, Documento, intEstatus, Orden, NombreEstacion}, Me.qrySIO8EXVT4120_Sel_Rep_Facturas03OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the invoice query completion into its typed event for subscribers.
        ''' </summary>
        Private Sub OnqrySIO8EXVT4120_Sel_Rep_Facturas03OperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO8EXVT4120_Sel_Rep_Facturas03CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO8EXVT4120_Sel_Rep_Facturas03Completed(Me, New qrySIO8EXVT4120_Sel_Rep_Facturas03CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Reporte_OTROS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Reporte_OTROS(ByVal Estacion As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date) As clsqrySIO8_Reporte_OTROS()
            ' The smallest request in this group: only the station text and two dates are sent.
            ' Date is a value type, so both bounds always carry a value and cannot be left empty.
            Dim results() As Object = Me.Invoke("qrySIO8_Reporte_OTROS", New Object() {Estacion, Fecha_inicial, Fecha_final})
            ' Casts the single result to the report row array, which is Nothing when the response
            ' carries no result.
            Return CType(results(0),clsqrySIO8_Reporte_OTROS())
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Reporte_OTROSAsync(ByVal Estacion As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date)
            ' Forwards the three arguments and appends Nothing as userState.
            Me.qrySIO8_Reporte_OTROSAsync(Estacion, Fecha_inicial, Fecha_final, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Reporte_OTROSAsync(ByVal Estacion As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal userState As Object)
            ' First-call creation of the shared completion delegate for this report.
            If (Me.qrySIO8_Reporte_OTROSOperationCompleted Is Nothing) Then
                Me.qrySIO8_Reporte_OTROSOperationCompleted = AddressOf Me.OnqrySIO8_Reporte_OTROSOperationCompleted
            End If
            ' Starts the non-blocking request, and the call returns at once. The outcome is
            ' delivered later through the delegate and then the Completed event, not through a
            ' return value.
            Me.InvokeAsync("qrySIO8_Reporte_OTROS", New Object() {Estacion, Fecha_inicial, Fecha_final}, Me.qrySIO8_Reporte_OTROSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed completion event for the report, passing through the service's rows or
        ''' the error.
        ''' </summary>
        Private Sub OnqrySIO8_Reporte_OTROSOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO8_Reporte_OTROSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO8_Reporte_OTROSCompleted(Me, New qrySIO8_Reporte_OTROSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Registro_VentaCombustible", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Registro_VentaCombustible(ByVal strEstacion As String, ByVal fecha As Date, ByVal MagnaPU As Decimal, ByVal MagnaCant As Decimal, ByVal MagnaTotal As Decimal, ByVal PremiumPU As Decimal, ByVal PremiumCant As Decimal, ByVal PremiumTotal As Decimal, ByVal DieselPU As Decimal, ByVal DieselCant As Decimal, ByVal DieselTotal As Decimal, ByVal DieselMarinoPU As Decimal, ByVal DieselMarinoCant As Decimal, ByVal DieselMarinoTotal As Decimal, ByVal MagnaJarreo As Decimal, ByVal PremiumJarreo As Decimal, ByVal DieselJarreo As Decimal, ByVal DieselMarinoJarreo As Decimal) As String
            ' Sends eighteen values. For each of the four products these are a unit price, a
            ' quantity and a total, followed by four additional per-product amounts. Nothing here
            ' derives a total from price and quantity: passing 22.50 and 40 sends whatever total
            ' the caller supplied, not 900.00. All values go exactly as given.
            Dim results() As Object = Me.Invoke("Registro_VentaCombustible", New Object() {strEstacion, fecha, MagnaPU, MagnaCant, MagnaTotal, PremiumPU, PremiumCant, PremiumTotal, DieselPU, DieselCant, DieselTotal, DieselMarinoPU, DieselMarinoCant, DieselMarinoTotal, MagnaJarreo, PremiumJarreo, DieselJarreo, DieselMarinoJarreo})
            ' The registration reply is a string from the service. Its meaning, such as a status
            ' or message, is defined server-side, and the proxy returns it without inspecting it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Registro_VentaCombustibleAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal MagnaPU As Decimal, ByVal MagnaCant As Decimal, ByVal MagnaTotal As Decimal, ByVal PremiumPU As Decimal, ByVal PremiumCant As Decimal, ByVal PremiumTotal As Decimal, ByVal DieselPU As Decimal, ByVal DieselCant As Decimal, ByVal DieselTotal As Decimal, ByVal DieselMarinoPU As Decimal, ByVal DieselMarinoCant As Decimal, ByVal DieselMarinoTotal As Decimal, ByVal MagnaJarreo As Decimal, ByVal PremiumJarreo As Decimal, ByVal DieselJarreo As Decimal, ByVal DieselMarinoJarreo As Decimal)
            ' Forwards all eighteen fuel values in the same order, with Nothing as userState.
            Me.Registro_VentaCombustibleAsync(strEstacion, fecha, MagnaPU, MagnaCant, MagnaTotal, PremiumPU, PremiumCant, PremiumTotal, DieselPU, DieselCant, DieselTotal, DieselMarinoPU, DieselMarinoCant, DieselMarinoTotal, MagnaJarreo, PremiumJarreo, DieselJarreo, DieselMarinoJarreo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Registro_VentaCombustibleAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal MagnaPU As Decimal, ByVal MagnaCant As Decimal, ByVal MagnaTotal As Decimal, ByVal PremiumPU As Decimal, ByVal PremiumCant As Decimal, ByVal PremiumTotal As Decimal, ByVal DieselPU As Decimal, ByVal DieselCant As Decimal, ByVal DieselTotal As Decimal, ByVal DieselMarinoPU As Decimal, ByVal DieselMarinoCant As Decimal, ByVal DieselMarinoTotal As Decimal, ByVal MagnaJarreo As Decimal, ByVal PremiumJarreo As Decimal, ByVal DieselJarreo As Decimal, ByVal DieselMarinoJarreo As Decimal, ByVal userState As Object)
            ' Lazy creation of the completion delegate for fuel sale registration.
            If (Me.Registro_VentaCombustibleOperationCompleted Is Nothing) Then
                Me.Registro_VentaCombustibleOperationCompleted = AddressOf Me.OnRegistro_VentaCombustibleOperationCompleted
            End If
            ' The element order must match the synchronous method. Moving one Decimal would
            ' silently shift every later product's figures, because all of them share the same
            ' type and no conversion error would reveal the mismatch.
            Me.InvokeAsync("Registro_VentaCombustible", New Object() {strEstacion, fecha, MagnaPU, MagnaCant, MagnaTotal, PremiumPU, PremiumCant, PremiumTotal, DieselPU, DieselCant, DieselTotal, DieselMarinoPU, DieselMarinoCant, DieselMarinoTotal, MagnaJarreo, PremiumJarreo, DieselJarreo, DieselMarinoJarreo}, Me.Registro_VentaCombustibleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Re-raises the completion of fuel sale registration, including any SOAP fault, as its
        ''' typed event.
        ''' </summary>
        Private Sub OnRegistro_VentaCombustibleOperationCompleted(ByVal arg As Object)
            ' A registration started asynchronously with no subscriber still runs on the server,
            ' but its returned string and any error are discarded here.
            If (Not (Me.Registro_VentaCombustibleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Registro_VentaCombustibleCompleted(Me, New Registro_VentaCombustibleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Registro_Desgloce_Denominaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Registro_Desgloce_Denominaciones(ByVal intID As Integer, ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno As Integer, ByVal strturno As String, ByVal intnocolecta As Integer, ByVal intFoliocorte As Integer, ByVal strBolsaCorte As String, ByVal Monto As Decimal, ByVal intActivo As Integer, ByVal maquina As String, ByVal usuario As String) As String
            ' Twelve values describing one cash breakdown header, sent in signature order. Monto
            ' is the only Decimal here, and the two trailing strings carry machine and user values
            ' supplied by the caller.
            Dim results() As Object = Me.Invoke("Registro_Desgloce_Denominaciones", New Object() {intID, strestacion, datfecha, intturno, strturno, intnocolecta, intFoliocorte, strBolsaCorte, Monto, intActivo, maquina, usuario})
            ' Returns the service's string reply unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Registro_Desgloce_DenominacionesAsync(ByVal intID As Integer, ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno As Integer, ByVal strturno As String, ByVal intnocolecta As Integer, ByVal intFoliocorte As Integer, ByVal strBolsaCorte As String, ByVal Monto As Decimal, ByVal intActivo As Integer, ByVal maquina As String, ByVal usuario As String)
            ' Forwards the twelve header values with Nothing as userState.
            Me.Registro_Desgloce_DenominacionesAsync(intID, strestacion, datfecha, intturno, strturno, intnocolecta, intFoliocorte, strBolsaCorte, Monto, intActivo, maquina, usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Registro_Desgloce_DenominacionesAsync(ByVal intID As Integer, ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno As Integer, ByVal strturno As String, ByVal intnocolecta As Integer, ByVal intFoliocorte As Integer, ByVal strBolsaCorte As String, ByVal Monto As Decimal, ByVal intActivo As Integer, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            ' One-time creation of the completion delegate for header registration.
            If (Me.Registro_Desgloce_DenominacionesOperationCompleted Is Nothing) Then
                Me.Registro_Desgloce_DenominacionesOperationCompleted = AddressOf Me.OnRegistro_Desgloce_DenominacionesOperationCompleted
            End If
            ' Starts the asynchronous header registration. The intID sent here is passed through
            ' as given, and the proxy assigns or checks no identifier itself.
            Me.InvokeAsync("Registro_Desgloce_Denominaciones", New Object() {intID, strestacion, datfecha, intturno, strturno, intnocolecta, intFoliocorte, strBolsaCorte, Monto, intActivo, maquina, usuario}, Me.Registro_Desgloce_DenominacionesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the header registration completion into its typed event.
        ''' </summary>
        Private Sub OnRegistro_Desgloce_DenominacionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Registro_Desgloce_DenominacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Registro_Desgloce_DenominacionesCompleted(Me, New Registro_Desgloce_DenominacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_MigrarFacturaVales_A_Credito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_MigrarFacturaVales_A_Credito(ByVal strcodigo As String, ByVal dblfactura As Integer, ByVal strletrafolio As String, ByVal strrfc As String, ByVal lngcliente As Integer, ByVal intarea As Integer, ByVal intdepto As Integer) As String
            ' Sends seven values in signature order: code, invoice number, folio letter, RFC,
            ' client, area and department. The second value is declared Integer and is boxed as
            ' such.
            Dim results() As Object = Me.Invoke("qrySIO8_MigrarFacturaVales_A_Credito", New Object() {strcodigo, dblfactura, strletrafolio, strrfc, lngcliente, intarea, intdepto})
            ' Returns the string reply exactly as the service sends it, without parsing it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_MigrarFacturaVales_A_CreditoAsync(ByVal strcodigo As String, ByVal dblfactura As Integer, ByVal strletrafolio As String, ByVal strrfc As String, ByVal lngcliente As Integer, ByVal intarea As Integer, ByVal intdepto As Integer)
            ' Forwards the seven values and appends Nothing as userState.
            Me.qrySIO8_MigrarFacturaVales_A_CreditoAsync(strcodigo, dblfactura, strletrafolio, strrfc, lngcliente, intarea, intdepto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_MigrarFacturaVales_A_CreditoAsync(ByVal strcodigo As String, ByVal dblfactura As Integer, ByVal strletrafolio As String, ByVal strrfc As String, ByVal lngcliente As Integer, ByVal intarea As Integer, ByVal intdepto As Integer, ByVal userState As Object)
            ' Lazily created completion delegate, kept for reuse by later calls on this proxy.
            If (Me.qrySIO8_MigrarFacturaVales_A_CreditoOperationCompleted Is Nothing) Then
                Me.qrySIO8_MigrarFacturaVales_A_CreditoOperationCompleted = AddressOf Me.OnqrySIO8_MigrarFacturaVales_A_CreditoOperationCompleted
            End If
            ' The asynchronous migration request uses the same ordered array as the synchronous
            ' call. Any change to one must be made to both.
            Me.InvokeAsync("qrySIO8_MigrarFacturaVales_A_Credito", New Object() {strcodigo, dblfactura, strletrafolio, strrfc, lngcliente, intarea, intdepto}, Me.qrySIO8_MigrarFacturaVales_A_CreditoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the migration completion event, carrying the result string or the error.
        ''' </summary>
        Private Sub OnqrySIO8_MigrarFacturaVales_A_CreditoOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO8_MigrarFacturaVales_A_CreditoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO8_MigrarFacturaVales_A_CreditoCompleted(Me, New qrySIO8_MigrarFacturaVales_A_CreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Factura_Marino", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Factura_Marino(ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal intFolio As Integer, ByVal strLetrafolio As String, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal strRFC As String, ByVal dblPtaje As Decimal, ByVal datFecha As Date, ByVal dblSubtotal As Decimal, ByVal dblMontoIVA As Decimal, ByVal dblTotal As Decimal, ByVal strCantLetra As String, ByVal usuario As String, ByVal maquina As String, ByVal FecFin As Date, ByVal dblFolioREF As Decimal, ByVal comentario As String) As String
            ' The largest invoice payload: nineteen values. Subtotal, VAT amount and total are
            ' sent as separate Decimals with no check here that subtotal plus VAT equals total, so
            ' the caller must keep them consistent. The amount in words is also supplied by the
            ' caller, not built here.
            Dim results() As Object = Me.Invoke("qrySIO8_Factura_Marino", New Object() {intempresa, intestacion, intFolio, strLetrafolio, lngCliente, intArea, intDepto, strRFC, dblPtaje, datFecha, dblSubtotal, dblMontoIVA, dblTotal, strCantLetra, usuario, maquina, FecFin, dblFolioREF, comentario})
            ' Casts the first result to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Factura_MarinoAsync(ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal intFolio As Integer, ByVal strLetrafolio As String, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal strRFC As String, ByVal dblPtaje As Decimal, ByVal datFecha As Date, ByVal dblSubtotal As Decimal, ByVal dblMontoIVA As Decimal, ByVal dblTotal As Decimal, ByVal strCantLetra As String, ByVal usuario As String, ByVal maquina As String, ByVal FecFin As Date, ByVal dblFolioREF As Decimal, ByVal comentario As String)
            ' Forwards all nineteen invoice values with Nothing as userState.
            Me.qrySIO8_Factura_MarinoAsync(intempresa, intestacion, intFolio, strLetrafolio, lngCliente, intArea, intDepto, strRFC, dblPtaje, datFecha, dblSubtotal, dblMontoIVA, dblTotal, strCantLetra, usuario, maquina, FecFin, dblFolioREF, comentario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qrySIO8_Factura_MarinoAsync(ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal intFolio As Integer, ByVal strLetrafolio As String, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal strRFC As String, ByVal dblPtaje As Decimal, ByVal datFecha As Date, ByVal dblSubtotal As Decimal, ByVal dblMontoIVA As Decimal, ByVal dblTotal As Decimal, ByVal strCantLetra As String, ByVal usuario As String, ByVal maquina As String, ByVal FecFin As Date, ByVal dblFolioREF As Decimal, ByVal comentario As String, ByVal userState As Object)
            ' First-call creation of the invoice completion delegate.
            If (Me.qrySIO8_Factura_MarinoOperationCompleted Is Nothing) Then
                Me.qrySIO8_Factura_MarinoOperationCompleted = AddressOf Me.OnqrySIO8_Factura_MarinoOperationCompleted
            End If
            ' The order must match the synchronous invoice call exactly. Here usuario precedes
            ' maquina, the reverse of the header registration call, so copying argument lists
            ' between the two would swap them.
            Me.InvokeAsync("qrySIO8_Factura_Marino", New Object() {intempresa, intestacion, intFolio, strLetrafolio, lngCliente, intArea, intDepto, strRFC, dblPtaje, datFecha, dblSubtotal, dblMontoIVA, dblTotal, strCantLetra, usuario, maquina, FecFin, dblFolioREF, comentario}, Me.qrySIO8_Factura_MarinoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the invoice completion into its typed event.
        ''' </summary>
        Private Sub OnqrySIO8_Factura_MarinoOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO8_Factura_MarinoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO8_Factura_MarinoCompleted(Me, New qrySIO8_Factura_MarinoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Registro_Detalle_Desgloce_Denominaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Registro_Detalle_Desgloce_Denominaciones(ByVal intID As Integer, ByVal denominacion As Decimal, ByVal cantidad As Decimal, ByVal total As Decimal, ByVal strTipo As String) As String
            ' Sends one denomination line: an identifier, a denomination, a count, a total and a
            ' type string. The proxy does not compute total from denomination times count: 200 by
            ' 3 sends whatever total was passed, not necessarily 600. intID shares its name with
            ' the header call, but nothing here links the two requests.
            Dim results() As Object = Me.Invoke("Registro_Detalle_Desgloce_Denominaciones", New Object() {intID, denominacion, cantidad, total, strTipo})
            ' Returns the string reply for the detail line unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Registro_Detalle_Desgloce_DenominacionesAsync(ByVal intID As Integer, ByVal denominacion As Decimal, ByVal cantidad As Decimal, ByVal total As Decimal, ByVal strTipo As String)
            ' Forwards the five detail values and appends Nothing as userState, so this completion
            ' cannot be told apart from other outstanding detail registrations by its state.
            Me.Registro_Detalle_Desgloce_DenominacionesAsync(intID, denominacion, cantidad, total, strTipo, Nothing)
        End Sub
        
    End Class
    
End Namespace
