' Client-side proxy calls for a SOAP web service. Each remote operation gets a blocking function:
' it sends its arguments through the inherited Invoke as a wrapped, literal SOAP request and casts
' or returns the first value of the reply. Each operation also gets event-based asynchronous
' overloads. A call flows from the overload without userState, to the overload with userState, to
' InvokeAsync, to a private completion callback, and finally to that operation's Completed event.
' Each callback delegate is stored in its own field, created on first use and reused after that.
' The Object arrays are positional, so their order must match the parameter list of the method
' named by the string passed to Invoke or InvokeAsync.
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
        ''' Returns at once, and the outcome arrives only through the ListadoFacturasCompleted
        ''' event. A non-Nothing userState tags the result in the event args and identifies the call
        ''' to CancelAsync. The base class rejects a userState that a still-pending call is already
        ''' using.
        ''' </summary>
        Public Overloads Sub ListadoFacturasAsync(ByVal dallavio As Integer, ByVal intestacion As Integer, ByVal intcliente As Integer, ByVal folioinicial As Double, ByVal foliofinal As Double, ByVal documento As String, ByVal intestatus As Integer, ByVal orden As Integer, ByVal fechainicial As String, ByVal fechafinal As String, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and cached in this
            ' field, so later calls reuse one delegate. This check only matters the first time.
            If (Me.ListadoFacturasOperationCompleted Is Nothing) Then
                Me.ListadoFacturasOperationCompleted = AddressOf Me.OnListadoFacturasOperationCompleted
            End If
            ' The string must name a method of this class whose SoapDocumentMethod attribute
            ' describes the call, because the base class finds the SOAP metadata by that name. The
            ' ten values go on the wire in this order, so swapping two of the same type changes
            ' which field the server gets without any error.
            Me.InvokeAsync("ListadoFacturas", New Object() {dallavio, intestacion, intcliente, folioinicial, foliofinal, documento, intestatus, orden, fechainicial, fechafinal}, Me.ListadoFacturasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs from the base class once a response, fault or
        ''' cancellation is in. It runs on the synchronization context captured when InvokeAsync was
        ''' called, which is the UI thread in a forms application.
        ''' </summary>
        Private Sub OnListadoFacturasOperationCompleted(ByVal arg As Object)
            ' ListadoFacturasCompletedEvent is the hidden backing delegate that Visual Basic
            ' creates for the event. With no handler attached, the result and any error are
            ' dropped without notice.
            If (Not (Me.ListadoFacturasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged into the
                ' operation's own args type. Handlers should therefore test Error and Cancelled
                ' before they use the result.
                RaiseEvent ListadoFacturasCompleted(Me, New ListadoFacturasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In wrapped literal style the request body is one element named after the operation, with
        ''' one child per parameter, named from this method's parameter names. Renaming a parameter
        ''' therefore changes the XML the server receives. nombre_reporte and contado go last, after
        ''' the ten values that ListadoFacturasAsync sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListadoFacturas_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListadoFacturas_V2(ByVal dallavio As Integer, ByVal intestacion As Integer, ByVal intcliente As Integer, ByVal folioinicial As Double, ByVal foliofinal As Double, ByVal documento As String, ByVal intestatus As Integer, ByVal orden As Integer, ByVal fechainicial As String, ByVal fechafinal As String, ByVal nombre_reporte As String, ByVal contado As String) As <System.Xml.Serialization.XmlArrayItemAttribute(Namespace:="http://tempuri.org/", IsNullable:=false)> ListadoFacturas()
            ' Invoke blocks the calling thread until the reply arrives and throws on a SOAP fault
            ' or transport error. Index 0 of results holds the return value.
            Dim results() As Object = Me.Invoke("ListadoFacturas_V2", New Object() {dallavio, intestacion, intcliente, folioinicial, foliofinal, documento, intestatus, orden, fechainicial, fechafinal, nombre_reporte, contado})
            ' If the reply holds no array, results(0) is Nothing and CType passes Nothing through
            ' without throwing. Callers must handle Nothing as well as an empty array.
            Return CType(results(0),ListadoFacturas())
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing. Several such calls may then run at once, but none of
        ''' them can be cancelled on its own or told apart in the Completed handler.
        ''' </summary>
        Public Overloads Sub ListadoFacturas_V2Async(ByVal dallavio As Integer, ByVal intestacion As Integer, ByVal intcliente As Integer, ByVal folioinicial As Double, ByVal foliofinal As Double, ByVal documento As String, ByVal intestatus As Integer, ByVal orden As Integer, ByVal fechainicial As String, ByVal fechafinal As String, ByVal nombre_reporte As String, ByVal contado As String)
            Me.ListadoFacturas_V2Async(dallavio, intestacion, intcliente, folioinicial, foliofinal, documento, intestatus, orden, fechainicial, fechafinal, nombre_reporte, contado, Nothing)
        End Sub
        
        Public Overloads Sub ListadoFacturas_V2Async(ByVal dallavio As Integer, ByVal intestacion As Integer, ByVal intcliente As Integer, ByVal folioinicial As Double, ByVal foliofinal As Double, ByVal documento As String, ByVal intestatus As Integer, ByVal orden As Integer, ByVal fechainicial As String, ByVal fechafinal As String, ByVal nombre_reporte As String, ByVal contado As String, ByVal userState As Object)
            If (Me.ListadoFacturas_V2OperationCompleted Is Nothing) Then
                Me.ListadoFacturas_V2OperationCompleted = AddressOf Me.OnListadoFacturas_V2OperationCompleted
            End If
            ' These twelve values must stay in step with the array in ListadoFacturas_V2. A
            ' parameter added to one and not the other shifts every later value.
            Me.InvokeAsync("ListadoFacturas_V2", New Object() {dallavio, intestacion, intcliente, folioinicial, foliofinal, documento, intestatus, orden, fechainicial, fechafinal, nombre_reporte, contado}, Me.ListadoFacturas_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Works like the ListadoFacturas relay but raises ListadoFacturas_V2Completed. Because
        ''' every operation has its own callback and event, a handler for one never receives another
        ''' operation's results.
        ''' </summary>
        Private Sub OnListadoFacturas_V2OperationCompleted(ByVal arg As Object)
            If (Not (Me.ListadoFacturas_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListadoFacturas_V2Completed(Me, New ListadoFacturas_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here the second argument is intArea instead of intestacion, and an eleventh integer,
        ''' intProducto, goes last. The declared return type is the same ListadoFacturas array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListadoFacturas_WEB", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListadoFacturas_WEB(ByVal dallavio As Integer, ByVal intArea As Integer, ByVal intcliente As Integer, ByVal folioinicial As Double, ByVal foliofinal As Double, ByVal documento As String, ByVal intestatus As Integer, ByVal orden As Integer, ByVal fechainicial As String, ByVal fechafinal As String, ByVal intProducto As Integer) As <System.Xml.Serialization.XmlArrayItemAttribute(Namespace:="http://tempuri.org/", IsNullable:=false)> ListadoFacturas()
            ' fechainicial and fechafinal are strings, so the server receives their text exactly
            ' as given; no date format is applied on this side. The Date-typed operations further
            ' down are serialized as xs:dateTime instead.
            Dim results() As Object = Me.Invoke("ListadoFacturas_WEB", New Object() {dallavio, intArea, intcliente, folioinicial, foliofinal, documento, intestatus, orden, fechainicial, fechafinal, intProducto})
            Return CType(results(0),ListadoFacturas())
        End Function
        
        Public Overloads Sub ListadoFacturas_WEBAsync(ByVal dallavio As Integer, ByVal intArea As Integer, ByVal intcliente As Integer, ByVal folioinicial As Double, ByVal foliofinal As Double, ByVal documento As String, ByVal intestatus As Integer, ByVal orden As Integer, ByVal fechainicial As String, ByVal fechafinal As String, ByVal intProducto As Integer)
            ' Appends Nothing as userState and keeps the eleven values in the same order.
            Me.ListadoFacturas_WEBAsync(dallavio, intArea, intcliente, folioinicial, foliofinal, documento, intestatus, orden, fechainicial, fechafinal, intProducto, Nothing)
        End Sub
        
        Public Overloads Sub ListadoFacturas_WEBAsync(ByVal dallavio As Integer, ByVal intArea As Integer, ByVal intcliente As Integer, ByVal folioinicial As Double, ByVal foliofinal As Double, ByVal documento As String, ByVal intestatus As Integer, ByVal orden As Integer, ByVal fechainicial As String, ByVal fechafinal As String, ByVal intProducto As Integer, ByVal userState As Object)
            If (Me.ListadoFacturas_WEBOperationCompleted Is Nothing) Then
                Me.ListadoFacturas_WEBOperationCompleted = AddressOf Me.OnListadoFacturas_WEBOperationCompleted
            End If
            ' The eleven values mirror the parameter order of ListadoFacturas_WEB, with
            ' intProducto last.
            Me.InvokeAsync("ListadoFacturas_WEB", New Object() {dallavio, intArea, intcliente, folioinicial, foliofinal, documento, intestatus, orden, fechainicial, fechafinal, intProducto}, Me.ListadoFacturas_WEBOperationCompleted, userState)
        End Sub
        
        Private Sub OnListadoFacturas_WEBOperationCompleted(ByVal arg As Object)
            ' With no handler attached the completion is ignored, so a failed call leaves no trace
            ' on the client.
            If (Not (Me.ListadoFacturas_WEBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListadoFacturas_WEBCompleted(Me, New ListadoFacturas_WEBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one integer and a Date range and returns an array of a report-row type instead of
        ''' the invoice-list type. The XmlArrayItem attribute makes each array element in the reply
        ''' be read in the service namespace as a non-nillable element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListadoFacturas_PEMEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListadoFacturas_PEMEX(ByVal dallavio As Integer, ByVal fechainicial As Date, ByVal fechafinal As Date) As <System.Xml.Serialization.XmlArrayItemAttribute(Namespace:="http://tempuri.org/", IsNullable:=false)> Reporte_EESS_PEMEX()
            ' Each Date is sent with its time part. A caller passing Date.Today therefore sends
            ' that day at midnight, not the whole day.
            Dim results() As Object = Me.Invoke("ListadoFacturas_PEMEX", New Object() {dallavio, fechainicial, fechafinal})
            ' Nothing in results(0) passes through CType as Nothing, just as for the invoice
            ' lists.
            Return CType(results(0),Reporte_EESS_PEMEX())
        End Function
        
        Public Overloads Sub ListadoFacturas_PEMEXAsync(ByVal dallavio As Integer, ByVal fechainicial As Date, ByVal fechafinal As Date)
            ' Supplies Nothing as userState, so calls made through this overload cannot be
            ' cancelled on their own.
            Me.ListadoFacturas_PEMEXAsync(dallavio, fechainicial, fechafinal, Nothing)
        End Sub
        
        Public Overloads Sub ListadoFacturas_PEMEXAsync(ByVal dallavio As Integer, ByVal fechainicial As Date, ByVal fechafinal As Date, ByVal userState As Object)
            If (Me.ListadoFacturas_PEMEXOperationCompleted Is Nothing) Then
                Me.ListadoFacturas_PEMEXOperationCompleted = AddressOf Me.OnListadoFacturas_PEMEXOperationCompleted
            End If
            ' Sends the same three values in the same order as the synchronous call; the two
            ' arrays must change together.
            Me.InvokeAsync("ListadoFacturas_PEMEX", New Object() {dallavio, fechainicial, fechafinal}, Me.ListadoFacturas_PEMEXOperationCompleted, userState)
        End Sub
        
        Private Sub OnListadoFacturas_PEMEXOperationCompleted(ByVal arg As Object)
            ' The event fires only if a handler is attached; otherwise this callback does nothing.
            If (Not (Me.ListadoFacturas_PEMEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListadoFacturas_PEMEXCompleted(Me, New ListadoFacturas_PEMEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters and return type as ListadoFacturas_PEMEX, but with its own SOAPAction
        ''' and operation name. The server therefore handles it as a separate operation, and
        ''' switching between the two changes only the name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListadoFacturas_PEMEX_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListadoFacturas_PEMEX_V2(ByVal dallavio As Integer, ByVal fechainicial As Date, ByVal fechafinal As Date) As <System.Xml.Serialization.XmlArrayItemAttribute(Namespace:="http://tempuri.org/", IsNullable:=false)> Reporte_EESS_PEMEX()
            ' Three positional values: dallavio, then the start date, then the end date.
            Dim results() As Object = Me.Invoke("ListadoFacturas_PEMEX_V2", New Object() {dallavio, fechainicial, fechafinal})
            ' The cast targets the same report-row array type as the first date-range report. An
            ' empty reply yields Nothing or an empty array, never an exception from the cast.
            Return CType(results(0),Reporte_EESS_PEMEX())
        End Function
        
        Public Overloads Sub ListadoFacturas_PEMEX_V2Async(ByVal dallavio As Integer, ByVal fechainicial As Date, ByVal fechafinal As Date)
            ' Passes Nothing as userState to the full overload below.
            Me.ListadoFacturas_PEMEX_V2Async(dallavio, fechainicial, fechafinal, Nothing)
        End Sub
        
        Public Overloads Sub ListadoFacturas_PEMEX_V2Async(ByVal dallavio As Integer, ByVal fechainicial As Date, ByVal fechafinal As Date, ByVal userState As Object)
            If (Me.ListadoFacturas_PEMEX_V2OperationCompleted Is Nothing) Then
                Me.ListadoFacturas_PEMEX_V2OperationCompleted = AddressOf Me.OnListadoFacturas_PEMEX_V2OperationCompleted
            End If
            ' The operation string and argument order must match ListadoFacturas_PEMEX_V2, not the
            ' older report, even though the parameters are identical.
            Me.InvokeAsync("ListadoFacturas_PEMEX_V2", New Object() {dallavio, fechainicial, fechafinal}, Me.ListadoFacturas_PEMEX_V2OperationCompleted, userState)
        End Sub
        
        Private Sub OnListadoFacturas_PEMEX_V2OperationCompleted(ByVal arg As Object)
            ' Without a handler the outcome, including a SOAP fault, is not reported anywhere.
            If (Not (Me.ListadoFacturas_PEMEX_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListadoFacturas_PEMEX_V2Completed(Me, New ListadoFacturas_PEMEX_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A save call declared to return Object. The reply value is returned without a cast, so
        ''' its runtime type is whatever the XML serializer built for that element, and callers must
        ''' convert it themselves. The values are sent as given, with no checks on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaTipoVehiculo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaTipoVehiculo(ByVal id As Integer, ByVal descripcion As String, ByVal nollantas As Integer, ByVal activo As Integer, ByVal dallavio As Integer, ByVal capacidad As Integer, ByVal rendimiento As Double, ByVal usuario As String, ByVal maquina As String) As Object
            ' Nine values, from id first to maquina last. rendimiento is the only Double and goes
            ' as xs:double, while the rest are Integer or String.
            Dim results() As Object = Me.Invoke("GuardaTipoVehiculo", New Object() {id, descripcion, nollantas, activo, dallavio, capacidad, rendimiento, usuario, maquina})
            ' No cast is applied, so under Option Strict Off a caller can bind late to this value
            ' without any compile-time check.
            Return results(0)
        End Function
        
        Public Overloads Sub GuardaTipoVehiculoAsync(ByVal id As Integer, ByVal descripcion As String, ByVal nollantas As Integer, ByVal activo As Integer, ByVal dallavio As Integer, ByVal capacidad As Integer, ByVal rendimiento As Double, ByVal usuario As String, ByVal maquina As String)
            ' Forwards with userState Nothing to the overload that starts the call.
            Me.GuardaTipoVehiculoAsync(id, descripcion, nollantas, activo, dallavio, capacidad, rendimiento, usuario, maquina, Nothing)
        End Sub
        
        Public Overloads Sub GuardaTipoVehiculoAsync(ByVal id As Integer, ByVal descripcion As String, ByVal nollantas As Integer, ByVal activo As Integer, ByVal dallavio As Integer, ByVal capacidad As Integer, ByVal rendimiento As Double, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            If (Me.GuardaTipoVehiculoOperationCompleted Is Nothing) Then
                Me.GuardaTipoVehiculoOperationCompleted = AddressOf Me.OnGuardaTipoVehiculoOperationCompleted
            End If
            ' The nine-value array must match the parameter order of GuardaTipoVehiculo.
            Me.InvokeAsync("GuardaTipoVehiculo", New Object() {id, descripcion, nollantas, activo, dallavio, capacidad, rendimiento, usuario, maquina}, Me.GuardaTipoVehiculoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaTipoVehiculoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaTipoVehiculoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args forward the Results array, so the handler sees the same untyped value
                ' that the synchronous call returns.
                RaiseEvent GuardaTipoVehiculoCompleted(Me, New GuardaTipoVehiculoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same nine values as GuardaTipoVehiculo plus intMostrarWEB as a tenth, trailing
        ''' integer. The two calls differ only in that value and in the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaTipoVehiculo2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaTipoVehiculo2(ByVal id As Integer, ByVal descripcion As String, ByVal nollantas As Integer, ByVal activo As Integer, ByVal dallavio As Integer, ByVal capacidad As Integer, ByVal rendimiento As Double, ByVal usuario As String, ByVal maquina As String, ByVal intMostrarWEB As Integer) As Object
            ' intMostrarWEB is at index 9, the last slot; the first nine slots match
            ' GuardaTipoVehiculo's order.
            Dim results() As Object = Me.Invoke("GuardaTipoVehiculo2", New Object() {id, descripcion, nollantas, activo, dallavio, capacidad, rendimiento, usuario, maquina, intMostrarWEB})
            Return results(0)
        End Function
        
        Public Overloads Sub GuardaTipoVehiculo2Async(ByVal id As Integer, ByVal descripcion As String, ByVal nollantas As Integer, ByVal activo As Integer, ByVal dallavio As Integer, ByVal capacidad As Integer, ByVal rendimiento As Double, ByVal usuario As String, ByVal maquina As String, ByVal intMostrarWEB As Integer)
            Me.GuardaTipoVehiculo2Async(id, descripcion, nollantas, activo, dallavio, capacidad, rendimiento, usuario, maquina, intMostrarWEB, Nothing)
        End Sub
        
        Public Overloads Sub GuardaTipoVehiculo2Async(ByVal id As Integer, ByVal descripcion As String, ByVal nollantas As Integer, ByVal activo As Integer, ByVal dallavio As Integer, ByVal capacidad As Integer, ByVal rendimiento As Double, ByVal usuario As String, ByVal maquina As String, ByVal intMostrarWEB As Integer, ByVal userState As Object)
            If (Me.GuardaTipoVehiculo2OperationCompleted Is Nothing) Then
                Me.GuardaTipoVehiculo2OperationCompleted = AddressOf Me.OnGuardaTipoVehiculo2OperationCompleted
            End If
            ' Keep this ten-value array identical in order to the one in GuardaTipoVehiculo2.
            Me.InvokeAsync("GuardaTipoVehiculo2", New Object() {id, descripcion, nollantas, activo, dallavio, capacidad, rendimiento, usuario, maquina, intMostrarWEB}, Me.GuardaTipoVehiculo2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaTipoVehiculo2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaTipoVehiculo2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GuardaTipoVehiculo2Completed(Me, New GuardaTipoVehiculo2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a year and twelve integer permission values in one call, so the positional array
        ''' has fourteen entries. The first integer is at index 0, intAño at 1, and permiso01
        ''' through permiso12 at indexes 2 to 13.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaPermisoCobranza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaPermisoCobranza(ByVal intDallavio As Integer, ByVal intAño As Integer, ByVal permiso01 As Integer, ByVal permiso02 As Integer, ByVal permiso03 As Integer, ByVal permiso04 As Integer, ByVal permiso05 As Integer, ByVal permiso06 As Integer, ByVal permiso07 As Integer, ByVal permiso08 As Integer, ByVal permiso09 As Integer, ByVal permiso10 As Integer, ByVal permiso11 As Integer, ByVal permiso12 As Integer) As Object
            ' There is no range check on the year or the permiso values here; any integers passed
            ' are sent as they are. Because all fourteen are Integer, two transposed values are
            ' still accepted.
            Dim results() As Object = Me.Invoke("GuardaPermisoCobranza", New Object() {intDallavio, intAño, permiso01, permiso02, permiso03, permiso04, permiso05, permiso06, permiso07, permiso08, permiso09, permiso10, permiso11, permiso12})
            Return results(0)
        End Function
        
        Public Overloads Sub GuardaPermisoCobranzaAsync(ByVal intDallavio As Integer, ByVal intAño As Integer, ByVal permiso01 As Integer, ByVal permiso02 As Integer, ByVal permiso03 As Integer, ByVal permiso04 As Integer, ByVal permiso05 As Integer, ByVal permiso06 As Integer, ByVal permiso07 As Integer, ByVal permiso08 As Integer, ByVal permiso09 As Integer, ByVal permiso10 As Integer, ByVal permiso11 As Integer, ByVal permiso12 As Integer)
            ' Forwards all fourteen values unchanged, with userState Nothing.
            Me.GuardaPermisoCobranzaAsync(intDallavio, intAño, permiso01, permiso02, permiso03, permiso04, permiso05, permiso06, permiso07, permiso08, permiso09, permiso10, permiso11, permiso12, Nothing)
        End Sub
        
        Public Overloads Sub GuardaPermisoCobranzaAsync(ByVal intDallavio As Integer, ByVal intAño As Integer, ByVal permiso01 As Integer, ByVal permiso02 As Integer, ByVal permiso03 As Integer, ByVal permiso04 As Integer, ByVal permiso05 As Integer, ByVal permiso06 As Integer, ByVal permiso07 As Integer, ByVal permiso08 As Integer, ByVal permiso09 As Integer, ByVal permiso10 As Integer, ByVal permiso11 As Integer, ByVal permiso12 As Integer, ByVal userState As Object)
            If (Me.GuardaPermisoCobranzaOperationCompleted Is Nothing) Then
                Me.GuardaPermisoCobranzaOperationCompleted = AddressOf Me.OnGuardaPermisoCobranzaOperationCompleted
            End If
            ' Must list the fourteen values in the same order as the synchronous call. A permiso
            ' left out or moved shifts every later value by one slot.
            Me.InvokeAsync("GuardaPermisoCobranza", New Object() {intDallavio, intAño, permiso01, permiso02, permiso03, permiso04, permiso05, permiso06, permiso07, permiso08, permiso09, permiso10, permiso11, permiso12}, Me.GuardaPermisoCobranzaOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaPermisoCobranzaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaPermisoCobranzaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the raw Results array in the args, in the same form as the
                ' synchronous return value.
                RaiseEvent GuardaPermisoCobranzaCompleted(Me, New GuardaPermisoCobranzaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Records one reading with a Date and two integer totalizer values. Nothing here checks
        ''' how totalizador_initial and totalizador_final relate; both are sent as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaLecturaGarza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaLecturaGarza(ByVal id As Integer, ByVal dallavio As Integer, ByVal intGarza As Integer, ByVal datfecha As Date, ByVal totalizador_inicial As Integer, ByVal totalizador_final As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String) As Object
            ' datfecha is a Date, so it goes as xs:dateTime with its time part.
            Dim results() As Object = Me.Invoke("GuardaLecturaGarza", New Object() {id, dallavio, intGarza, datfecha, totalizador_inicial, totalizador_final, intactivo, usuario, maquina})
            Return results(0)
        End Function
        
        Public Overloads Sub GuardaLecturaGarzaAsync(ByVal id As Integer, ByVal dallavio As Integer, ByVal intGarza As Integer, ByVal datfecha As Date, ByVal totalizador_inicial As Integer, ByVal totalizador_final As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String)
            Me.GuardaLecturaGarzaAsync(id, dallavio, intGarza, datfecha, totalizador_inicial, totalizador_final, intactivo, usuario, maquina, Nothing)
        End Sub
        
        Public Overloads Sub GuardaLecturaGarzaAsync(ByVal id As Integer, ByVal dallavio As Integer, ByVal intGarza As Integer, ByVal datfecha As Date, ByVal totalizador_inicial As Integer, ByVal totalizador_final As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            If (Me.GuardaLecturaGarzaOperationCompleted Is Nothing) Then
                Me.GuardaLecturaGarzaOperationCompleted = AddressOf Me.OnGuardaLecturaGarzaOperationCompleted
            End If
            ' Nine values, in the same order as the synchronous GuardaLecturaGarza.
            Me.InvokeAsync("GuardaLecturaGarza", New Object() {id, dallavio, intGarza, datfecha, totalizador_inicial, totalizador_final, intactivo, usuario, maquina}, Me.GuardaLecturaGarzaOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaLecturaGarzaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaLecturaGarzaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the other operations, the handler should read Error and Cancelled before
                ' it uses the result.
                RaiseEvent GuardaLecturaGarzaCompleted(Me, New GuardaLecturaGarzaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dblInventario is declared Integer. Under Option Strict Off a Double argument is
        ''' converted by Visual Basic rounding before it is sent: 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaLecturaInventario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaLecturaInventario(ByVal id As Integer, ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal datfecha As Date, ByVal dblInventario As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String) As Object
            ' Eight values: id, the second integer, intTanque, datfecha, the inventory value,
            ' intactivo, usuario and maquina.
            Dim results() As Object = Me.Invoke("GuardaLecturaInventario", New Object() {id, dallavio, intTanque, datfecha, dblInventario, intactivo, usuario, maquina})
            Return results(0)
        End Function
        
        Public Overloads Sub GuardaLecturaInventarioAsync(ByVal id As Integer, ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal datfecha As Date, ByVal dblInventario As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String)
            Me.GuardaLecturaInventarioAsync(id, dallavio, intTanque, datfecha, dblInventario, intactivo, usuario, maquina, Nothing)
        End Sub
        
        Public Overloads Sub GuardaLecturaInventarioAsync(ByVal id As Integer, ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal datfecha As Date, ByVal dblInventario As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            If (Me.GuardaLecturaInventarioOperationCompleted Is Nothing) Then
                Me.GuardaLecturaInventarioOperationCompleted = AddressOf Me.OnGuardaLecturaInventarioOperationCompleted
            End If
            ' Must mirror the eight-value order of GuardaLecturaInventario.
            Me.InvokeAsync("GuardaLecturaInventario", New Object() {id, dallavio, intTanque, datfecha, dblInventario, intactivo, usuario, maquina}, Me.GuardaLecturaInventarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaLecturaInventarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.GuardaLecturaInventarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Without an attached handler the result of the save is discarded.
                RaiseEvent GuardaLecturaInventarioCompleted(Me, New GuardaLecturaInventarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fifteen positional values in all: id, dallavio and datfecha first, then nine counters,
        ''' then intactivo, usuario and maquina.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaResumen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaResumen(ByVal id As Integer, ByVal dallavio As Integer, ByVal datfecha As Date, ByVal intCalibraciones As Integer, ByVal intMantenimiento As Integer, ByVal intOtrosVehiculos As Integer, ByVal intMantenimientosAutoconsumos As Integer, ByVal intCalibracionesAutoConsumos As Integer, ByVal intComprasOtros As Integer, ByVal intTraspasosEntrada As Integer, ByVal intDescargaCalibracion As Integer, ByVal intInventarioFisico As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String) As Object
            ' Index 0 of results is returned without conversion. Because the nine counters are all
            ' Integer, two of them swapped in this array would still be sent without error.
            Dim results() As Object = Me.Invoke("GuardaResumen", New Object() {id, dallavio, datfecha, intCalibraciones, intMantenimiento, intOtrosVehiculos, intMantenimientosAutoconsumos, intCalibracionesAutoConsumos, intComprasOtros, intTraspasosEntrada, intDescargaCalibracion, intInventarioFisico, intactivo, usuario, maquina})
            Return results(0)
        End Function
        
        Public Overloads Sub GuardaResumenAsync(ByVal id As Integer, ByVal dallavio As Integer, ByVal datfecha As Date, ByVal intCalibraciones As Integer, ByVal intMantenimiento As Integer, ByVal intOtrosVehiculos As Integer, ByVal intMantenimientosAutoconsumos As Integer, ByVal intCalibracionesAutoConsumos As Integer, ByVal intComprasOtros As Integer, ByVal intTraspasosEntrada As Integer, ByVal intDescargaCalibracion As Integer, ByVal intInventarioFisico As Integer, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String)
            ' Appends Nothing as userState and forwards the fifteen values, in the same order, to
            ' the overload that takes userState.
            Me.GuardaResumenAsync(id, dallavio, datfecha, intCalibraciones, intMantenimiento, intOtrosVehiculos, intMantenimientosAutoconsumos, intCalibracionesAutoConsumos, intComprasOtros, intTraspasosEntrada, intDescargaCalibracion, intInventarioFisico, intactivo, usuario, maquina, Nothing)
        End Sub
        
    End Class
    
End Namespace
