' Client-side SOAP proxy calls for a web service: each remote operation has a blocking method that
' passes its arguments to the base class Invoke and casts the first returned element to the
' declared type. Each operation also has two Async overloads and a private completion callback.
' The short overload forwards Nothing as user state to the full one, which creates the
' per-operation callback delegate on first use, caches it in a field and passes it to InvokeAsync.
' When the request ends, the callback converts the base class's InvokeCompletedEventArgs into an
' event-specific arguments object and raises the matching Completed event, but only if a handler
' is attached. Option Strict Off relaxes implicit conversions here, although every result is
' converted with an explicit CType.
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
        
        ''' <summary>
        ''' Starts the qrySIO8_App_FacturasOtros_V2 operation without blocking. The caller sees the
        ''' outcome only through the qrySIO8_App_FacturasOtros_V2Completed event, so attach a
        ''' handler before calling or the result, including any error, is lost.
        ''' </summary>
        Public Overloads Sub qrySIO8_App_FacturasOtros_V2Async(ByVal strestacion As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal lngCliente As Integer, ByVal datfecha As Date, ByVal usuario As String, ByVal maquina As String, ByVal strObs As String, ByVal srtTipoPago As String, ByVal strcuentapago As String, ByVal detalle As Integer, ByVal intproducto As Integer, ByVal dblCantidad As Decimal, ByVal dblPrecioU As Decimal, ByVal dblIVA As Decimal, ByVal dblSubtotal_Detalle As Decimal, ByVal dblMontoIVA_DETALLE As Decimal, ByVal dbltotal_DETALLE As Decimal, ByVal sp As String, ByVal decimales As Integer, ByVal userState As Object)
            ' The callback delegate is built on the first call and kept in the field, so later
            ' calls reuse the same delegate instead of allocating a new one each time.
            If (Me.qrySIO8_App_FacturasOtros_V2OperationCompleted Is Nothing) Then
                Me.qrySIO8_App_FacturasOtros_V2OperationCompleted = AddressOf Me.OnqrySIO8_App_FacturasOtros_V2OperationCompleted
            End If
            ' The array holds 20 values in the remote method's parameter order, and the base class
            ' maps them by position. Swapping two entries of the same type, such as
            ' dblSubtotal_Detalle and dblMontoIVA_DETALLE, compiles fine but sends each amount
            ' under the other's name. The operation name string must match a method of this class
            ' that carries SoapDocumentMethodAttribute, because the base class reads the SOAP
            ' action and namespaces from that method.
            Me.InvokeAsync("qrySIO8_App_FacturasOtros_V2", New Object() {strestacion, intArea, intDepto, lngCliente, datfecha, usuario, maquina, strObs, srtTipoPago, strcuentapago, detalle, intproducto, dblCantidad, dblPrecioU, dblIVA, dblSubtotal_Detalle, dblMontoIVA_DETALLE, dbltotal_DETALLE, sp, decimales}, Me.qrySIO8_App_FacturasOtros_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the asynchronous request finishes, cancels or fails. The
        ''' argument it passes is an InvokeCompletedEventArgs, which is why the CType below is
        ''' expected to succeed.
        ''' </summary>
        Private Sub OnqrySIO8_App_FacturasOtros_V2OperationCompleted(ByVal arg As Object)
            ' With no handler attached nothing is raised, so a failure of this call goes unnoticed
            ' by the application.
            If (Not (Me.qrySIO8_App_FacturasOtros_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed to the typed arguments class along with Error,
                ' Cancelled and UserState. Handlers should check Error and Cancelled before using
                ' the result.
                RaiseEvent qrySIO8_App_FacturasOtros_V2Completed(Me, New qrySIO8_App_FacturasOtros_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces come from this attribute.
        ''' Literal use with wrapped style serializes the arguments as child elements of a single
        ''' element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/layout", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub layout(ByVal strestacion As String, ByVal strletrafolio As String, ByVal factura As Integer, ByVal maquina As String, ByVal sp As String)
            ' Invoke blocks until the response arrives. The returned array is ignored because this
            ' operation declares no return value, and a SOAP fault from the server surfaces as an
            ' exception thrown from this call.
            Me.Invoke("layout", New Object() {strestacion, strletrafolio, factura, maquina, sp})
        End Sub
        
        ''' <summary>
        ''' Passing Nothing as user state means the Completed handler cannot tell this call apart
        ''' from other calls made the same way, and the call cannot be singled out for cancellation.
        ''' </summary>
        Public Overloads Sub layoutAsync(ByVal strestacion As String, ByVal strletrafolio As String, ByVal factura As Integer, ByVal maquina As String, ByVal sp As String)
            Me.layoutAsync(strestacion, strletrafolio, factura, maquina, sp, Nothing)
        End Sub
        
        ''' <summary>
        ''' The base class tracks pending calls by userState. Reusing an object that still belongs
        ''' to an unfinished call is rejected, so overlapping calls need a distinct state object
        ''' each.
        ''' </summary>
        Public Overloads Sub layoutAsync(ByVal strestacion As String, ByVal strletrafolio As String, ByVal factura As Integer, ByVal maquina As String, ByVal sp As String, ByVal userState As Object)
            If (Me.layoutOperationCompleted Is Nothing) Then
                Me.layoutOperationCompleted = AddressOf Me.OnlayoutOperationCompleted
            End If
            ' Five values in the same order as the parameters of the blocking layout method, which
            ' shares this operation name.
            Me.InvokeAsync("layout", New Object() {strestacion, strletrafolio, factura, maquina, sp}, Me.layoutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for layout. Its handler receives only error, cancellation and user
        ''' state.
        ''' </summary>
        Private Sub OnlayoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.layoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is enough here because the operation returns
                ' nothing and there are no Results to carry.
                RaiseEvent layoutCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request as layout with decimales added as a sixth wrapped element. It is sent under
        ''' its own SOAP action, so the server treats the two as separate operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/layout_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub layout_V2(ByVal strestacion As String, ByVal strletrafolio As String, ByVal factura As Integer, ByVal maquina As String, ByVal sp As String, ByVal decimales As Integer)
            ' Six values. decimales goes last, matching its position in the signature, and the
            ' response is ignored as in layout.
            Me.Invoke("layout_V2", New Object() {strestacion, strletrafolio, factura, maquina, sp, decimales})
        End Sub
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub layout_V2Async(ByVal strestacion As String, ByVal strletrafolio As String, ByVal factura As Integer, ByVal maquina As String, ByVal sp As String, ByVal decimales As Integer)
            Me.layout_V2Async(strestacion, strletrafolio, factura, maquina, sp, decimales, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods, with a field of its own so that
        ''' layout and layout_V2 completions never share a callback.
        ''' </summary>
        Public Overloads Sub layout_V2Async(ByVal strestacion As String, ByVal strletrafolio As String, ByVal factura As Integer, ByVal maquina As String, ByVal sp As String, ByVal decimales As Integer, ByVal userState As Object)
            If (Me.layout_V2OperationCompleted Is Nothing) Then
                Me.layout_V2OperationCompleted = AddressOf Me.Onlayout_V2OperationCompleted
            End If
            ' The operation name must stay "layout_V2". Reusing "layout" would send the six-value
            ' array under metadata that describes five parameters.
            Me.InvokeAsync("layout_V2", New Object() {strestacion, strletrafolio, factura, maquina, sp, decimales}, Me.layout_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Like the layout callback, this one raises a Completed event with no result payload.
        ''' </summary>
        Private Sub Onlayout_V2OperationCompleted(ByVal arg As Object)
            If (Not (Me.layout_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent layout_V2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends seven values and returns the String found in the first slot of the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/guardar_producto", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function guardar_producto(ByVal strestacion As String, ByVal intproducto As Integer, ByVal strnombre As String, ByVal dblPrecio As Decimal, ByVal intTipoProd As Integer, ByVal strusuario As String, ByVal strmaquina As String) As String
            ' The array order follows the signature: station, product number, name, price, type,
            ' user, machine.
            Dim results() As Object = Me.Invoke("guardar_producto", New Object() {strestacion, intproducto, strnombre, dblPrecio, intTipoProd, strusuario, strmaquina})
            ' results(0) is the deserialized return element. The explicit CType keeps the String
            ' conversion visible even though Option Strict Off would allow an implicit one.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same arguments as guardar_producto, with Nothing passed as user state.
        ''' </summary>
        Public Overloads Sub guardar_productoAsync(ByVal strestacion As String, ByVal intproducto As Integer, ByVal strnombre As String, ByVal dblPrecio As Decimal, ByVal intTipoProd As Integer, ByVal strusuario As String, ByVal strmaquina As String)
            Me.guardar_productoAsync(strestacion, intproducto, strnombre, dblPrecio, intTipoProd, strusuario, strmaquina, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call gets its own completion bookkeeping in the base class, and this operation's
        ''' delegate field is shared by all of its calls.
        ''' </summary>
        Public Overloads Sub guardar_productoAsync(ByVal strestacion As String, ByVal intproducto As Integer, ByVal strnombre As String, ByVal dblPrecio As Decimal, ByVal intTipoProd As Integer, ByVal strusuario As String, ByVal strmaquina As String, ByVal userState As Object)
            If (Me.guardar_productoOperationCompleted Is Nothing) Then
                Me.guardar_productoOperationCompleted = AddressOf Me.Onguardar_productoOperationCompleted
            End If
            ' The order must match guardar_producto's signature, because this name selects that
            ' method's serialization metadata.
            Me.InvokeAsync("guardar_producto", New Object() {strestacion, intproducto, strnombre, dblPrecio, intTipoProd, strusuario, strmaquina}, Me.guardar_productoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps Results in guardar_productoCompletedEventArgs so handlers can read the returned
        ''' String.
        ''' </summary>
        Private Sub Onguardar_productoOperationCompleted(ByVal arg As Object)
            If (Not (Me.guardar_productoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent guardar_productoCompleted(Me, New guardar_productoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from guardar_producto only by the trailing fecha Date, sent under a separate
        ''' SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/guardar_producto_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function guardar_producto_V2(ByVal strestacion As String, ByVal intproducto As Integer, ByVal strnombre As String, ByVal dblPrecio As Decimal, ByVal intTipoProd As Integer, ByVal strusuario As String, ByVal strmaquina As String, ByVal fecha As Date) As String
            ' fecha is serialized as an XML dateTime. Its DateTimeKind decides whether an offset,
            ' a trailing Z or no zone at all is written, so Local and Unspecified values of the
            ' same clock time can reach the server differently.
            Dim results() As Object = Me.Invoke("guardar_producto_V2", New Object() {strestacion, intproducto, strnombre, dblPrecio, intTipoProd, strusuario, strmaquina, fecha})
            ' The first result slot again holds the String return value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Adds a Nothing user state and delegates to the full overload.
        ''' </summary>
        Public Overloads Sub guardar_producto_V2Async(ByVal strestacion As String, ByVal intproducto As Integer, ByVal strnombre As String, ByVal dblPrecio As Decimal, ByVal intTipoProd As Integer, ByVal strusuario As String, ByVal strmaquina As String, ByVal fecha As Date)
            Me.guardar_producto_V2Async(strestacion, intproducto, strnombre, dblPrecio, intTipoProd, strusuario, strmaquina, fecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' Eight values plus userState. The extra fecha keeps this overload from clashing with
        ''' guardar_productoAsync.
        ''' </summary>
        Public Overloads Sub guardar_producto_V2Async(ByVal strestacion As String, ByVal intproducto As Integer, ByVal strnombre As String, ByVal dblPrecio As Decimal, ByVal intTipoProd As Integer, ByVal strusuario As String, ByVal strmaquina As String, ByVal fecha As Date, ByVal userState As Object)
            If (Me.guardar_producto_V2OperationCompleted Is Nothing) Then
                Me.guardar_producto_V2OperationCompleted = AddressOf Me.Onguardar_producto_V2OperationCompleted
            End If
            ' fecha is the eighth element, matching the blocking method's last parameter.
            Me.InvokeAsync("guardar_producto_V2", New Object() {strestacion, intproducto, strnombre, dblPrecio, intTipoProd, strusuario, strmaquina, fecha}, Me.guardar_producto_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for guardar_producto_V2 uses its own arguments type, separate from
        ''' guardar_producto's.
        ''' </summary>
        Private Sub Onguardar_producto_V2OperationCompleted(ByVal arg As Object)
            If (Not (Me.guardar_producto_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent guardar_producto_V2Completed(Me, New guardar_producto_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' intanio and intmes are sent as plain integers with no client-side check, so a month
        ''' value of 13 or 0 reaches the server unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_Revision_Precio_del_MES", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO8_Revision_Precio_del_MES(ByVal strestacion As String, ByVal intanio As Integer, ByVal intmes As Integer) As String
            ' Three values, in the order station, year value, month value.
            Dim results() As Object = Me.Invoke("qrySIO8_Revision_Precio_del_MES", New Object() {strestacion, intanio, intmes})
            ' The response's first element is returned as a String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Nothing user state: several calls of this kind cannot be told apart in the handler.
        ''' </summary>
        Public Overloads Sub qrySIO8_Revision_Precio_del_MESAsync(ByVal strestacion As String, ByVal intanio As Integer, ByVal intmes As Integer)
            Me.qrySIO8_Revision_Precio_del_MESAsync(strestacion, intanio, intmes, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets up the cached callback once, then queues the request.
        ''' </summary>
        Public Overloads Sub qrySIO8_Revision_Precio_del_MESAsync(ByVal strestacion As String, ByVal intanio As Integer, ByVal intmes As Integer, ByVal userState As Object)
            If (Me.qrySIO8_Revision_Precio_del_MESOperationCompleted Is Nothing) Then
                Me.qrySIO8_Revision_Precio_del_MESOperationCompleted = AddressOf Me.OnqrySIO8_Revision_Precio_del_MESOperationCompleted
            End If
            ' Same three values as the blocking call, in the same order.
            Me.InvokeAsync("qrySIO8_Revision_Precio_del_MES", New Object() {strestacion, intanio, intmes}, Me.qrySIO8_Revision_Precio_del_MESOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes Results on so the handler can read the String from the typed arguments.
        ''' </summary>
        Private Sub OnqrySIO8_Revision_Precio_del_MESOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO8_Revision_Precio_del_MESCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO8_Revision_Precio_del_MESCompleted(Me, New qrySIO8_Revision_Precio_del_MESCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of clsqrySIO_Sel_MovtosDetporCte deserialized from the response. tipo,
        ''' lngcliente, intarea and intdepto all travel as integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_Sel_MovtosDetporCte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO_Sel_MovtosDetporCte(ByVal strestacion As String, ByVal fecha As Date, ByVal tipo As Integer, ByVal lngcliente As Integer, ByVal intarea As Integer, ByVal intdepto As Integer) As clsqrySIO_Sel_MovtosDetporCte()
            ' The order must follow the signature, because fecha and the four integers are matched
            ' by position. Swapping intarea and intdepto would send each value under the other's
            ' name with no error.
            Dim results() As Object = Me.Invoke("qrySIO_Sel_MovtosDetporCte", New Object() {strestacion, fecha, tipo, lngcliente, intarea, intdepto})
            ' The first result slot holds the whole array, so a single CType to the array type
            ' covers every record.
            Return CType(results(0),clsqrySIO_Sel_MovtosDetporCte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub qrySIO_Sel_MovtosDetporCteAsync(ByVal strestacion As String, ByVal fecha As Date, ByVal tipo As Integer, ByVal lngcliente As Integer, ByVal intarea As Integer, ByVal intdepto As Integer)
            Me.qrySIO_Sel_MovtosDetporCteAsync(strestacion, fecha, tipo, lngcliente, intarea, intdepto, Nothing)
        End Sub
        
        ''' <summary>
        ''' Six arguments plus userState, matching the blocking method's parameters one for one.
        ''' </summary>
        Public Overloads Sub qrySIO_Sel_MovtosDetporCteAsync(ByVal strestacion As String, ByVal fecha As Date, ByVal tipo As Integer, ByVal lngcliente As Integer, ByVal intarea As Integer, ByVal intdepto As Integer, ByVal userState As Object)
            If (Me.qrySIO_Sel_MovtosDetporCteOperationCompleted Is Nothing) Then
                Me.qrySIO_Sel_MovtosDetporCteOperationCompleted = AddressOf Me.OnqrySIO_Sel_MovtosDetporCteOperationCompleted
            End If
            ' The operation name selects the metadata of qrySIO_Sel_MovtosDetporCte in this class.
            Me.InvokeAsync("qrySIO_Sel_MovtosDetporCte", New Object() {strestacion, fecha, tipo, lngcliente, intarea, intdepto}, Me.qrySIO_Sel_MovtosDetporCteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises qrySIO_Sel_MovtosDetporCteCompleted with the raw Results array for the typed
        ''' arguments to unpack.
        ''' </summary>
        Private Sub OnqrySIO_Sel_MovtosDetporCteOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO_Sel_MovtosDetporCteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO_Sel_MovtosDetporCteCompleted(Me, New qrySIO_Sel_MovtosDetporCteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' intestacion is declared as String despite its prefix and is serialized as text.
        ''' intempresa and lngcliente are integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_Marino_Sel_MovtosDetporCte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO_Marino_Sel_MovtosDetporCte(ByVal intempresa As Integer, ByVal intestacion As String, ByVal lngcliente As Integer) As clsqrySIO_Marino_Sel_MovtosDet()
            ' Three values: intempresa first, then intestacion, then lngcliente.
            Dim results() As Object = Me.Invoke("qrySIO_Marino_Sel_MovtosDetporCte", New Object() {intempresa, intestacion, lngcliente})
            ' Returns an array of clsqrySIO_Marino_Sel_MovtosDet, a different element type from
            ' the other movement queries here.
            Return CType(results(0),clsqrySIO_Marino_Sel_MovtosDet())
        End Function
        
        ''' <summary>
        ''' Convenience overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub qrySIO_Marino_Sel_MovtosDetporCteAsync(ByVal intempresa As Integer, ByVal intestacion As String, ByVal lngcliente As Integer)
            Me.qrySIO_Marino_Sel_MovtosDetporCteAsync(intempresa, intestacion, lngcliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other Async overloads, with this operation's own delegate field.
        ''' </summary>
        Public Overloads Sub qrySIO_Marino_Sel_MovtosDetporCteAsync(ByVal intempresa As Integer, ByVal intestacion As String, ByVal lngcliente As Integer, ByVal userState As Object)
            If (Me.qrySIO_Marino_Sel_MovtosDetporCteOperationCompleted Is Nothing) Then
                Me.qrySIO_Marino_Sel_MovtosDetporCteOperationCompleted = AddressOf Me.OnqrySIO_Marino_Sel_MovtosDetporCteOperationCompleted
            End If
            ' Argument order must match the blocking method, because the base class maps values by
            ' position.
            Me.InvokeAsync("qrySIO_Marino_Sel_MovtosDetporCte", New Object() {intempresa, intestacion, lngcliente}, Me.qrySIO_Marino_Sel_MovtosDetporCteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback that wraps Results in this operation's typed arguments.
        ''' </summary>
        Private Sub OnqrySIO_Marino_Sel_MovtosDetporCteOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO_Marino_Sel_MovtosDetporCteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO_Marino_Sel_MovtosDetporCteCompleted(Me, New qrySIO_Marino_Sel_MovtosDetporCteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the same element type as qrySIO_Sel_MovtosDetporCte, so callers can process both
        ''' results with the same code. Its inputs differ: a customer, an area, a department, an end
        ''' date fecfin and an sp string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_Sel_MovtosDetporCte_Tradicional", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qrySIO_Sel_MovtosDetporCte_Tradicional(ByVal strestacion As String, ByVal cte As Integer, ByVal area As Integer, ByVal depto As Integer, ByVal fecfin As Date, ByVal sp As String) As clsqrySIO_Sel_MovtosDetporCte()
            ' Six values. fecfin is fifth and sp last, as in the signature.
            Dim results() As Object = Me.Invoke("qrySIO_Sel_MovtosDetporCte_Tradicional", New Object() {strestacion, cte, area, depto, fecfin, sp})
            ' The first result slot is cast to the shared array type.
            Return CType(results(0),clsqrySIO_Sel_MovtosDetporCte())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state to the full overload.
        ''' </summary>
        Public Overloads Sub qrySIO_Sel_MovtosDetporCte_TradicionalAsync(ByVal strestacion As String, ByVal cte As Integer, ByVal area As Integer, ByVal depto As Integer, ByVal fecfin As Date, ByVal sp As String)
            Me.qrySIO_Sel_MovtosDetporCte_TradicionalAsync(strestacion, cte, area, depto, fecfin, sp, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is checked and filled on the first call only.
        ''' </summary>
        Public Overloads Sub qrySIO_Sel_MovtosDetporCte_TradicionalAsync(ByVal strestacion As String, ByVal cte As Integer, ByVal area As Integer, ByVal depto As Integer, ByVal fecfin As Date, ByVal sp As String, ByVal userState As Object)
            If (Me.qrySIO_Sel_MovtosDetporCte_TradicionalOperationCompleted Is Nothing) Then
                Me.qrySIO_Sel_MovtosDetporCte_TradicionalOperationCompleted = AddressOf Me.OnqrySIO_Sel_MovtosDetporCte_TradicionalOperationCompleted
            End If
            ' The operation name must be the _Tradicional one. The plain name would apply the
            ' other method's parameter list to these values.
            Me.InvokeAsync("qrySIO_Sel_MovtosDetporCte_Tradicional", New Object() {strestacion, cte, area, depto, fecfin, sp}, Me.qrySIO_Sel_MovtosDetporCte_TradicionalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the _Tradicional Completed event with its own arguments type.
        ''' </summary>
        Private Sub OnqrySIO_Sel_MovtosDetporCte_TradicionalOperationCompleted(ByVal arg As Object)
            If (Not (Me.qrySIO_Sel_MovtosDetporCte_TradicionalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent qrySIO_Sel_MovtosDetporCte_TradicionalCompleted(Me, New qrySIO_Sel_MovtosDetporCte_TradicionalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of Depositos for one station and one date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Detalle_Depositos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Detalle_Depositos(ByVal strEstacion As String, ByVal datFecha As Date) As Depositos()
            ' Two values: the station string followed by the date.
            Dim results() As Object = Me.Invoke("Detalle_Depositos", New Object() {strEstacion, datFecha})
            ' The first result slot holds the Depositos array.
            Return CType(results(0),Depositos())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub Detalle_DepositosAsync(ByVal strEstacion As String, ByVal datFecha As Date)
            Me.Detalle_DepositosAsync(strEstacion, datFecha, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the Detalle_Depositos callback on first use, then queues the request.
        ''' </summary>
        Public Overloads Sub Detalle_DepositosAsync(ByVal strEstacion As String, ByVal datFecha As Date, ByVal userState As Object)
            If (Me.Detalle_DepositosOperationCompleted Is Nothing) Then
                Me.Detalle_DepositosOperationCompleted = AddressOf Me.OnDetalle_DepositosOperationCompleted
            End If
            ' Same two values as the blocking call.
            Me.InvokeAsync("Detalle_Depositos", New Object() {strEstacion, datFecha}, Me.Detalle_DepositosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps Results so the handler can read the Depositos array.
        ''' </summary>
        Private Sub OnDetalle_DepositosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Detalle_DepositosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Detalle_DepositosCompleted(Me, New Detalle_DepositosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a String tipo as a third element. It returns the same Depositos array type, so
        ''' callers can switch between this and Detalle_Depositos without changing how they read
        ''' results.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Detalle_Depositos_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Detalle_Depositos_V2(ByVal strEstacion As String, ByVal datFecha As Date, ByVal tipo As String) As Depositos()
            ' The order is station, date, tipo.
            Dim results() As Object = Me.Invoke("Detalle_Depositos_V2", New Object() {strEstacion, datFecha, tipo})
            ' The first result slot is cast to Depositos().
            Return CType(results(0),Depositos())
        End Function
        
        ''' <summary>
        ''' Nothing is passed as user state.
        ''' </summary>
        Public Overloads Sub Detalle_Depositos_V2Async(ByVal strEstacion As String, ByVal datFecha As Date, ByVal tipo As String)
            Me.Detalle_Depositos_V2Async(strEstacion, datFecha, tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own delegate field, separate from Detalle_Depositos.
        ''' </summary>
        Public Overloads Sub Detalle_Depositos_V2Async(ByVal strEstacion As String, ByVal datFecha As Date, ByVal tipo As String, ByVal userState As Object)
            If (Me.Detalle_Depositos_V2OperationCompleted Is Nothing) Then
                Me.Detalle_Depositos_V2OperationCompleted = AddressOf Me.OnDetalle_Depositos_V2OperationCompleted
            End If
            ' The operation name and the three-value order match Detalle_Depositos_V2.
            Me.InvokeAsync("Detalle_Depositos_V2", New Object() {strEstacion, datFecha, tipo}, Me.Detalle_Depositos_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the V2 Completed event with its typed arguments.
        ''' </summary>
        Private Sub OnDetalle_Depositos_V2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Detalle_Depositos_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Detalle_Depositos_V2Completed(Me, New Detalle_Depositos_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two dates plus a station name and an integer zone. The client does not check that
        ''' datFecha comes before datFecha2, so the server receives both exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Detalle_Depositos_2Fechas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Detalle_Depositos_2Fechas(ByVal strEstacion As String, ByVal datFecha As Date, ByVal datFecha2 As Date, ByVal nombre_estacion As String, ByVal intzona As Integer) As Depositos()
            ' Five values in signature order: station, first date, second date, nombre_estacion,
            ' intzona.
            Dim results() As Object = Me.Invoke("Detalle_Depositos_2Fechas", New Object() {strEstacion, datFecha, datFecha2, nombre_estacion, intzona})
            ' Returns the same Depositos array type as the single-date variants.
            Return CType(results(0),Depositos())
        End Function
        
        ''' <summary>
        ''' Convenience overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub Detalle_Depositos_2FechasAsync(ByVal strEstacion As String, ByVal datFecha As Date, ByVal datFecha2 As Date, ByVal nombre_estacion As String, ByVal intzona As Integer)
            Me.Detalle_Depositos_2FechasAsync(strEstacion, datFecha, datFecha2, nombre_estacion, intzona, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other operations in this class.
        ''' </summary>
        Public Overloads Sub Detalle_Depositos_2FechasAsync(ByVal strEstacion As String, ByVal datFecha As Date, ByVal datFecha2 As Date, ByVal nombre_estacion As String, ByVal intzona As Integer, ByVal userState As Object)
            If (Me.Detalle_Depositos_2FechasOperationCompleted Is Nothing) Then
                Me.Detalle_Depositos_2FechasOperationCompleted = AddressOf Me.OnDetalle_Depositos_2FechasOperationCompleted
            End If
            ' Swapping datFecha and datFecha2 compiles silently, because both are Date values
            ' mapped by position.
            Me.InvokeAsync("Detalle_Depositos_2Fechas", New Object() {strEstacion, datFecha, datFecha2, nombre_estacion, intzona}, Me.Detalle_Depositos_2FechasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Detalle_Depositos_2Fechas Completed event only when a handler is attached,
        ''' passing Results, Error, Cancelled and UserState through.
        ''' </summary>
        Private Sub OnDetalle_Depositos_2FechasOperationCompleted(ByVal arg As Object)
            If (Not (Me.Detalle_Depositos_2FechasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Detalle_Depositos_2FechasCompleted(Me, New Detalle_Depositos_2FechasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
    End Class
    
End Namespace
