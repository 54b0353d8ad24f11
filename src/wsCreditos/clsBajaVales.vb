' Holds one clsBajaVales record, with station, status, folio, sale and cancellation fields, as
' auto-properties that XmlSerializer writes out as elements. Nothing here validates or derives
' values; callers fill each member.
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsBajaVales

    Public Property Estacion() As String
    Public Property EstacionOrigen() As String
    Public Property intValor() As Integer
    ''' <summary>
    ''' intEstatus is declared String, so it holds text rather than a number and is serialized
    ''' exactly as given.
    ''' </summary>
    Public Property intEstatus() As String
    Public Property strUsuarioAlta() As String
    Public Property datFechaAlta() As Date
    ''' <summary>
    ''' dblFolio is an Integer, so a folio is a whole number within Int32 range.
    ''' </summary>
    Public Property dblFolio() As Integer
    Public Property FormatoValeEscaneado() As String
    Public Property Venta() As String
    Public Property NombreVendedor() As String
    Public Property Celular() As String
    Public Property FechaVenta() As String
    Public Property Poliza() As String
    Public Property NIV() As String
    Public Property NoCliente() As String
    Public Property Fecha_Inicio() As String
    Public Property Fecha_Final() As String
    Public Property Version() As String
    Public Property TPV() As String
    Public Property MaquinaCancelo() As String
    Public Property FechaCancelacion() As String
    Public Property Captura_Manual() As Integer
End Class
End Namespace
