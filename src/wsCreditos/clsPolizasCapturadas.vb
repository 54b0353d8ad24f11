' Carries one captured clsPolizasCapturadas row, with station, date, type, amounts and account
' fields, as XML-serializable auto-properties without logic. Values set by the caller pass through
' serialization unchanged.
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsPolizasCapturadas

    Public Property Estacion() As String
    Public Property fecha() As Date
    Public Property TipoPoliza() As String
    Public Property MontoPoliza() As Decimal
    Public Property Conciliado() As Decimal
    Public Property Cuenta() As String
    Public Property Campo2() As String
    Public Property TipoCuenta() As String
    ''' <summary>
    ''' Monto is a String, unlike the Decimal MontoPoliza above, so it keeps whatever text was
    ''' supplied instead of an exact number.
    ''' </summary>
    Public Property Monto() As String
    Public Property Movimiento() As String
    Public Property Concepto() As String
    Public Property Campo7() As String
    Public Property Campo8() As String

End Class
End Namespace
