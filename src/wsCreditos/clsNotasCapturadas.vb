Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
''' <summary>
''' One consumption note captured for a station and day, as Notas_Capturadas and
''' Notas_Capturadas_V2 list them. The names follow the parameters of qrySIO8_App_CapturaNotas,
''' which saves a note, and of qrySIO8_App_CapturaNotas_Eliminar, which deletes one by
''' lngcliente, dblFolioRef, inttipoConsumo, dbltransaccion, intArea and intDepto.
''' </summary>
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsNotasCapturadas

    Public Property dbltransaccion() As Integer
    Public Property dblFolioRef() As Integer
    Public Property lngcliente() As Integer
    Public Property strNombre() As String
    Public Property intArea() As Integer
    Public Property intDepto() As Integer
    Public Property inttipoConsumo() As Integer
    Public Property intproducto() As Integer
    Public Property strProducto() As String
    Public Property dblPrecio() As Decimal
    Public Property dblCantidad() As Decimal
    Public Property dblTotal() As Decimal
    Public Property intVehiculo() As Integer
    Public Property placas() As String
    Public Property datFechahora() As Date
End Class
End Namespace
