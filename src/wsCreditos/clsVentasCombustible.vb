' Represents one fuel sale line (date, product number, unit price, quantity and total) as
' XML-serializable auto-properties. Total is stored, not computed from Precio and Cantidad, so the
' sender must supply it.
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
    Public Class clsVentasCombustible
    Public Property Fecha() As Date
    Public Property Producto() As Integer
    Public Property Precio() As Decimal
    Public Property Cantidad() As Decimal
    Public Property Total() As Decimal

End Class
End Namespace
