' Carries the invoice, customer, department and area keys plus a date range for one report detail
' row, serialized as XML elements.
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsqry_Detalles_Reporte_IUG
    Public Property intnofactura() As Integer
    Public Property strletrafolio() As String
    Public Property lngcliente() As Integer
    Public Property intdepto() As Integer
    Public Property intArea() As Integer
    Public Property intCteTelvarex() As Integer
    ''' <summary>
    ''' fecha_minima and fecha_maxima are Date values that stay Date.MinValue when unset.
    ''' </summary>
    Public Property fecha_minima() As Date
    Public Property fecha_maxima() As Date
End Class
End Namespace
