' Describes one product line, with price, tax values and family, as an XML-serializable object
' that holds values only and computes nothing.
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsProductosNotas

    Public Property intProducto() As Integer
    Public Property Nombre() As String
    Public Property dblPrecio() As Decimal
    ''' <summary>
    ''' ieps, ptajeIVA, Subtotal and IVA are stored Decimal values. None is derived from dblPrecio,
    ''' so callers must set each one.
    ''' </summary>
    Public Property ieps() As Decimal
    Public Property ptajeIVA() As Decimal
    Public Property Subtotal() As Decimal
    Public Property IVA() As Decimal
    Public Property NumeroFamilia() As Integer
    Public Property NombreFamilia() As String

End Class
End Namespace
