Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
''' <summary>
''' Outcome of an operation such as Eliminar_VentaCombustible: Resultado is True when it was done;
''' otherwise Mensaje says why not.
''' </summary>
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class RespuestaOperacion

    Public Property Resultado() As Boolean
    Public Property Mensaje() As String
End Class
End Namespace
