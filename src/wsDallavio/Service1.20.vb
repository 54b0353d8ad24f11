Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the DepachoCombustible call without blocking, and returns as soon as the request
        ''' is queued. The outcome arrives only through the DepachoCombustibleCompleted event.
        ''' userState is handed back unchanged in the event arguments' UserState, and it is also the
        ''' key the base class's CancelAsync uses to find this call.
        ''' </summary>
        Public Overloads Sub DepachoCombustibleAsync(ByVal CodigoPlanta As Integer, ByVal nombrePlanta As String, ByVal Identificador As String, ByVal userState As Object)
            ' The callback delegate is built once and cached in the field, so later calls reuse
            ' the same delegate instead of allocating a new one each time.
            If (Me.DepachoCombustibleOperationCompleted Is Nothing) Then
                Me.DepachoCombustibleOperationCompleted = AddressOf Me.OnDepachoCombustibleOperationCompleted
            End If
            ' The operation name must match a method carrying the SOAP method attribute on this
            ' proxy, and the array must list the values in that method's parameter order, because
            ' the base class serializes them by position.
            Me.InvokeAsync("DepachoCombustible", New Object() {CodigoPlanta, nombrePlanta, Identificador}, Me.DepachoCombustibleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the asynchronous request. arg is the base class's
        ''' completion object, which carries the raw result array, any exception, the cancel flag
        ''' and the caller's userState.
        ''' </summary>
        Private Sub OnDepachoCombustibleOperationCompleted(ByVal arg As Object)
            ' DepachoCombustibleCompletedEvent is the hidden delegate field Visual Basic generates
            ' for the event. When nothing is subscribed, the result is dropped silently and no
            ' exception is surfaced.
            If (Not (Me.DepachoCombustibleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation-specific event arguments wrap the raw Results array. A failed or
                ' cancelled call still raises the event, with Error or Cancelled set, so handlers
                ' must check those before reading the result.
                RaiseEvent DepachoCombustibleCompleted(Me, New DepachoCombustibleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is the SOAPAction header value. With the Wrapped style, the
        ''' parameters travel as child elements of a request element named after the operation, and
        ''' they are read back from a response element in the same namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Vehiculos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Vehiculos(ByVal dallavio As Integer, ByVal strDescripcion As String) As TiposVehiculo()
            ' Blocks the calling thread until the HTTP reply arrives. A SOAP fault or a transport
            ' error surfaces as an exception from Invoke rather than as an empty result.
            Dim results() As Object = Me.Invoke("Vehiculos", New Object() {dallavio, strDescripcion})
            ' The return value of the operation is always at index 0 of the results. If the reply
            ' carries no array, the cast passes Nothing through, so callers may receive Nothing
            ' instead of an empty array.
            Return CType(results(0),TiposVehiculo())
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Such calls cannot be told apart
        ''' in the Completed event, and they cannot be targeted by CancelAsync with a specific key.
        ''' </summary>
        Public Overloads Sub VehiculosAsync(ByVal dallavio As Integer, ByVal strDescripcion As String)
            Me.VehiculosAsync(dallavio, strDescripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same asynchronous flow as the DepachoCombustible call. The result reaches subscribers of
        ''' VehiculosCompleted as a TiposVehiculo array inside the event arguments.
        ''' </summary>
        Public Overloads Sub VehiculosAsync(ByVal dallavio As Integer, ByVal strDescripcion As String, ByVal userState As Object)
            If (Me.VehiculosOperationCompleted Is Nothing) Then
                Me.VehiculosOperationCompleted = AddressOf Me.OnVehiculosOperationCompleted
            End If
            ' The two values are listed as dallavio then strDescripcion, which matches the
            ' synchronous Vehiculos signature the base class uses to serialize them.
            Me.InvokeAsync("Vehiculos", New Object() {dallavio, strDescripcion}, Me.VehiculosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion callback for Vehiculos. It is only reachable through the cached delegate
        ''' set up in VehiculosAsync.
        ''' </summary>
        Private Sub OnVehiculosOperationCompleted(ByVal arg As Object)
            If (Not (Me.VehiculosCompletedEvent) Is Nothing) Then
                ' The direct cast assumes the base class always supplies an
                ' InvokeCompletedEventArgs; any other object would throw an InvalidCastException
                ' here, on the completion thread.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VehiculosCompleted(Me, New VehiculosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends three integers and gets back an array of cls_qrySIE_Sel_SaldosCteDeptoArea rows.
        ''' The SOAPAction and the request wrapper name both follow the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIE_Sel_SaldosCteDeptoArea", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIE_Sel_SaldosCteDeptoArea(ByVal dallavio As Integer, ByVal intcliente As Integer, ByVal sucursal As Integer) As cls_qrySIE_Sel_SaldosCteDeptoArea()
            ' Values are listed in declaration order: dallavio, intcliente, sucursal. Reordering
            ' this array without reordering the signature would send each value under the wrong
            ' element.
            Dim results() As Object = Me.Invoke("qrySIE_Sel_SaldosCteDeptoArea", New Object() {dallavio, intcliente, sucursal})
            Return CType(results(0),cls_qrySIE_Sel_SaldosCteDeptoArea())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and otherwise defers entirely to the four-argument overload
        ''' below.
        ''' </summary>
        Public Overloads Sub qrySIE_Sel_SaldosCteDeptoAreaAsync(ByVal dallavio As Integer, ByVal intcliente As Integer, ByVal sucursal As Integer)
            Me.qrySIE_Sel_SaldosCteDeptoAreaAsync(dallavio, intcliente, sucursal, Nothing)
        End Sub
        
        Public Overloads Sub qrySIE_Sel_SaldosCteDeptoAreaAsync(ByVal dallavio As Integer, ByVal intcliente As Integer, ByVal sucursal As Integer, ByVal userState As Object)
            ' Creates the callback delegate lazily. The field stays set for the lifetime of this
            ' proxy instance.
            If (Me.qrySIE_Sel_SaldosCteDeptoAreaOperationCompleted Is Nothing) Then
                Me.qrySIE_Sel_SaldosCteDeptoAreaOperationCompleted = AddressOf Me.OnqrySIE_Sel_SaldosCteDeptoAreaOperationCompleted
            End If
            Me.InvokeAsync("qrySIE_Sel_SaldosCteDeptoArea", New Object() {dallavio, intcliente, sucursal}, Me.qrySIE_Sel_SaldosCteDeptoAreaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises qrySIE_Sel_SaldosCteDeptoAreaCompleted only when at least one handler is
        ''' attached. Otherwise the reply is discarded without notice.
        ''' </summary>
        Private Sub OnqrySIE_Sel_SaldosCteDeptoAreaOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIE_Sel_SaldosCteDeptoAreaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIE_Sel_SaldosCteDeptoAreaCompleted(Me, New qrySIE_Sel_SaldosCteDeptoAreaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three integer inputs as the balances query above but targets a different
        ''' operation and returns cls_qrySIE_Sel_Facturas_01_L rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIE_Sel_Facturas_01_L", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIE_Sel_Facturas_01_L(ByVal dallavio As Integer, ByVal intcliente As Integer, ByVal sucursal As Integer) As cls_qrySIE_Sel_Facturas_01_L()
            ' Blocks until the service replies. The element type of the returned array must match
            ' what the XmlSerializer produced, or the cast below fails.
            Dim results() As Object = Me.Invoke("qrySIE_Sel_Facturas_01_L", New Object() {dallavio, intcliente, sucursal})
            Return CType(results(0),cls_qrySIE_Sel_Facturas_01_L())
        End Function
        
        ''' <summary>
        ''' Overload without userState. Completion is reported through
        ''' qrySIE_Sel_Facturas_01_LCompleted.
        ''' </summary>
        Public Overloads Sub qrySIE_Sel_Facturas_01_LAsync(ByVal dallavio As Integer, ByVal intcliente As Integer, ByVal sucursal As Integer)
            Me.qrySIE_Sel_Facturas_01_LAsync(dallavio, intcliente, sucursal, Nothing)
        End Sub
        
        Public Overloads Sub qrySIE_Sel_Facturas_01_LAsync(ByVal dallavio As Integer, ByVal intcliente As Integer, ByVal sucursal As Integer, ByVal userState As Object)
            If (Me.qrySIE_Sel_Facturas_01_LOperationCompleted Is Nothing) Then
                Me.qrySIE_Sel_Facturas_01_LOperationCompleted = AddressOf Me.OnqrySIE_Sel_Facturas_01_LOperationCompleted
            End If
            ' Reuses the cached callback. userState may be any object, and the base class hands it
            ' back untouched when the event is raised.
            Me.InvokeAsync("qrySIE_Sel_Facturas_01_L", New Object() {dallavio, intcliente, sucursal}, Me.qrySIE_Sel_Facturas_01_LOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion data into qrySIE_Sel_Facturas_01_LCompletedEventArgs
        ''' before raising the event.
        ''' </summary>
        Private Sub OnqrySIE_Sel_Facturas_01_LOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIE_Sel_Facturas_01_LCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIE_Sel_Facturas_01_LCompleted(Me, New qrySIE_Sel_Facturas_01_LCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two integer inputs produce an array of clsMovimientosCliente rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qry_MovimientosBancarios_Cliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qry_MovimientosBancarios_Cliente(ByVal dallavio As Integer, ByVal intcliente As Integer) As clsMovimientosCliente()
            ' The array order, dallavio then intcliente, is the order of this function's
            ' parameters, which is what the serializer relies on.
            Dim results() As Object = Me.Invoke("qry_MovimientosBancarios_Cliente", New Object() {dallavio, intcliente})
            Return CType(results(0),clsMovimientosCliente())
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub qry_MovimientosBancarios_ClienteAsync(ByVal dallavio As Integer, ByVal intcliente As Integer)
            Me.qry_MovimientosBancarios_ClienteAsync(dallavio, intcliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' intcliente and dallavio are sent in this order, and the service maps them by element
        ''' name. The array still has to follow the method's declared order.
        ''' </summary>
        Public Overloads Sub qry_MovimientosBancarios_ClienteAsync(ByVal dallavio As Integer, ByVal intcliente As Integer, ByVal userState As Object)
            ' The callback field is shared by every asynchronous call to this operation made on
            ' this instance.
            If (Me.qry_MovimientosBancarios_ClienteOperationCompleted Is Nothing) Then
                Me.qry_MovimientosBancarios_ClienteOperationCompleted = AddressOf Me.Onqry_MovimientosBancarios_ClienteOperationCompleted
            End If
            ' As written, the array holds dallavio first and intcliente second, the same order as
            ' both the parameters here and the synchronous function.
            Me.InvokeAsync("qry_MovimientosBancarios_Cliente", New Object() {dallavio, intcliente}, Me.qry_MovimientosBancarios_ClienteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises qry_MovimientosBancarios_ClienteCompleted with the raw results, the error, the
        ''' cancel flag and the userState taken from the base class's completion data.
        ''' </summary>
        Private Sub Onqry_MovimientosBancarios_ClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.qry_MovimientosBancarios_ClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qry_MovimientosBancarios_ClienteCompleted(Me, New qry_MovimientosBancarios_ClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes five inputs, mixing integers with one string, and returns
        ''' Clientes_Reporte rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/clientes_reporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function clientes_reporte(ByVal dallavio As Integer, ByVal cliente As Integer, ByVal tipo_cliente As String, ByVal intestatus As Integer, ByVal intcondicion As Integer) As Clientes_Reporte()
            ' Five values in signature order. tipo_cliente is sent as a string element, and the
            ' remaining four values are sent as integer elements.
            Dim results() As Object = Me.Invoke("clientes_reporte", New Object() {dallavio, cliente, tipo_cliente, intestatus, intcondicion})
            Return CType(results(0),Clientes_Reporte())
        End Function
        
        ''' <summary>
        ''' Forwards all five inputs plus Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub clientes_reporteAsync(ByVal dallavio As Integer, ByVal cliente As Integer, ByVal tipo_cliente As String, ByVal intestatus As Integer, ByVal intcondicion As Integer)
            Me.clientes_reporteAsync(dallavio, cliente, tipo_cliente, intestatus, intcondicion, Nothing)
        End Sub
        
        Public Overloads Sub clientes_reporteAsync(ByVal dallavio As Integer, ByVal cliente As Integer, ByVal tipo_cliente As String, ByVal intestatus As Integer, ByVal intcondicion As Integer, ByVal userState As Object)
            If (Me.clientes_reporteOperationCompleted Is Nothing) Then
                Me.clientes_reporteOperationCompleted = AddressOf Me.Onclientes_reporteOperationCompleted
            End If
            ' The array passed here must stay identical in order and length to the one in
            ' clientes_reporte. Otherwise the asynchronous and synchronous paths would send
            ' different requests.
            Me.InvokeAsync("clientes_reporte", New Object() {dallavio, cliente, tipo_cliente, intestatus, intcondicion}, Me.clientes_reporteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' When clientes_reporteCompleted has no subscribers, the report result is dropped.
        ''' </summary>
        Private Sub Onclientes_reporteOperationCompleted(ByVal arg As Object)
            If (Not (Me.clientes_reporteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent clientes_reporteCompleted(Me, New clientes_reporteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs and result type as Vehiculos, but it targets the distinct Vehiculos_WEB
        ''' operation and SOAPAction, so the service may answer differently.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Vehiculos_WEB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Vehiculos_WEB(ByVal dallavio As Integer, ByVal strDescripcion As String) As TiposVehiculo()
            ' Only the operation name differs from Vehiculos. That name selects which attributed
            ' method's metadata the base class uses to build the request.
            Dim results() As Object = Me.Invoke("Vehiculos_WEB", New Object() {dallavio, strDescripcion})
            Return CType(results(0),TiposVehiculo())
        End Function
        
        Public Overloads Sub Vehiculos_WEBAsync(ByVal dallavio As Integer, ByVal strDescripcion As String)
            Me.Vehiculos_WEBAsync(dallavio, strDescripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own cached delegate, separate from the one used by VehiculosAsync, so the two
        ''' operations raise different events.
        ''' </summary>
        Public Overloads Sub Vehiculos_WEBAsync(ByVal dallavio As Integer, ByVal strDescripcion As String, ByVal userState As Object)
            If (Me.Vehiculos_WEBOperationCompleted Is Nothing) Then
                Me.Vehiculos_WEBOperationCompleted = AddressOf Me.OnVehiculos_WEBOperationCompleted
            End If
            Me.InvokeAsync("Vehiculos_WEB", New Object() {dallavio, strDescripcion}, Me.Vehiculos_WEBOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Vehiculos_WEBCompleted, never VehiculosCompleted, even though both carry
        ''' TiposVehiculo arrays.
        ''' </summary>
        Private Sub OnVehiculos_WEBOperationCompleted(ByVal arg As Object)
            If (Not (Me.Vehiculos_WEBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Vehiculos_WEBCompleted(Me, New Vehiculos_WEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two Date inputs are serialized by XmlSerializer as xsd:dateTime values. Time zone
        ''' and time-of-day handling are therefore set by that serializer, not by this code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaPedidos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaPedidos(ByVal intDallavio As Integer, ByVal intCliente As Integer, ByVal fecha_incial As Date, ByVal fecha_final As Date, ByVal intEstatus As Integer, ByVal intArea As Integer) As ListaPedidos()
            ' Six values are sent, in order: intDallavio, intCliente, fecha_incial, fecha_final,
            ' intEstatus, intArea.
            Dim results() As Object = Me.Invoke("ListaPedidos", New Object() {intDallavio, intCliente, fecha_incial, fecha_final, intEstatus, intArea})
            Return CType(results(0),ListaPedidos())
        End Function
        
        ''' <summary>
        ''' Forwards the six inputs with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ListaPedidosAsync(ByVal intDallavio As Integer, ByVal intCliente As Integer, ByVal fecha_incial As Date, ByVal fecha_final As Date, ByVal intEstatus As Integer, ByVal intArea As Integer)
            Me.ListaPedidosAsync(intDallavio, intCliente, fecha_incial, fecha_final, intEstatus, intArea, Nothing)
        End Sub
        
        Public Overloads Sub ListaPedidosAsync(ByVal intDallavio As Integer, ByVal intCliente As Integer, ByVal fecha_incial As Date, ByVal fecha_final As Date, ByVal intEstatus As Integer, ByVal intArea As Integer, ByVal userState As Object)
            If (Me.ListaPedidosOperationCompleted Is Nothing) Then
                Me.ListaPedidosOperationCompleted = AddressOf Me.OnListaPedidosOperationCompleted
            End If
            ' The same six-value array as the synchronous call, dispatched in the background with
            ' the cached ListaPedidos callback.
            Me.InvokeAsync("ListaPedidos", New Object() {intDallavio, intCliente, fecha_incial, fecha_final, intEstatus, intArea}, Me.ListaPedidosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data in ListaPedidosCompletedEventArgs. Handlers read the
        ''' ListaPedidos array from that wrapper.
        ''' </summary>
        Private Sub OnListaPedidosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaPedidosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaPedidosCompleted(Me, New ListaPedidosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Thirteen inputs, all integers except fechacorte, which is sent as a plain string. Any
        ''' date format it carries is passed through unchanged and is up to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1(ByVal intDallavio As Integer, ByVal inttipo As Integer, ByVal inttipo2 As Integer, ByVal intEstatus As Integer, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal fechacorte As String, ByVal intorden As Integer, ByVal diasvence As Integer, ByVal incluir As Integer) As qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1()
            ' With thirteen positional values, a mismatch between this array and the signature
            ' would not be caught at compile time. The order must be kept exactly in step with the
            ' parameter list.
            Dim results() As Object = Me.Invoke("qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1", New Object() {intDallavio, inttipo, inttipo2, intEstatus, lngcliente, intArea, intDepto, intempresa, intestacion, fechacorte, intorden, diasvence, incluir})
            Return CType(results(0),qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1())
        End Function
        
        ''' <summary>
        ''' Forwards all thirteen inputs and appends Nothing as userState.
        ''' </summary>
        Public Overloads Sub qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1Async(ByVal intDallavio As Integer, ByVal inttipo As Integer, ByVal inttipo2 As Integer, ByVal intEstatus As Integer, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal fechacorte As String, ByVal intorden As Integer, ByVal diasvence As Integer, ByVal incluir As Integer)
            Me.qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1Async(intDallavio, inttipo, inttipo2, intEstatus, lngcliente, intArea, intDepto, intempresa, intestacion, fechacorte, intorden, diasvence, incluir, Nothing)
        End Sub
        
        ''' <summary>
        ''' Must build the same thirteen-element array as the synchronous function, or the two paths
        ''' would send different requests for the same arguments.
        ''' </summary>
        Public Overloads Sub qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1Async(ByVal intDallavio As Integer, ByVal inttipo As Integer, ByVal inttipo2 As Integer, ByVal intEstatus As Integer, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal fechacorte As String, ByVal intorden As Integer, ByVal diasvence As Integer, ByVal incluir As Integer, ByVal userState As Object)
            If (Me.qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1OperationCompleted Is Nothing) Then
                Me.qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1OperationCompleted = AddressOf Me.OnqryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1OperationCompleted
            End If
            ' The thirteen values are sent in the same order as the synchronous function, followed
            ' by the cached callback and userState.
            Me.InvokeAsync("qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1", New Object() {intDallavio, inttipo, inttipo2, intEstatus, lngcliente, intArea, intDepto, intempresa, intestacion, fechacorte, intorden, diasvence, incluir}, Me.qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1Completed with the results once the reply
        ''' arrives.
        ''' </summary>
        Private Sub OnqryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1OperationCompleted(ByVal arg As Object)
            If (Not (Me.qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1Completed(Me, New qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same thirteen inputs as the C1 query and returns the same row type,
        ''' qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1. Only the operation name and SOAPAction differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qryEXCC4040_Sel_Rep_Antiguedad_CtesDet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qryEXCC4040_Sel_Rep_Antiguedad_CtesDet(ByVal intDallavio As Integer, ByVal inttipo As Integer, ByVal inttipo2 As Integer, ByVal intEstatus As Integer, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal fechacorte As String, ByVal intorden As Integer, ByVal diasvence As Integer, ByVal incluir As Integer) As qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1()
            ' The operation name selects the CtesDet metadata. The parameter array is otherwise
            ' identical to the one used by the C1 query.
            Dim results() As Object = Me.Invoke("qryEXCC4040_Sel_Rep_Antiguedad_CtesDet", New Object() {intDallavio, inttipo, inttipo2, intEstatus, lngcliente, intArea, intDepto, intempresa, intestacion, fechacorte, intorden, diasvence, incluir})
            ' Because both operations share a row type, code that consumes either result can treat
            ' the two arrays the same way.
            Return CType(results(0),qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1())
        End Function
        
        Public Overloads Sub qryEXCC4040_Sel_Rep_Antiguedad_CtesDetAsync(ByVal intDallavio As Integer, ByVal inttipo As Integer, ByVal inttipo2 As Integer, ByVal intEstatus As Integer, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal fechacorte As String, ByVal intorden As Integer, ByVal diasvence As Integer, ByVal incluir As Integer)
            Me.qryEXCC4040_Sel_Rep_Antiguedad_CtesDetAsync(intDallavio, inttipo, inttipo2, intEstatus, lngcliente, intArea, intDepto, intempresa, intestacion, fechacorte, intorden, diasvence, incluir, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same structure as the C1 asynchronous overload, but it uses its own callback field and
        ''' event.
        ''' </summary>
        Public Overloads Sub qryEXCC4040_Sel_Rep_Antiguedad_CtesDetAsync(ByVal intDallavio As Integer, ByVal inttipo As Integer, ByVal inttipo2 As Integer, ByVal intEstatus As Integer, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal fechacorte As String, ByVal intorden As Integer, ByVal diasvence As Integer, ByVal incluir As Integer, ByVal userState As Object)
            If (Me.qryEXCC4040_Sel_Rep_Antiguedad_CtesDetOperationCompleted Is Nothing) Then
                Me.qryEXCC4040_Sel_Rep_Antiguedad_CtesDetOperationCompleted = AddressOf Me.OnqryEXCC4040_Sel_Rep_Antiguedad_CtesDetOperationCompleted
            End If
            ' Sends the thirteen values under the CtesDet operation name, with the CtesDet
            ' callback.
            Me.InvokeAsync("qryEXCC4040_Sel_Rep_Antiguedad_CtesDet", New Object() {intDallavio, inttipo, inttipo2, intEstatus, lngcliente, intArea, intDepto, intempresa, intestacion, fechacorte, intorden, diasvence, incluir}, Me.qryEXCC4040_Sel_Rep_Antiguedad_CtesDetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompleted, which is distinct from the C1
        ''' event even though both carry the same row type.
        ''' </summary>
        Private Sub OnqryEXCC4040_Sel_Rep_Antiguedad_CtesDetOperationCompleted(ByVal arg As Object)
            If (Not (Me.qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompleted(Me, New qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two inputs, an integer and a string, return an array of clsDireccionesEntrega.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Direcciones_Entrega", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Direcciones_Entrega(ByVal dallavio As Integer, ByVal strDescripcion As String) As clsDireccionesEntrega()
            ' Values are sent in the order dallavio, strDescripcion.
            Dim results() As Object = Me.Invoke("Direcciones_Entrega", New Object() {dallavio, strDescripcion})
            Return CType(results(0),clsDireccionesEntrega())
        End Function
        
        Public Overloads Sub Direcciones_EntregaAsync(ByVal dallavio As Integer, ByVal strDescripcion As String)
            Me.Direcciones_EntregaAsync(dallavio, strDescripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Direcciones_Entrega callback on first use and then queues the request.
        ''' </summary>
        Public Overloads Sub Direcciones_EntregaAsync(ByVal dallavio As Integer, ByVal strDescripcion As String, ByVal userState As Object)
            If (Me.Direcciones_EntregaOperationCompleted Is Nothing) Then
                Me.Direcciones_EntregaOperationCompleted = AddressOf Me.OnDirecciones_EntregaOperationCompleted
            End If
            Me.InvokeAsync("Direcciones_Entrega", New Object() {dallavio, strDescripcion}, Me.Direcciones_EntregaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Drops the reply unless something is subscribed to Direcciones_EntregaCompleted.
        ''' </summary>
        Private Sub OnDirecciones_EntregaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Direcciones_EntregaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Direcciones_EntregaCompleted(Me, New Direcciones_EntregaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both inputs are integers, including dblnota, so each is serialized as an integer
        ''' element. The result is an array of clsDatosNotaCredito.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_DatoNotas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_DatoNotas(ByVal dallavio As Integer, ByVal dblnota As Integer) As clsDatosNotaCredito()
            ' Blocks until the service replies. The result is then read from index 0, as with the
            ' other operations.
            Dim results() As Object = Me.Invoke("Consulta_DatoNotas", New Object() {dallavio, dblnota})
            Return CType(results(0),clsDatosNotaCredito())
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Consulta_DatoNotasAsync(ByVal dallavio As Integer, ByVal dblnota As Integer)
            Me.Consulta_DatoNotasAsync(dallavio, dblnota, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy-callback pattern as the other operations, here wired to
        ''' OnConsulta_DatoNotasOperationCompleted.
        ''' </summary>
        Public Overloads Sub Consulta_DatoNotasAsync(ByVal dallavio As Integer, ByVal dblnota As Integer, ByVal userState As Object)
            If (Me.Consulta_DatoNotasOperationCompleted Is Nothing) Then
                Me.Consulta_DatoNotasOperationCompleted = AddressOf Me.OnConsulta_DatoNotasOperationCompleted
            End If
            ' Queues the request with dallavio and dblnota in signature order. The result is
            ' reported through the cached callback.
            Me.InvokeAsync("Consulta_DatoNotas", New Object() {dallavio, dblnota}, Me.Consulta_DatoNotasOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
