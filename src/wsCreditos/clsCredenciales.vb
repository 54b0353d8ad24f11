' Groups four String settings (ESTACION, SERVER, BASEDATOS, PASSWORD) into one XML-serializable
' object. Unset members stay Nothing, and XmlSerializer leaves them out.
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsCredenciales
    Public Property ESTACION() As String
    Public Property SERVER() As String
    Public Property BASEDATOS() As String
    Public Property PASSWORD() As String
End Class
End Namespace
