' Client-side SOAP proxy calls for the menu, submenu and zone operations of a web service, built
' on SoapHttpClientProtocol. Each synchronous method passes the operation name and an argument
' array to Invoke, then casts the first element of the reply to a typed array. Each async method
' hands InvokeAsync a completion delegate stored in a field. The private handler behind that
' delegate repackages the InvokeCompletedEventArgs into an operation-specific completed event.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerMenu", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerMenu() As OpcionesMenu()
            ' New Object(-1) {} is a zero-length array, since -1 is the upper bound, so the
            ' request carries no parameters.
            Dim results() As Object = Me.Invoke("ObtenerMenu", New Object(-1) {})
            ' Element 0 of the reply holds the operation's return value.
            Return CType(results(0),OpcionesMenu())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerMenuAsync()
            ' Calls the other overload with Nothing as the user state.
            Me.ObtenerMenuAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerMenuAsync(ByVal userState As Object)
            ' The delegate is created only on the first async call and is reused on later calls.
            If (Me.ObtenerMenuOperationCompleted Is Nothing) Then
                Me.ObtenerMenuOperationCompleted = AddressOf Me.OnObtenerMenuOperationCompleted
            End If
            ' Returns without waiting; the outcome arrives later through the completion delegate.
            Me.InvokeAsync("ObtenerMenu", New Object(-1) {}, Me.ObtenerMenuOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerMenuOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed, the outcome is discarded, including any error.
            If (Not (Me.ObtenerMenuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed along with Results, so handlers should check them
                ' before reading any results.
                RaiseEvent ObtenerMenuCompleted(Me, New ObtenerMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerSubMenu", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerSubMenu(ByVal IDPadre As Integer) As OpcionesMenu()
            ' IDPadre is sent as the only SOAP parameter of the wrapped request.
            Dim results() As Object = Me.Invoke("ObtenerSubMenu", New Object() {IDPadre})
            Return CType(results(0),OpcionesMenu())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerSubMenuAsync(ByVal IDPadre As Integer)
            Me.ObtenerSubMenuAsync(IDPadre, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtenerSubMenuAsync(ByVal IDPadre As Integer, ByVal userState As Object)
            If (Me.ObtenerSubMenuOperationCompleted Is Nothing) Then
                Me.ObtenerSubMenuOperationCompleted = AddressOf Me.OnObtenerSubMenuOperationCompleted
            End If
            ' Uses the same argument array as the synchronous call, plus the caller's user state.
            Me.InvokeAsync("ObtenerSubMenu", New Object() {IDPadre}, Me.ObtenerSubMenuOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerSubMenuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtenerSubMenuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtenerSubMenuCompleted(Me, New ObtenerSubMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerZonas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerZonas() As Zona()
            Dim results() As Object = Me.Invoke("ObtenerZonas", New Object(-1) {})
            ' Same pattern as the menu calls, but the cast here is to a Zona array.
            Return CType(results(0),Zona())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtenerZonasAsync()
            ' Sends Nothing as the user state.
            Me.ObtenerZonasAsync(Nothing)
        End Sub
        
    End Class
    
End Namespace
