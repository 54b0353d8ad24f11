' Carries one transaction result, with table, result text, amount, date and customer, key and card
' numbers, as an XML-serializable object.
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsTransacciones

    Public Property Tabla() As String
    Public Property Resultado() As String
    Public Property monto() As Decimal
    Public Property fecha() As Date
    Public Property NoCliente() As Integer
    Public Property Clave() As Integer
    ''' <summary>
    ''' NoCliente, Clave and NoTarjeta are Integer, so each value must fit in Int32 range.
    ''' </summary>
    Public Property NoTarjeta() As Integer

End Class
End Namespace
