' Stand-in for the company's RG.Functions_Datos library: XMLDoc, which builds a small XML settings file.
Imports System.Collections
Imports System.Xml

Namespace RG.Functions_Datos

    ''' <summary>
    ''' AgregarNodo collects a node holding one child element per field (campos(i) with the text
    ''' valores(i)); CrearXml writes the collected nodes under the root element to a file, e.g.
    ''' &lt;Configuracion&gt;&lt;Paths&gt;&lt;PathReportes&gt;...&lt;/PathReportes&gt;&lt;/Paths&gt;&lt;/Configuracion&gt;.
    ''' </summary>
    Public Class XMLDoc

        Private nodos As New List(Of KeyValuePair(Of String, List(Of KeyValuePair(Of String, String))))

        Public Sub AgregarNodo(ByVal nodo As String, ByVal campos As ArrayList, ByVal valores As ArrayList)
            Dim hijos As New List(Of KeyValuePair(Of String, String))
            For i As Integer = 0 To campos.Count - 1
                Dim valor As String = ""
                If i < valores.Count AndAlso valores(i) IsNot Nothing Then valor = CStr(valores(i))
                hijos.Add(New KeyValuePair(Of String, String)(CStr(campos(i)), valor))
            Next
            nodos.Add(New KeyValuePair(Of String, List(Of KeyValuePair(Of String, String)))(nodo, hijos))
        End Sub

        Public Sub CrearXml(ByVal path As String, ByVal raiz As String)
            Dim doc As New XmlDocument
            doc.AppendChild(doc.CreateXmlDeclaration("1.0", "utf-8", Nothing))
            Dim elRaiz As XmlElement = doc.CreateElement(raiz)
            doc.AppendChild(elRaiz)
            For Each n In nodos
                Dim elNodo As XmlElement = doc.CreateElement(n.Key)
                For Each c In n.Value
                    Dim elCampo As XmlElement = doc.CreateElement(c.Key)
                    elCampo.InnerText = c.Value
                    elNodo.AppendChild(elCampo)
                Next
                elRaiz.AppendChild(elNodo)
            Next
            doc.Save(path)
        End Sub

    End Class

End Namespace
