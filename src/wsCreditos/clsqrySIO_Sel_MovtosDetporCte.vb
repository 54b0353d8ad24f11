' Holds one per-customer movement line (date, quantity, product, price and total) as an
' XML-serializable object.
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsqrySIO_Sel_MovtosDetporCte
    Public Property datfecha() As Date
    Public Property dblCantidad() As Decimal
    Public Property intProducto() As Integer
    Public Property NomProducto() As String
    Public Property dblPrecio() As Decimal
    ''' <summary>
    ''' dbltotal is stored separately from dblCantidad and dblPrecio, and nothing here keeps it
    ''' equal to their product.
    ''' </summary>
    Public Property dbltotal() As Decimal
End Class
End Namespace
