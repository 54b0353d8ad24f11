' Holds one price row per station, date and product, with price, litres and amount, for XML
' serialization. Monto is stored, not computed.
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsPreciosCondensado
    Public Property Estacion() As String
    ''' <summary>
    ''' Fecha is a String here, so the date keeps the sender's text format.
    ''' </summary>
    Public Property Fecha() As String
    Public Property IDProducto() As Integer
    Public Property Producto() As String
    Public Property Precio() As Decimal
    Public Property Litros() As Decimal
    Public Property Monto() As Decimal
End Class
End Namespace
