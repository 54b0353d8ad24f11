Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
''' <summary>
''' One line of an accounting voucher (poliza), as Poliza_Capturada returns the saved lines and the
''' Proceso_Poliza methods return the computed ones. dblDebe and dblHaber are the debit and credit
''' amounts; a line carries one of them and 0 in the other.
''' </summary>
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsPoliza

    Public Property intPeriodo() As Integer
    Public Property strPoliza() As String
    Public Property dtmFecha() As Date
    Public Property intPartida() As Integer
    Public Property strCuenta() As String
    Public Property intTipoCuenta() As Integer
    Public Property strDescripcion() As String
    Public Property strReferencia() As String
    Public Property dblDebe() As Double
    Public Property dblHaber() As Double
End Class
End Namespace
