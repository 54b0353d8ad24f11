' Wraps a SOAP web service so the client can call it. Each remote operation gets a blocking
' function, two asynchronous overloads and a private completion handler. The blocking function
' packs its arguments, in declaration order, into an object array and passes it to the base class
' Invoke, which serializes the values, posts the request and returns the response values; the
' function returns only the first of these. Both asynchronous overloads lead to one that stores a
' completion delegate in a per-operation field on first use and then calls InvokeAsync. When the
' call ends, the handler turns the base class arguments into an operation-specific event.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaDisposicionEfectivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaDisposicionEfectivo(ByVal intdallavio As Integer, ByVal intDisposicion As Integer, ByVal intTanque As Integer, ByVal intcliente As Integer, ByVal efectivo As Double, ByVal vale As String, ByVal datfecha As Date, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal strUnidad As String, ByVal strOperador As String) As Object
            ' Invoke finds this method's SOAP attribute by the name string, so the string must
            ' match the function name exactly. The array order must follow the parameter list
            ' because elements are serialized by position into the wrapped request element. A SOAP
            ' fault reaches the caller as a SoapException, and a transport failure as a
            ' WebException.
            Dim results() As Object = Me.Invoke("GuardaDisposicionEfectivo", New Object() {intdallavio, intDisposicion, intTanque, intcliente, efectivo, vale, datfecha, intactivo, usuario, maquina, strUnidad, strOperador})
            ' results holds the response's return value at index 0. The declared Object type
            ' leaves the conversion to the caller.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaDisposicionEfectivoAsync(ByVal intdallavio As Integer, ByVal intDisposicion As Integer, ByVal intTanque As Integer, ByVal intcliente As Integer, ByVal efectivo As Double, ByVal vale As String, ByVal datfecha As Date, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal strUnidad As String, ByVal strOperador As String)
            ' Passing Nothing as userState means the completion event cannot tell overlapping
            ' calls of this operation apart. Use the other overload when several calls may be in
            ' flight.
            Me.GuardaDisposicionEfectivoAsync(intdallavio, intDisposicion, intTanque, intcliente, efectivo, vale, datfecha, intactivo, usuario, maquina, strUnidad, strOperador, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaDisposicionEfectivoAsync(ByVal intdallavio As Integer, ByVal intDisposicion As Integer, ByVal intTanque As Integer, ByVal intcliente As Integer, ByVal efectivo As Double, ByVal vale As String, ByVal datfecha As Date, ByVal intactivo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal strUnidad As String, ByVal strOperador As String, ByVal userState As Object)
            ' The delegate is created on first use and kept in a field, so later calls reuse the
            ' same callback. InvokeAsync needs it to report completion; with Nothing passed as the
            ' callback, the Completed event would never fire.
            If (Me.GuardaDisposicionEfectivoOperationCompleted Is Nothing) Then
                Me.GuardaDisposicionEfectivoOperationCompleted = AddressOf Me.OnGuardaDisposicionEfectivoOperationCompleted
            End If
            ' Returns at once while the request runs in the background. Completion is posted to
            ' the synchronization context that was current at this call, so a UI caller receives
            ' the event on its own thread. Failures do not throw here; they arrive in the event's
            ' Error property.
            Me.InvokeAsync("GuardaDisposicionEfectivo", New Object() {intdallavio, intDisposicion, intTanque, intcliente, efectivo, vale, datfecha, intactivo, usuario, maquina, strUnidad, strOperador}, Me.GuardaDisposicionEfectivoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the request finishes, passing an InvokeCompletedEventArgs
        ''' typed as Object.
        ''' </summary>
        Private Sub OnGuardaDisposicionEfectivoOperationCompleted(ByVal arg As Object)
            ' Checking the event's backing field skips building the event arguments when no
            ' handler is subscribed.
            If (Not (Me.GuardaDisposicionEfectivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they are, so a handler
                ' should check Error and Cancelled before reading the result.
                RaiseEvent GuardaDisposicionEfectivoCompleted(Me, New GuardaDisposicionEfectivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaLecturaKM", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaLecturaKM(ByVal intVehiculo As Integer, ByVal intposicion As Integer, ByVal intllanta As Integer, ByVal intkm As Integer, ByVal dblprofundidad As Double, ByVal fecha As Date, ByVal strObservacion As String, ByVal intDallavio As Integer, ByVal dblPSI As Double, ByVal maquina As String, ByVal usuario As String) As Object
            ' Eleven values are sent: intVehiculo through strObservacion, then intDallavio,
            ' dblPSI, maquina and usuario. GuardaLecturaKMUnidad repeats this list and adds
            ' modificar_unidad at the end.
            Dim results() As Object = Me.Invoke("GuardaLecturaKM", New Object() {intVehiculo, intposicion, intllanta, intkm, dblprofundidad, fecha, strObservacion, intDallavio, dblPSI, maquina, usuario})
            ' A caller that ignores this value still waits for the full round trip before
            ' continuing.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaLecturaKMAsync(ByVal intVehiculo As Integer, ByVal intposicion As Integer, ByVal intllanta As Integer, ByVal intkm As Integer, ByVal dblprofundidad As Double, ByVal fecha As Date, ByVal strObservacion As String, ByVal intDallavio As Integer, ByVal dblPSI As Double, ByVal maquina As String, ByVal usuario As String)
            ' This overload only adds a Nothing userState.
            Me.GuardaLecturaKMAsync(intVehiculo, intposicion, intllanta, intkm, dblprofundidad, fecha, strObservacion, intDallavio, dblPSI, maquina, usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaLecturaKMAsync(ByVal intVehiculo As Integer, ByVal intposicion As Integer, ByVal intllanta As Integer, ByVal intkm As Integer, ByVal dblprofundidad As Double, ByVal fecha As Date, ByVal strObservacion As String, ByVal intDallavio As Integer, ByVal dblPSI As Double, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            ' Each operation has its own delegate field, so a GuardaLecturaKM completion is always
            ' routed to this operation's event.
            If (Me.GuardaLecturaKMOperationCompleted Is Nothing) Then
                Me.GuardaLecturaKMOperationCompleted = AddressOf Me.OnGuardaLecturaKMOperationCompleted
            End If
            ' This array must list the same eleven values, in the same order, as the blocking
            ' call. When the signature changes, update both lists together: a mismatch still
            ' compiles but sends values under the wrong elements or fails at run time.
            Me.InvokeAsync("GuardaLecturaKM", New Object() {intVehiculo, intposicion, intllanta, intkm, dblprofundidad, fecha, strObservacion, intDallavio, dblPSI, maquina, usuario}, Me.GuardaLecturaKMOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured when InvokeAsync was called.
        ''' </summary>
        Private Sub OnGuardaLecturaKMOperationCompleted(ByVal arg As Object)
            ' With no subscribers the completion is dropped, and any error it carried is never
            ' seen.
            If (Not (Me.GuardaLecturaKMCompletedEvent) Is Nothing) Then
                ' CType relies on the base class supplying an InvokeCompletedEventArgs; any other
                ' object would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is whatever object the caller passed to the long overload, or Nothing
                ' from the short one.
                RaiseEvent GuardaLecturaKMCompleted(Me, New GuardaLecturaKMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaLecturaKMUnidad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaLecturaKMUnidad(ByVal intVehiculo As Integer, ByVal intposicion As Integer, ByVal intllanta As Integer, ByVal intkm As Integer, ByVal dblprofundidad As Double, ByVal fecha As Date, ByVal strObservacion As String, ByVal intDallavio As Integer, ByVal dblPSI As Double, ByVal maquina As String, ByVal usuario As String, ByVal modificar_unidad As Integer) As Object
            ' Twelve values are sent: the first eleven in the same order as GuardaLecturaKM, then
            ' modificar_unidad. For example, with modificar_unidad = 1, element 11 of the array is
            ' 1 and is written as the last child of the request element.
            Dim results() As Object = Me.Invoke("GuardaLecturaKMUnidad", New Object() {intVehiculo, intposicion, intllanta, intkm, dblprofundidad, fecha, strObservacion, intDallavio, dblPSI, maquina, usuario, modificar_unidad})
            ' Index 0 carries the service's single return value.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaLecturaKMUnidadAsync(ByVal intVehiculo As Integer, ByVal intposicion As Integer, ByVal intllanta As Integer, ByVal intkm As Integer, ByVal dblprofundidad As Double, ByVal fecha As Date, ByVal strObservacion As String, ByVal intDallavio As Integer, ByVal dblPSI As Double, ByVal maquina As String, ByVal usuario As String, ByVal modificar_unidad As Integer)
            ' Forwards all twelve values unchanged and adds Nothing as userState.
            Me.GuardaLecturaKMUnidadAsync(intVehiculo, intposicion, intllanta, intkm, dblprofundidad, fecha, strObservacion, intDallavio, dblPSI, maquina, usuario, modificar_unidad, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaLecturaKMUnidadAsync(ByVal intVehiculo As Integer, ByVal intposicion As Integer, ByVal intllanta As Integer, ByVal intkm As Integer, ByVal dblprofundidad As Double, ByVal fecha As Date, ByVal strObservacion As String, ByVal intDallavio As Integer, ByVal dblPSI As Double, ByVal maquina As String, ByVal usuario As String, ByVal modificar_unidad As Integer, ByVal userState As Object)
            ' AddressOf binds to this instance, so the callback raises its event on the same proxy
            ' object that started the call.
            If (Me.GuardaLecturaKMUnidadOperationCompleted Is Nothing) Then
                Me.GuardaLecturaKMUnidadOperationCompleted = AddressOf Me.OnGuardaLecturaKMUnidadOperationCompleted
            End If
            ' The operation name string must match the blocking function's name, because
            ' InvokeAsync uses it to find the same SOAP attribute.
            Me.InvokeAsync("GuardaLecturaKMUnidad", New Object() {intVehiculo, intposicion, intllanta, intkm, dblprofundidad, fecha, strObservacion, intDallavio, dblPSI, maquina, usuario, modificar_unidad}, Me.GuardaLecturaKMUnidadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other completion handlers, tied to the GuardaLecturaKMUnidad event.
        ''' </summary>
        Private Sub OnGuardaLecturaKMUnidadOperationCompleted(ByVal arg As Object)
            ' The test reads the backing field that Visual Basic creates for the event
            ' declaration.
            If (Not (Me.GuardaLecturaKMUnidadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives this proxy as sender, which lets one handler serve several
                ' proxy instances.
                RaiseEvent GuardaLecturaKMUnidadCompleted(Me, New GuardaLecturaKMUnidadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaDesechoLlanta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaDesechoLlanta(ByVal intVehiculo As Integer, ByVal intposicion As Integer, ByVal intllanta As Integer, ByVal intkm As Integer, ByVal dblprofundidad As Double, ByVal fecha As Date, ByVal strObservacion As String, ByVal intDallavio As Integer, ByVal dblPSI As Double, ByVal intOperador As Integer, ByVal maquina As String, ByVal usuario As String) As Object
            ' GuardaDesechoLlanta and GuardaDesmontaLlanta take identical twelve-value lists, with
            ' intOperador between dblPSI and maquina. Only the operation name and SOAPAction
            ' differ, so the wrong name string would carry out the other operation with no error.
            Dim results() As Object = Me.Invoke("GuardaDesechoLlanta", New Object() {intVehiculo, intposicion, intllanta, intkm, dblprofundidad, fecha, strObservacion, intDallavio, dblPSI, intOperador, maquina, usuario})
            ' Returns the first response value typed as Object.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaDesechoLlantaAsync(ByVal intVehiculo As Integer, ByVal intposicion As Integer, ByVal intllanta As Integer, ByVal intkm As Integer, ByVal dblprofundidad As Double, ByVal fecha As Date, ByVal strObservacion As String, ByVal intDallavio As Integer, ByVal dblPSI As Double, ByVal intOperador As Integer, ByVal maquina As String, ByVal usuario As String)
            ' Adds Nothing as userState and defers to the long overload.
            Me.GuardaDesechoLlantaAsync(intVehiculo, intposicion, intllanta, intkm, dblprofundidad, fecha, strObservacion, intDallavio, dblPSI, intOperador, maquina, usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaDesechoLlantaAsync(ByVal intVehiculo As Integer, ByVal intposicion As Integer, ByVal intllanta As Integer, ByVal intkm As Integer, ByVal dblprofundidad As Double, ByVal fecha As Date, ByVal strObservacion As String, ByVal intDallavio As Integer, ByVal dblPSI As Double, ByVal intOperador As Integer, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            ' The check runs on every call but assigns the delegate only the first time.
            If (Me.GuardaDesechoLlantaOperationCompleted Is Nothing) Then
                Me.GuardaDesechoLlantaOperationCompleted = AddressOf Me.OnGuardaDesechoLlantaOperationCompleted
            End If
            ' Same twelve values in the same order as the blocking call.
            Me.InvokeAsync("GuardaDesechoLlanta", New Object() {intVehiculo, intposicion, intllanta, intkm, dblprofundidad, fecha, strObservacion, intDallavio, dblPSI, intOperador, maquina, usuario}, Me.GuardaDesechoLlantaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GuardaDesechoLlantaAsync.
        ''' </summary>
        Private Sub OnGuardaDesechoLlantaOperationCompleted(ByVal arg As Object)
            ' Skips the cast and the allocation when no handler is attached.
            If (Not (Me.GuardaDesechoLlantaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error or cancellation state is passed on unchanged and is not thrown.
                RaiseEvent GuardaDesechoLlantaCompleted(Me, New GuardaDesechoLlantaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaDesmontaLlanta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaDesmontaLlanta(ByVal intVehiculo As Integer, ByVal intposicion As Integer, ByVal intllanta As Integer, ByVal intkm As Integer, ByVal dblprofundidad As Double, ByVal fecha As Date, ByVal strObservacion As String, ByVal intDallavio As Integer, ByVal dblPSI As Double, ByVal intOperador As Integer, ByVal maquina As String, ByVal usuario As String) As Object
            ' Same twelve-value layout as GuardaDesechoLlanta. Only the name string selects which
            ' SOAP operation runs.
            Dim results() As Object = Me.Invoke("GuardaDesmontaLlanta", New Object() {intVehiculo, intposicion, intllanta, intkm, dblprofundidad, fecha, strObservacion, intDallavio, dblPSI, intOperador, maquina, usuario})
            ' The caller must convert the returned Object itself.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaDesmontaLlantaAsync(ByVal intVehiculo As Integer, ByVal intposicion As Integer, ByVal intllanta As Integer, ByVal intkm As Integer, ByVal dblprofundidad As Double, ByVal fecha As Date, ByVal strObservacion As String, ByVal intDallavio As Integer, ByVal dblPSI As Double, ByVal intOperador As Integer, ByVal maquina As String, ByVal usuario As String)
            ' Without a userState, overlapping calls cannot be told apart in the event.
            Me.GuardaDesmontaLlantaAsync(intVehiculo, intposicion, intllanta, intkm, dblprofundidad, fecha, strObservacion, intDallavio, dblPSI, intOperador, maquina, usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaDesmontaLlantaAsync(ByVal intVehiculo As Integer, ByVal intposicion As Integer, ByVal intllanta As Integer, ByVal intkm As Integer, ByVal dblprofundidad As Double, ByVal fecha As Date, ByVal strObservacion As String, ByVal intDallavio As Integer, ByVal dblPSI As Double, ByVal intOperador As Integer, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused afterwards.
            If (Me.GuardaDesmontaLlantaOperationCompleted Is Nothing) Then
                Me.GuardaDesmontaLlantaOperationCompleted = AddressOf Me.OnGuardaDesmontaLlantaOperationCompleted
            End If
            ' The operation string here must equal the one in the blocking call so that both paths
            ' use the same SOAP attribute.
            Me.InvokeAsync("GuardaDesmontaLlanta", New Object() {intVehiculo, intposicion, intllanta, intkm, dblprofundidad, fecha, strObservacion, intDallavio, dblPSI, intOperador, maquina, usuario}, Me.GuardaDesmontaLlantaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GuardaDesmontaLlantaAsync.
        ''' </summary>
        Private Sub OnGuardaDesmontaLlantaOperationCompleted(ByVal arg As Object)
            ' When no handler is subscribed, the completion is ignored.
            If (Not (Me.GuardaDesmontaLlantaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base class results in this operation's own event argument type.
                RaiseEvent GuardaDesmontaLlantaCompleted(Me, New GuardaDesmontaLlantaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaLlantaAsignada", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaLlantaAsignada(ByVal intDallavio As Integer, ByVal intVehiculo As Integer, ByVal intPosicion As Integer, ByVal intLlanta As Integer, ByVal intKM As Integer, ByVal dblProfundidad As Double, ByVal fecha As Date, ByVal maquina As String, ByVal usuario As String) As Object
            ' Here intDallavio comes first. In the reading and tire calls above, it comes after
            ' strObservacion.
            Dim results() As Object = Me.Invoke("GuardaLlantaAsignada", New Object() {intDallavio, intVehiculo, intPosicion, intLlanta, intKM, dblProfundidad, fecha, maquina, usuario})
            ' Nine values are sent; the order matches the parameter list, including intDallavio
            ' first.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaLlantaAsignadaAsync(ByVal intDallavio As Integer, ByVal intVehiculo As Integer, ByVal intPosicion As Integer, ByVal intLlanta As Integer, ByVal intKM As Integer, ByVal dblProfundidad As Double, ByVal fecha As Date, ByVal maquina As String, ByVal usuario As String)
            ' Forwards the nine values and adds Nothing as userState.
            Me.GuardaLlantaAsignadaAsync(intDallavio, intVehiculo, intPosicion, intLlanta, intKM, dblProfundidad, fecha, maquina, usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaLlantaAsignadaAsync(ByVal intDallavio As Integer, ByVal intVehiculo As Integer, ByVal intPosicion As Integer, ByVal intLlanta As Integer, ByVal intKM As Integer, ByVal dblProfundidad As Double, ByVal fecha As Date, ByVal maquina As String, ByVal usuario As String, ByVal userState As Object)
            ' Gives this operation its own callback delegate, created once.
            If (Me.GuardaLlantaAsignadaOperationCompleted Is Nothing) Then
                Me.GuardaLlantaAsignadaOperationCompleted = AddressOf Me.OnGuardaLlantaAsignadaOperationCompleted
            End If
            ' The nine values mirror the blocking call, with intDallavio first as there.
            Me.InvokeAsync("GuardaLlantaAsignada", New Object() {intDallavio, intVehiculo, intPosicion, intLlanta, intKM, dblProfundidad, fecha, maquina, usuario}, Me.GuardaLlantaAsignadaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GuardaLlantaAsignadaAsync.
        ''' </summary>
        Private Sub OnGuardaLlantaAsignadaOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing until a handler is attached.
            If (Not (Me.GuardaLlantaAsignadaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the base class results and state through unchanged.
                RaiseEvent GuardaLlantaAsignadaCompleted(Me, New GuardaLlantaAsignadaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Reenvio_Factura_Dallavio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reenvio_Factura_Dallavio(ByVal strletrafolio As String, ByVal dblfactura As Integer, ByVal strcorreo As String) As Object
            ' dblfactura is declared Integer, so it is sent as an int element. If a caller
            ' compiled with Option Strict Off passes a Double, Visual Basic converts it with
            ' banker's rounding before the call: 2.5 becomes 2 and 3.5 becomes 4.
            Dim results() As Object = Me.Invoke("Reenvio_Factura_Dallavio", New Object() {strletrafolio, dblfactura, strcorreo})
            ' Returns the first response value as Object.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Reenvio_Factura_DallavioAsync(ByVal strletrafolio As String, ByVal dblfactura As Integer, ByVal strcorreo As String)
            ' Three values plus Nothing as userState.
            Me.Reenvio_Factura_DallavioAsync(strletrafolio, dblfactura, strcorreo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Reenvio_Factura_DallavioAsync(ByVal strletrafolio As String, ByVal dblfactura As Integer, ByVal strcorreo As String, ByVal userState As Object)
            ' Creates the callback on first use, as for the other operations.
            If (Me.Reenvio_Factura_DallavioOperationCompleted Is Nothing) Then
                Me.Reenvio_Factura_DallavioOperationCompleted = AddressOf Me.OnReenvio_Factura_DallavioOperationCompleted
            End If
            ' Same three values, in the same order, as the blocking call.
            Me.InvokeAsync("Reenvio_Factura_Dallavio", New Object() {strletrafolio, dblfactura, strcorreo}, Me.Reenvio_Factura_DallavioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Reenvio_Factura_DallavioAsync.
        ''' </summary>
        Private Sub OnReenvio_Factura_DallavioOperationCompleted(ByVal arg As Object)
            ' Builds no event arguments when no handler is subscribed.
            If (Not (Me.Reenvio_Factura_DallavioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled reach the handler here instead of being thrown.
                RaiseEvent Reenvio_Factura_DallavioCompleted(Me, New Reenvio_Factura_DallavioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Ultima_Transaccion_ITLOG_Dallavio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Ultima_Transaccion_ITLOG_Dallavio() As Object
            ' New Object(-1) {} is an empty array: -1 is the upper bound, so it holds zero
            ' elements and the request element is sent with no children.
            Dim results() As Object = Me.Invoke("Ultima_Transaccion_ITLOG_Dallavio", New Object(-1) {})
            ' Even with no arguments, the response value is read from index 0.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Ultima_Transaccion_ITLOG_DallavioAsync()
            ' The operation takes no arguments, so only a Nothing userState is forwarded.
            Me.Ultima_Transaccion_ITLOG_DallavioAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Ultima_Transaccion_ITLOG_DallavioAsync(ByVal userState As Object)
            ' Creates the delegate on first use for this operation.
            If (Me.Ultima_Transaccion_ITLOG_DallavioOperationCompleted Is Nothing) Then
                Me.Ultima_Transaccion_ITLOG_DallavioOperationCompleted = AddressOf Me.OnUltima_Transaccion_ITLOG_DallavioOperationCompleted
            End If
            ' Sends the same empty array as the blocking call.
            Me.InvokeAsync("Ultima_Transaccion_ITLOG_Dallavio", New Object(-1) {}, Me.Ultima_Transaccion_ITLOG_DallavioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Ultima_Transaccion_ITLOG_DallavioAsync.
        ''' </summary>
        Private Sub OnUltima_Transaccion_ITLOG_DallavioOperationCompleted(ByVal arg As Object)
            ' Ignores the completion when no handler is attached.
            If (Not (Me.Ultima_Transaccion_ITLOG_DallavioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the four base class values into this operation's event arguments.
                RaiseEvent Ultima_Transaccion_ITLOG_DallavioCompleted(Me, New Ultima_Transaccion_ITLOG_DallavioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaClienteAreas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaClienteAreas(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer) As Object
            ' All 34 values are sent by position. Many neighbours share a type: Colonia, CP,
            ' EntreCalle and YCalle are all String, and saldo through deposito are six Doubles.
            ' Swapping two of them still compiles and runs, but each value goes out under the
            ' wrong element name.
            Dim results() As Object = Me.Invoke("GuardaClienteAreas", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo})
            ' Index 0 holds the service's return value for this call.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GuardaClienteAreasAsync(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer)
            ' Forwards all 34 values and adds Nothing as userState. Because the list is long,
            ' compare it name by name with the signature when editing.
            Me.GuardaClienteAreasAsync(intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GuardaClienteAreasAsync(ByVal intDallavio As Integer, ByVal intTipoCte As Integer, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal NombreArea As String, ByVal NombreDepto As String, ByVal NombreFiscal As String, ByVal Direccion As String, ByVal Colonia As String, ByVal CP As String, ByVal EntreCalle As String, ByVal YCalle As String, ByVal intCiudad As Integer, ByVal Telefono As String, ByVal Fax As String, ByVal Email As String, ByVal DiasFact As String, ByVal intEmpresa As Integer, ByVal intestacion As Integer, ByVal intvendedor As Integer, ByVal RFCRef As String, ByVal cuenta As String, ByVal contacto As String, ByVal saldo As Double, ByVal centrifugado As Double, ByVal flete As Double, ByVal maniobras As Double, ByVal comision As Double, ByVal deposito As Double, ByVal intbanco As Integer, ByVal intzonacobro As Integer, ByVal formapago As String, ByVal fletefijo As Integer, ByVal userState As Object)
            ' Creates the delegate once and reuses it for every later call on this proxy.
            If (Me.GuardaClienteAreasOperationCompleted Is Nothing) Then
                Me.GuardaClienteAreasOperationCompleted = AddressOf Me.OnGuardaClienteAreasOperationCompleted
            End If
            ' The 34-value array here must keep exactly the order used in the blocking call.
            Me.InvokeAsync("GuardaClienteAreas", New Object() {intDallavio, intTipoCte, lngCliente, intArea, intDepto, NombreArea, NombreDepto, NombreFiscal, Direccion, Colonia, CP, EntreCalle, YCalle, intCiudad, Telefono, Fax, Email, DiasFact, intEmpresa, intestacion, intvendedor, RFCRef, cuenta, contacto, saldo, centrifugado, flete, maniobras, comision, deposito, intbanco, intzonacobro, formapago, fletefijo}, Me.GuardaClienteAreasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GuardaClienteAreasAsync.
        ''' </summary>
        Private Sub OnGuardaClienteAreasOperationCompleted(ByVal arg As Object)
            ' When no handler is subscribed, the completion is ignored.
            If (Not (Me.GuardaClienteAreasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState to subscribers through this
                ' operation's event arguments.
                RaiseEvent GuardaClienteAreasCompleted(Me, New GuardaClienteAreasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
