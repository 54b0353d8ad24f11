' Describes a folio range for one letter prefix as an XML-serializable object.
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsFacturasFiliales
    Public Property strletrafolio() As String
    ''' <summary>
    ''' Both bounds default to 0, so an unfilled range reads as 0 to 0.
    ''' </summary>
    Public Property intFolioIni() As Integer
    Public Property intFolioFin() As Integer
End Class
End Namespace
