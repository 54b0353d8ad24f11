' Stand-in for the company's RG.Functions_Datos library: Functions_Datos, file and XML reading helpers.
Imports System.IO
Imports System.Xml

Namespace RG.Functions_Datos

    Public Class Functions_Datos

        Public Function ExisteArchivo(ByVal path As String) As Boolean
            Return File.Exists(path)
        End Function

        ''' <summary>
        ''' The inner text of the first node matching xpath in the file, or "" when none matches.
        ''' </summary>
        Public Function LeerXML(ByVal path As String, ByVal xpath As String) As String
            Dim doc As New XmlDocument
            ' Opened as a file (as File.Exists and XmlDocument.Save see the path), not read as a URI.
            Using archivo As New FileStream(path, FileMode.Open, FileAccess.Read)
                doc.Load(archivo)
            End Using
            Dim nodo As XmlNode = doc.SelectSingleNode(xpath)
            If nodo Is Nothing Then Return ""
            Return nodo.InnerText
        End Function

    End Class

End Namespace
