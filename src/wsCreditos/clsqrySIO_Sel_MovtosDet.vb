' Shapes a summarised movement row with customer, area, department, station and total, all as
' String properties that XmlSerializer writes out as text.
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsqrySIO_Sel_MovtosDet
    Public Property lngcliente() As String
    Public Property Nomcliente() As String
    Public Property intDesg() As String
    Public Property intArea() As String
    Public Property strNomArea() As String
    Public Property intDepto() As String
    Public Property strNomDepto() As String
    ''' <summary>
    ''' Unlike clsqrySIO_Marino_Sel_MovtosDet, intEstacion and the total are String here, so no
    ''' numeric conversion takes place.
    ''' </summary>
    Public Property intEstacion() As String
    Public Property dbltotal() As String
End Class
End Namespace
