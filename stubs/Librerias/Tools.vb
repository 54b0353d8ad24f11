' Stand-in for the company's Tools library: the Tools class (finding a live web-service host, and turning service replies into DataTables).
Imports System.Configuration
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Web.Services.Protocols

Namespace Tools

    Public Class Tools

        ''' <summary>
        ''' Tries each host in order with a plain GET of "http://" &amp; host &amp; ruta (3 s timeout).
        ''' The first that answers with a success status becomes ws.Url and the result is True;
        ''' when none answers the result is False. The appSettings key Servidores (hosts separated
        ''' by commas or semicolons), where present, replaces the hosts given.
        ''' </summary>
        Public Shared Function ValidaServicios(ByVal ws As SoapHttpClientProtocol, ByVal ruta As String, ByVal hosts As String()) As Boolean
            Dim servidores As String = ConfigurationManager.AppSettings("Servidores")
            If Not String.IsNullOrEmpty(servidores) Then
                hosts = servidores.Split(New Char() {","c, ";"c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(h) h.Trim()).ToArray()
            End If
            For Each host As String In hosts
                Dim url As String = "http://" & host & ruta
                Try
                    Dim req As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
                    req.Method = "GET"
                    req.Timeout = 3000
                    req.ReadWriteTimeout = 3000
                    Using resp As HttpWebResponse = CType(req.GetResponse(), HttpWebResponse)
                        If CInt(resp.StatusCode) >= 200 AndAlso CInt(resp.StatusCode) < 300 Then
                            ws.Url = url
                            Return True
                        End If
                    End Using
                Catch ex As WebException
                    ' No answer or an error status: try the next host.
                Catch ex As UriFormatException
                End Try
            Next
            Return False
        End Function

        ''' <summary>
        ''' One column per public property of the items (Nullable types unwrapped) and one row per
        ''' item. An empty array gives the columns and no rows; Nothing gives an empty table.
        ''' </summary>
        Public Shared Function ConvertToDataTable(ByVal obj As Object) As DataTable
            Dim dt As New DataTable
            If obj Is Nothing Then Return dt

            Dim items As Array
            Dim tipo As Type
            If TypeOf obj Is Array Then
                items = CType(obj, Array)
                tipo = obj.GetType().GetElementType()
                If tipo Is GetType(Object) AndAlso items.Length > 0 AndAlso items.GetValue(0) IsNot Nothing Then
                    tipo = items.GetValue(0).GetType()
                End If
            Else
                items = New Object() {obj}
                tipo = obj.GetType()
            End If

            Dim propiedades As PropertyInfo() = tipo.GetProperties(BindingFlags.Public Or BindingFlags.Instance).Where(Function(p) p.CanRead AndAlso p.GetIndexParameters().Length = 0).ToArray()
            For Each p As PropertyInfo In propiedades
                Dim tipoColumna As Type = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                Try
                    dt.Columns.Add(p.Name, tipoColumna)
                Catch ex As Exception
                    dt.Columns.Add(p.Name, GetType(Object))
                End Try
            Next
            For Each item As Object In items
                Dim fila As DataRow = dt.NewRow()
                If item IsNot Nothing Then
                    For Each p As PropertyInfo In propiedades
                        Dim v As Object = p.GetValue(item, Nothing)
                        fila(p.Name) = If(v, DBNull.Value)
                    Next
                End If
                dt.Rows.Add(fila)
            Next
            Return dt
        End Function

        ''' <summary>
        ''' Reads the XML text (UTF-8) into a DataSet and returns its first table, or an empty table
        ''' when the XML holds none.
        ''' </summary>
        Public Shared Function XmltoDT_UTF8(ByVal xml As String) As DataTable
            Dim ds As New DataSet
            Using ms As New MemoryStream(Encoding.UTF8.GetBytes(xml))
                ds.ReadXml(ms)
            End Using
            If ds.Tables.Count = 0 Then Return New DataTable
            Dim dt As DataTable = ds.Tables(0)
            ds.Tables.Remove(dt)
            Return dt
        End Function

    End Class

End Namespace
