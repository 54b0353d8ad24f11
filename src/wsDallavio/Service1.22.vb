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
        ''' This overload passes Nothing as userState. Callers that keep more than one request in
        ''' flight cannot tell the completions apart, because every completion goes to the single
        ''' ExtraerFacturasSIO8_V2Completed event.
        ''' </summary>
        Public Overloads Sub ExtraerFacturasSIO8_V2Async(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String, ByVal RFCEMISOR As String)
            ' Forwards all seven arguments unchanged to the overload below and sets userState to
            ' Nothing. Handlers of the completed event therefore see Nothing as UserState for
            ' every request started here.
            Me.ExtraerFacturasSIO8_V2Async(RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal, RFCEMISOR, Nothing)
        End Sub
        
        ''' <summary>
        ''' A non-Nothing userState comes back unchanged in the completed event args. It has to be
        ''' distinct for each request still pending: InvokeAsync throws ArgumentException if a state
        ''' object already in use is passed again.
        ''' </summary>
        Public Overloads Sub ExtraerFacturasSIO8_V2Async(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String, ByVal RFCEMISOR As String, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused, so all requests of
            ' this operation share one completion handler.
            If (Me.ExtraerFacturasSIO8_V2OperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler to this proxy instance. The delegate is
                ' stored in a field, so a later call finds it already set and skips this
                ' assignment.
                Me.ExtraerFacturasSIO8_V2OperationCompleted = AddressOf Me.OnExtraerFacturasSIO8_V2OperationCompleted
            End If
            ' The name string must equal the name of the synchronous method in this class.
            ' InvokeAsync reads the SOAP metadata from that method's attribute, so renaming that
            ' method without changing this string breaks the call at run time. The array must list
            ' the arguments in that method's parameter order, because they are serialized by
            ' position.
            Me.InvokeAsync("ExtraerFacturasSIO8_V2", New Object() {RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal, RFCEMISOR}, Me.ExtraerFacturasSIO8_V2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs through the AsyncOperation captured when InvokeAsync was called. When the
        ''' request starts on the Windows Forms UI thread, the event is raised on that thread, so
        ''' handlers can touch controls directly.
        ''' </summary>
        Private Sub OnExtraerFacturasSIO8_V2OperationCompleted(ByVal arg As Object)
            ' With no subscriber the result is dropped, and so is any error the call produced.
            ' Subscribe before calling the Async method, or a failure goes unseen.
            If (Not (Me.ExtraerFacturasSIO8_V2CompletedEvent) Is Nothing) Then
                ' The base class passes the callback an InvokeCompletedEventArgs typed as Object.
                ' The cast recovers it so that its results array, error, cancel flag and state can
                ' be copied into the args type for this operation. Any other argument type would
                ' raise InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error and Cancelled are handed over as received. Check Error and
                ' Cancelled before reading the result property of the args, because reading it
                ' after a failure rethrows.
                RaiseEvent ExtraerFacturasSIO8_V2Completed(Me, New ExtraerFacturasSIO8_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first attribute argument is the SOAPAction value sent with the request. Wrapped
        ''' style places the six parameters as child elements of one element named after the
        ''' operation, in the request namespace. Literal use writes them by schema, without SOAP
        ''' encoding attributes. These names and namespaces must therefore agree with the service's
        ''' description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExtraerFacturasSIO8_SD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ExtraerFacturasSIO8_SD(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal anio As String, ByVal mes As String) As ExtraerFacturasSIO8()
            ' Invoke is synchronous and blocks the calling thread until the response arrives or
            ' the request times out. A SOAP fault surfaces as SoapException and a transport
            ' failure as WebException. Nothing here catches either one.
            Dim results() As Object = Me.Invoke("ExtraerFacturasSIO8_SD", New Object() {RFCCliente, serie, folioinicial, foliofinal, anio, mes})
            ' results(0) holds the deserialized return value of the wrapped response. Under Option
            ' Strict Off, CType converts late: a wrong type throws InvalidCastException, and
            ' Nothing passes through as Nothing. Callers should check for Nothing before indexing
            ' or looping.
            Return CType(results(0),ExtraerFacturasSIO8())
        End Function
        
        ''' <summary>
        ''' This overload suits callers that do not need to match completions to requests. Its
        ''' ExtraerFacturasSIO8_SDCompleted events cannot be told apart by UserState, because every
        ''' request started here carries Nothing.
        ''' </summary>
        Public Overloads Sub ExtraerFacturasSIO8_SDAsync(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal anio As String, ByVal mes As String)
            ' The same six arguments go through in the same order, with Nothing in place of a
            ' state object.
            Me.ExtraerFacturasSIO8_SDAsync(RFCCliente, serie, folioinicial, foliofinal, anio, mes, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the V2 call above: one shared completion handler, and a userState that
        ''' must be unique among requests still pending.
        ''' </summary>
        Public Overloads Sub ExtraerFacturasSIO8_SDAsync(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal anio As String, ByVal mes As String, ByVal userState As Object)
            ' The completion delegate is built only while this field is still Nothing. Every later
            ' SD request reuses the stored one.
            If (Me.ExtraerFacturasSIO8_SDOperationCompleted Is Nothing) Then
                Me.ExtraerFacturasSIO8_SDOperationCompleted = AddressOf Me.OnExtraerFacturasSIO8_SDOperationCompleted
            End If
            ' The array follows the parameter order of ExtraerFacturasSIO8_SD: RFCCliente, serie,
            ' folioinicial, foliofinal, anio, mes. The anio and mes values go out exactly as the
            ' caller's strings, because no formatting is applied here.
            Me.InvokeAsync("ExtraerFacturasSIO8_SD", New Object() {RFCCliente, serie, folioinicial, foliofinal, anio, mes}, Me.ExtraerFacturasSIO8_SDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this once for each SD request that finishes, whether the request
        ''' succeeded, failed or was cancelled. The method translates the generic base-class args
        ''' into the operation's own event args.
        ''' </summary>
        Private Sub OnExtraerFacturasSIO8_SDOperationCompleted(ByVal arg As Object)
            ' Without a handler for ExtraerFacturasSIO8_SDCompleted, both the result and any
            ' exception from this call are discarded.
            If (Not (Me.ExtraerFacturasSIO8_SDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender passed is this proxy. A handler attached to several proxy instances
                ' can use that argument to tell which instance finished.
                RaiseEvent ExtraerFacturasSIO8_SDCompleted(Me, New ExtraerFacturasSIO8_SDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI and the name string passed to Invoke must keep the spelling the service
        ''' declares. The value of dallavio goes to the service unchecked.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rellenos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Rellenos(ByVal dallavio As Integer, ByVal strDescripcion As String) As Rellenos()
            ' dallavio goes first and strDescripcion second, matching the parameter order. In
            ' wrapped style, each value reaches the service as a child element named after its
            ' parameter, inside one Rellenos request element.
            Dim results() As Object = Me.Invoke("Rellenos", New Object() {dallavio, strDescripcion})
            ' The array comes straight from the deserializer and this proxy keeps no reference to
            ' it. Callers can change it or keep it without affecting later calls.
            Return CType(results(0),Rellenos())
        End Function
        
        ''' <summary>
        ''' Starts a Rellenos request with no state object and returns at once. The outcome reaches
        ''' only code subscribed to RellenosCompleted.
        ''' </summary>
        Public Overloads Sub RellenosAsync(ByVal dallavio As Integer, ByVal strDescripcion As String)
            Me.RellenosAsync(dallavio, strDescripcion, Nothing)
        End Sub
        
        ''' <summary>
        ''' The request is queued through InvokeAsync, and this method returns before any reply
        ''' arrives. The result comes back later through OnRellenosOperationCompleted.
        ''' </summary>
        Public Overloads Sub RellenosAsync(ByVal dallavio As Integer, ByVal strDescripcion As String, ByVal userState As Object)
            If (Me.RellenosOperationCompleted Is Nothing) Then
                Me.RellenosOperationCompleted = AddressOf Me.OnRellenosOperationCompleted
            End If
            ' The two arguments are in the same order as in the synchronous Rellenos, so for the
            ' same input both calls produce the same request body.
            Me.InvokeAsync("Rellenos", New Object() {dallavio, strDescripcion}, Me.RellenosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The subscriber check happens here, when the request completes, not when RellenosAsync is
        ''' called. A handler attached after the request starts but before it completes therefore
        ''' still receives the event.
        ''' </summary>
        Private Sub OnRellenosOperationCompleted(ByVal arg As Object)
            If (Not (Me.RellenosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded in this fixed order of
                ' constructor arguments. Any change to the RellenosCompletedEventArgs constructor
                ' has to keep that order.
                RaiseEvent RellenosCompleted(Me, New RellenosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fecha is a Date, which XmlSerializer writes as an xs:dateTime text value. The value's
        ''' Kind decides whether a time-zone offset is written, so the same clock time built as
        ''' Local, Utc or Unspecified can reach the service as different instants.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Resumen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Resumen(ByVal dallavio As Integer, ByVal fecha As Date) As Resumen()
            ' The array sends dallavio as an int element and fecha as a dateTime element, in that
            ' order.
            Dim results() As Object = Me.Invoke("Resumen", New Object() {dallavio, fecha})
            ' The method returns the array the deserializer produced without inspecting it. A
            ' Nothing result and an empty array are separate cases for the caller to handle.
            Return CType(results(0),Resumen())
        End Function
        
        ''' <summary>
        ''' Starts Resumen with Nothing as userState. To run several dates at once and match each
        ''' result to its date, use the overload that takes a distinct state object per request.
        ''' </summary>
        Public Overloads Sub ResumenAsync(ByVal dallavio As Integer, ByVal fecha As Date)
            Me.ResumenAsync(dallavio, fecha, Nothing)
        End Sub
        
        Public Overloads Sub ResumenAsync(ByVal dallavio As Integer, ByVal fecha As Date, ByVal userState As Object)
            If (Me.ResumenOperationCompleted Is Nothing) Then
                Me.ResumenOperationCompleted = AddressOf Me.OnResumenOperationCompleted
            End If
            ' fecha is a value type, so putting it into the Object array copies it. Changes the
            ' caller makes to its own variable after this call do not alter the request.
            Me.InvokeAsync("Resumen", New Object() {dallavio, fecha}, Me.ResumenOperationCompleted, userState)
        End Sub
        
        Private Sub OnResumenOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResumenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is built for each completion. Handlers can therefore keep a
                ' reference to it without later requests changing it.
                RaiseEvent ResumenCompleted(Me, New ResumenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Calendario uses the same wrapped literal binding as the other operations. datfecha is
        ''' serialized as an xs:dateTime, so its Kind affects the offset sent, just as for Resumen.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Calendario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Calendario(ByVal dallavio As Integer, ByVal datfecha As Date) As Calendario()
            ' This is a blocking call, like the other synchronous methods in this class. Calling
            ' it from a UI thread freezes that thread until the reply arrives or the request times
            ' out.
            Dim results() As Object = Me.Invoke("Calendario", New Object() {dallavio, datfecha})
            Return CType(results(0),Calendario())
        End Function
        
        ''' <summary>
        ''' Starts a Calendario request with no state object. The result arrives later through
        ''' CalendarioCompleted.
        ''' </summary>
        Public Overloads Sub CalendarioAsync(ByVal dallavio As Integer, ByVal datfecha As Date)
            Me.CalendarioAsync(dallavio, datfecha, Nothing)
        End Sub
        
        Public Overloads Sub CalendarioAsync(ByVal dallavio As Integer, ByVal datfecha As Date, ByVal userState As Object)
            If (Me.CalendarioOperationCompleted Is Nothing) Then
                Me.CalendarioOperationCompleted = AddressOf Me.OnCalendarioOperationCompleted
            End If
            ' The arguments go in the order dallavio then datfecha, the same as in the synchronous
            ' Calendario. The request is sent with the shared CalendarioOperationCompleted
            ' delegate.
            Me.InvokeAsync("Calendario", New Object() {dallavio, datfecha}, Me.CalendarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnCalendarioOperationCompleted(ByVal arg As Object)
            ' CalendarioCompletedEvent is the delegate field that Visual Basic declares behind the
            ' CalendarioCompleted event. It is Nothing exactly when no handler is attached.
            If (Not (Me.CalendarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CalendarioCompleted(Me, New CalendarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The misspelled part of the operation name is used exactly as written in the action URI,
        ''' in the Invoke string, in the event names and in the args class. All of these must change
        ''' together or not at all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_x_Psitoleosx_Remision", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Consulta_x_Psitoleosx_Remision(ByVal dallavio As Integer, ByVal intremision As Integer, ByVal tipo As String) As Pistoleos_x_remision()
            ' The three arguments are dallavio, intremision and tipo. The two integers are both
            ' serialized as int elements, so swapping them in this array would raise no serializer
            ' error. Each number would simply be sent under the other's element name.
            Dim results() As Object = Me.Invoke("Consulta_x_Psitoleosx_Remision", New Object() {dallavio, intremision, tipo})
            ' The element type is Pistoleos_x_remision, and its spelling differs from the
            ' operation name. A text search for one name does not find the other.
            Return CType(results(0),Pistoleos_x_remision())
        End Function
        
        Public Overloads Sub Consulta_x_Psitoleosx_RemisionAsync(ByVal dallavio As Integer, ByVal intremision As Integer, ByVal tipo As String)
            ' Forwards the three values with Nothing as userState.
            Me.Consulta_x_Psitoleosx_RemisionAsync(dallavio, intremision, tipo, Nothing)
        End Sub
        
        Public Overloads Sub Consulta_x_Psitoleosx_RemisionAsync(ByVal dallavio As Integer, ByVal intremision As Integer, ByVal tipo As String, ByVal userState As Object)
            If (Me.Consulta_x_Psitoleosx_RemisionOperationCompleted Is Nothing) Then
                Me.Consulta_x_Psitoleosx_RemisionOperationCompleted = AddressOf Me.OnConsulta_x_Psitoleosx_RemisionOperationCompleted
            End If
            ' Uses the same order as the synchronous call. When a state object is given, the base
            ' class tracks it as pending until this request completes.
            Me.InvokeAsync("Consulta_x_Psitoleosx_Remision", New Object() {dallavio, intremision, tipo}, Me.Consulta_x_Psitoleosx_RemisionOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_x_Psitoleosx_RemisionOperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_x_Psitoleosx_RemisionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event and its args class take their names from the operation, not from the
                ' return type.
                RaiseEvent Consulta_x_Psitoleosx_RemisionCompleted(Me, New Consulta_x_Psitoleosx_RemisionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three of the six parameters are Dates. Each one is written as its own xs:dateTime
        ''' element, so Fecha, Fecha_inicial and Fecha_final can carry different Kinds and offsets
        ''' within a single request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_x_Psitoleosx_Tanque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Consulta_x_Psitoleosx_Tanque(ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal Fecha As Date, ByVal Tipo As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date) As Pistoleos_x_Tanque()
            ' The order here is dallavio, intTanque, Fecha, Tipo, Fecha_inicial, Fecha_final.
            ' Swapping the two range dates in this array would send them under each other's
            ' element names.
            Dim results() As Object = Me.Invoke("Consulta_x_Psitoleosx_Tanque", New Object() {dallavio, intTanque, Fecha, Tipo, Fecha_inicial, Fecha_final})
            ' Returns Pistoleos_x_Tanque elements, the same type that
            ' Consulta_x_Disposicion_Tanque returns. A change to that class affects both
            ' operations.
            Return CType(results(0),Pistoleos_x_Tanque())
        End Function
        
        Public Overloads Sub Consulta_x_Psitoleosx_TanqueAsync(ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal Fecha As Date, ByVal Tipo As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date)
            ' Forwards all six values, dates included, with Nothing as userState.
            Me.Consulta_x_Psitoleosx_TanqueAsync(dallavio, intTanque, Fecha, Tipo, Fecha_inicial, Fecha_final, Nothing)
        End Sub
        
        Public Overloads Sub Consulta_x_Psitoleosx_TanqueAsync(ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal Fecha As Date, ByVal Tipo As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal userState As Object)
            If (Me.Consulta_x_Psitoleosx_TanqueOperationCompleted Is Nothing) Then
                Me.Consulta_x_Psitoleosx_TanqueOperationCompleted = AddressOf Me.OnConsulta_x_Psitoleosx_TanqueOperationCompleted
            End If
            ' Positions five and six hold Fecha_inicial and Fecha_final. Fecha sits at position
            ' three, separate from the range, with Tipo between them.
            Me.InvokeAsync("Consulta_x_Psitoleosx_Tanque", New Object() {dallavio, intTanque, Fecha, Tipo, Fecha_inicial, Fecha_final}, Me.Consulta_x_Psitoleosx_TanqueOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_x_Psitoleosx_TanqueOperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_x_Psitoleosx_TanqueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised only after the cast above succeeds. If the cast fails, the
                ' exception occurs in the completion callback instead of reaching any handler.
                RaiseEvent Consulta_x_Psitoleosx_TanqueCompleted(Me, New Consulta_x_Psitoleosx_TanqueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This action URI differs from that of Consulta_x_Psitoleosx_Tanque only in the operation
        ''' name. The two requests share a body layout but reach different service operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_x_Disposicion_Tanque", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Consulta_x_Disposicion_Tanque(ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal Fecha As Date, ByVal Tipo As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date) As Pistoleos_x_Tanque()
            ' The argument list and its order match Consulta_x_Psitoleosx_Tanque exactly. Only the
            ' operation name differs.
            Dim results() As Object = Me.Invoke("Consulta_x_Disposicion_Tanque", New Object() {dallavio, intTanque, Fecha, Tipo, Fecha_inicial, Fecha_final})
            ' The cast targets the same element type as the Psitoleosx query. Callers can
            ' therefore pass the results of both operations to the same processing code.
            Return CType(results(0),Pistoleos_x_Tanque())
        End Function
        
        Public Overloads Sub Consulta_x_Disposicion_TanqueAsync(ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal Fecha As Date, ByVal Tipo As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date)
            ' Passes the six arguments through unchanged, with Nothing as userState.
            Me.Consulta_x_Disposicion_TanqueAsync(dallavio, intTanque, Fecha, Tipo, Fecha_inicial, Fecha_final, Nothing)
        End Sub
        
        Public Overloads Sub Consulta_x_Disposicion_TanqueAsync(ByVal dallavio As Integer, ByVal intTanque As Integer, ByVal Fecha As Date, ByVal Tipo As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal userState As Object)
            If (Me.Consulta_x_Disposicion_TanqueOperationCompleted Is Nothing) Then
                Me.Consulta_x_Disposicion_TanqueOperationCompleted = AddressOf Me.OnConsulta_x_Disposicion_TanqueOperationCompleted
            End If
            ' Uses the delegate for the Disposicion operation, not the one for Tanque. Completions
            ' therefore raise Consulta_x_Disposicion_TanqueCompleted even though the result type
            ' is the same.
            Me.InvokeAsync("Consulta_x_Disposicion_Tanque", New Object() {dallavio, intTanque, Fecha, Tipo, Fecha_inicial, Fecha_final}, Me.Consulta_x_Disposicion_TanqueOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_x_Disposicion_TanqueOperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_x_Disposicion_TanqueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args type here is Consulta_x_Disposicion_TanqueCompletedEventArgs, distinct
                ' from the one for the Tanque query, even though both wrap the same kind of
                ' result.
                RaiseEvent Consulta_x_Disposicion_TanqueCompleted(Me, New Consulta_x_Disposicion_TanqueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Pozos has the same two parameters as Rellenos, but its own action URI and result type.
        ''' The two calls are not interchangeable even though their request shapes match.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Pozos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Pozos(ByVal dallavio As Integer, ByVal strDescripcion As String) As Pozos()
            ' dallavio and strDescripcion go in declaration order, and no value is checked or
            ' trimmed before sending.
            Dim results() As Object = Me.Invoke("Pozos", New Object() {dallavio, strDescripcion})
            Return CType(results(0),Pozos())
        End Function
        
        Public Overloads Sub PozosAsync(ByVal dallavio As Integer, ByVal strDescripcion As String)
            ' Forwards both arguments with Nothing as userState.
            Me.PozosAsync(dallavio, strDescripcion, Nothing)
        End Sub
        
        Public Overloads Sub PozosAsync(ByVal dallavio As Integer, ByVal strDescripcion As String, ByVal userState As Object)
            If (Me.PozosOperationCompleted Is Nothing) Then
                Me.PozosOperationCompleted = AddressOf Me.OnPozosOperationCompleted
            End If
            ' The request is sent with the Pozos delegate, so its completion raises PozosCompleted
            ' and no other event.
            Me.InvokeAsync("Pozos", New Object() {dallavio, strDescripcion}, Me.PozosOperationCompleted, userState)
        End Sub
        
        Private Sub OnPozosOperationCompleted(ByVal arg As Object)
            If (Not (Me.PozosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the four parts of the base-class args into PozosCompletedEventArgs in
                ' constructor order.
                RaiseEvent PozosCompleted(Me, New PozosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Proveedores takes only strDescripcion and no dallavio value, so its request element has
        ''' a single child.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Proveedores", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Proveedores(ByVal strDescripcion As String) As clsProveedor()
            Dim results() As Object = Me.Invoke("Proveedores", New Object() {strDescripcion})
            ' The element type is clsProveedor, a name not built from the operation name.
            Return CType(results(0),clsProveedor())
        End Function
        
        Public Overloads Sub ProveedoresAsync(ByVal strDescripcion As String)
            ' Forwards the single string argument with Nothing as userState.
            Me.ProveedoresAsync(strDescripcion, Nothing)
        End Sub
        
        Public Overloads Sub ProveedoresAsync(ByVal strDescripcion As String, ByVal userState As Object)
            If (Me.ProveedoresOperationCompleted Is Nothing) Then
                Me.ProveedoresOperationCompleted = AddressOf Me.OnProveedoresOperationCompleted
            End If
            ' A one-element array still has to be passed, because InvokeAsync always takes the
            ' arguments as an array.
            Me.InvokeAsync("Proveedores", New Object() {strDescripcion}, Me.ProveedoresOperationCompleted, userState)
        End Sub
        
        Private Sub OnProveedoresOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProveedoresCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ProveedoresCompleted with this proxy as the sender.
                RaiseEvent ProveedoresCompleted(Me, New ProveedoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Grupos has the same request shape as Proveedores: one string parameter under its own
        ''' action URI.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Grupos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Grupos(ByVal strDescripcion As String) As Grupos()
            Dim results() As Object = Me.Invoke("Grupos", New Object() {strDescripcion})
            ' Returns the deserialized Grupos array without inspecting it.
            Return CType(results(0),Grupos())
        End Function
        
        Public Overloads Sub GruposAsync(ByVal strDescripcion As String)
            Me.GruposAsync(strDescripcion, Nothing)
        End Sub
        
        Public Overloads Sub GruposAsync(ByVal strDescripcion As String, ByVal userState As Object)
            If (Me.GruposOperationCompleted Is Nothing) Then
                Me.GruposOperationCompleted = AddressOf Me.OnGruposOperationCompleted
            End If
            ' The string goes out as the only argument, and completion is routed through the
            ' GruposOperationCompleted delegate.
            Me.InvokeAsync("Grupos", New Object() {strDescripcion}, Me.GruposOperationCompleted, userState)
        End Sub
        
        Private Sub OnGruposOperationCompleted(ByVal arg As Object)
            If (Not (Me.GruposCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState in the same order as the other
                ' completion handlers.
                RaiseEvent GruposCompleted(Me, New GruposCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Menu takes padre as an Integer and opciones and padres as Strings. Both strings are sent
        ''' exactly as given, with no parsing or validation here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Menu", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Menu(ByVal padre As Integer, ByVal opciones As String, ByVal padres As String) As Menu()
            ' The order is padre, opciones, padres. opciones and padres are both strings, so
            ' swapping them would compile and serialize without error, but each value would be
            ' sent under the other's name.
            Dim results() As Object = Me.Invoke("Menu", New Object() {padre, opciones, padres})
            ' Returns the Menu array as deserialized.
            Return CType(results(0),Menu())
        End Function
        
        Public Overloads Sub MenuAsync(ByVal padre As Integer, ByVal opciones As String, ByVal padres As String)
            Me.MenuAsync(padre, opciones, padres, Nothing)
        End Sub
        
        Public Overloads Sub MenuAsync(ByVal padre As Integer, ByVal opciones As String, ByVal padres As String, ByVal userState As Object)
            If (Me.MenuOperationCompleted Is Nothing) Then
                Me.MenuOperationCompleted = AddressOf Me.OnMenuOperationCompleted
            End If
            ' Same argument order as the synchronous Menu, sent with the shared Menu delegate.
            Me.InvokeAsync("Menu", New Object() {padre, opciones, padres}, Me.MenuOperationCompleted, userState)
        End Sub
        
        Private Sub OnMenuOperationCompleted(ByVal arg As Object)
            If (Not (Me.MenuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MenuCompleted(Me, New MenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Menu_Permisos takes a single Integer, grupo, so its request element has one int child.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Menu_Permisos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Menu_Permisos(ByVal grupo As Integer) As Permisos()
            Dim results() As Object = Me.Invoke("Menu_Permisos", New Object() {grupo})
            ' The element type is Permisos, which drops the Menu_ part of the operation name.
            Return CType(results(0),Permisos())
        End Function
        
        Public Overloads Sub Menu_PermisosAsync(ByVal grupo As Integer)
            Me.Menu_PermisosAsync(grupo, Nothing)
        End Sub
        
        Public Overloads Sub Menu_PermisosAsync(ByVal grupo As Integer, ByVal userState As Object)
            If (Me.Menu_PermisosOperationCompleted Is Nothing) Then
                Me.Menu_PermisosOperationCompleted = AddressOf Me.OnMenu_PermisosOperationCompleted
            End If
            ' Completion is routed through Menu_PermisosOperationCompleted, which raises
            ' Menu_PermisosCompleted.
            Me.InvokeAsync("Menu_Permisos", New Object() {grupo}, Me.Menu_PermisosOperationCompleted, userState)
        End Sub
        
        Private Sub OnMenu_PermisosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Menu_PermisosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Menu_PermisosCompleted(Me, New Menu_PermisosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fourteen parameters sit under one wrapped request element. The service matches them by
        ''' element name, but this proxy fills them by position. Any reordering of this method's
        ''' parameters must be repeated in the Invoke array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturacionXRemision_galones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function FacturacionXRemision_galones(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer) As FacturacionXRemision()
            ' There are fourteen positional arguments. retencion, maniobra and ivarentencion are
            ' Doubles, so they carry binary floating-point values rather than exact decimals.
            ' facturar and dia_siguiente go out as a Boolean and an Integer, each in its own
            ' element.
            Dim results() As Object = Me.Invoke("FacturacionXRemision_galones", New Object() {dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente})
            ' The result is an array of FacturacionXRemision, whose name lacks the _galones part
            ' of the operation name.
            Return CType(results(0),FacturacionXRemision())
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so billing requests started through it cannot
        ''' be correlated when more than one is pending.
        ''' </summary>
        Public Overloads Sub FacturacionXRemision_galonesAsync(ByVal dallavio As Integer, ByVal retencion As Double, ByVal maniobra As Double, ByVal ivarentencion As Double, ByVal idremision As Integer, ByVal facturar As Boolean, ByVal maquina As String, ByVal usuario As String, ByVal observacion As String, ByVal formapago As String, ByVal cuentapago As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dia_siguiente As Integer)
            ' Passes all fourteen values in declared order, followed by Nothing. Adding a
            ' parameter means updating this call, the overload it calls and the Invoke array
            ' together.
            Me.FacturacionXRemision_galonesAsync(dallavio, retencion, maniobra, ivarentencion, idremision, facturar, maquina, usuario, observacion, formapago, cuentapago, intArea, intDepto, dia_siguiente, Nothing)
        End Sub
        
    End Class
    
End Namespace
