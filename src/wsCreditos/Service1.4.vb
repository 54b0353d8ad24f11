' Acts as a SOAP client for a remote credit service, with two operations: one fetches fuel-sale
' records for a station on a date, and the other removes fuel-sale data for a station, date and
' price number. Each operation can be called in a blocking form that returns the deserialized
' array directly. It can also be called in an asynchronous form that returns at once and reports
' completion through a callback delegate. That delegate is created on first use and kept in a
' shared field for later calls.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Poliza_VentaCombustible_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Poliza_VentaCombustible_V2(ByVal strEstacion As String, ByVal fecha As Date) As clsVentaCombustible()
            ' Invoke serializes the arguments in array order into a wrapped literal request for
            ' the named operation, then blocks until the reply arrives; element 0 of the returned
            ' array holds the operation's return value.
            Dim results() As Object = Me.Invoke("Consulta_Poliza_VentaCombustible_V2", New Object() {strEstacion, fecha})
            ' CType throws if the returned object is not a clsVentaCombustible array; a Nothing
            ' result passes through as Nothing.
            Return CType(results(0),clsVentaCombustible())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_Poliza_VentaCombustible_V2Async(ByVal strEstacion As String, ByVal fecha As Date)
            ' With a Nothing userState, the completion cannot tell this call apart from other
            ' pending calls by their state.
            Me.Consulta_Poliza_VentaCombustible_V2Async(strEstacion, fecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_Poliza_VentaCombustible_V2Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal userState As Object)
            ' The callback delegate is built only once; later calls reuse the stored delegate.
            If (Me.Consulta_Poliza_VentaCombustible_V2OperationCompleted Is Nothing) Then
                Me.Consulta_Poliza_VentaCombustible_V2OperationCompleted = AddressOf Me.OnConsulta_Poliza_VentaCombustible_V2OperationCompleted
            End If
            ' InvokeAsync returns without waiting; when the reply or a failure arrives, the
            ' framework calls the stored delegate with InvokeCompletedEventArgs.
            Me.InvokeAsync("Consulta_Poliza_VentaCombustible_V2", New Object() {strEstacion, fecha}, Me.Consulta_Poliza_VentaCombustible_V2OperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_Poliza_VentaCombustible_V2OperationCompleted(ByVal arg As Object)
            ' Event arguments are built only when at least one handler is attached.
            If (Not (Me.Consulta_Poliza_VentaCombustible_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results, the error, the cancellation flag and the caller's userState are
                ' all passed on unchanged, so handlers must check for an error before using the
                ' results.
                RaiseEvent Consulta_Poliza_VentaCombustible_V2Completed(Me, New Consulta_Poliza_VentaCombustible_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Eliminar_VentaCombustible", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Eliminar_VentaCombustible(ByVal strEstacion As String, ByVal datFecha As Date, ByVal intNoPrecio As Integer) As RespuestaOperacion()
            ' The argument order must match the operation's parameters: station, date, then price
            ' number.
            Dim results() As Object = Me.Invoke("Eliminar_VentaCombustible", New Object() {strEstacion, datFecha, intNoPrecio})
            Return CType(results(0),RespuestaOperacion())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Eliminar_VentaCombustibleAsync(ByVal strEstacion As String, ByVal datFecha As Date, ByVal intNoPrecio As Integer)
            Me.Eliminar_VentaCombustibleAsync(strEstacion, datFecha, intNoPrecio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Eliminar_VentaCombustibleAsync(ByVal strEstacion As String, ByVal datFecha As Date, ByVal intNoPrecio As Integer, ByVal userState As Object)
            ' As with the query operation, the completion delegate is created lazily and then
            ' reused.
            If (Me.Eliminar_VentaCombustibleOperationCompleted Is Nothing) Then
                Me.Eliminar_VentaCombustibleOperationCompleted = AddressOf Me.OnEliminar_VentaCombustibleOperationCompleted
            End If
            Me.InvokeAsync("Eliminar_VentaCombustible", New Object() {strEstacion, datFecha, intNoPrecio}, Me.Eliminar_VentaCombustibleOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
