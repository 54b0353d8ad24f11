' Stand-in for the company's RG.Functions library: clsSQL, which runs a stored procedure on a station's SQL Server. No SQL Server runs here: the stand-in answers from a DataSet XML file per database.
Imports System.Configuration
Imports System.IO

Namespace RG.Functions

    ''' <summary>
    ''' ObtieneDatatable reads the file &lt;DatosEstaciones&gt;/&lt;BaseDatos&gt;.xml (a DataSet written
    ''' with its schema), takes the table named like Query and returns its rows whose column named
    ''' after each parameter (without "@") equals the parameter's value; a Fecha parameter compares
    ''' by day. The folder is the appSettings key DatosEstaciones, or the folder DatosEstaciones
    ''' beside this library.
    ''' </summary>
    Public Class clsSQL

        Public Enum TiposEjecucion
            StoredProcedure
        End Enum

        Public Enum TipoDato
            Fecha
        End Enum

        Private Class Parametro
            Public Nombre As String
            Public Tipo As TipoDato
            Public Valor As Object
        End Class

        Private parametros As New List(Of Parametro)

        Public Property Servidor() As String = ""
        Public Property BaseDatos() As String = ""
        Public Property Usuario() As String = ""
        Public Property Password() As String = ""
        Public Property Query() As String = ""
        Public Property TipoEjecucion() As TiposEjecucion = TiposEjecucion.StoredProcedure

        Public Sub LimpiarParametros()
            parametros.Clear()
        End Sub

        Public Sub AgregarParametro(ByVal nombre As String, ByVal tipo As TipoDato, ByVal valor As Object)
            parametros.Add(New Parametro With {.Nombre = nombre.TrimStart("@"c), .Tipo = tipo, .Valor = valor})
        End Sub

        Public Function ObtieneDatatable(ByVal timeout As Integer) As DataTable
            Dim carpeta As String = ConfigurationManager.AppSettings("DatosEstaciones")
            Dim aqui As String = Path.GetDirectoryName(New Uri(GetType(clsSQL).Assembly.CodeBase).LocalPath)
            If String.IsNullOrEmpty(carpeta) Then carpeta = "DatosEstaciones"
            carpeta = Path.Combine(aqui, carpeta)
            Dim archivo As String = Path.Combine(carpeta, BaseDatos & ".xml")
            If Not File.Exists(archivo) Then
                Throw New Exception("No se pudo conectar con el servidor " & Servidor & ": no existe la base de datos " & BaseDatos & " (" & archivo & ").")
            End If

            Dim ds As New DataSet
            ds.ReadXml(archivo)
            If Not ds.Tables.Contains(Query) Then
                Throw New Exception("No existe el procedimiento " & Query & " en la base de datos " & BaseDatos & ".")
            End If

            Dim origen As DataTable = ds.Tables(Query)
            Dim resultado As DataTable = origen.Clone()
            For Each fila As DataRow In origen.Rows
                If Cumple(fila) Then resultado.ImportRow(fila)
            Next
            Return resultado
        End Function

        Private Function Cumple(ByVal fila As DataRow) As Boolean
            For Each p As Parametro In parametros
                If Not fila.Table.Columns.Contains(p.Nombre) Then
                    Throw New Exception("El procedimiento " & Query & " no tiene el parámetro @" & p.Nombre & ".")
                End If
                Dim v As Object = fila(p.Nombre)
                If IsDBNull(v) OrElse p.Valor Is Nothing Then Return False
                If p.Tipo = TipoDato.Fecha Then
                    If CDate(v).Date <> CDate(p.Valor).Date Then Return False
                ElseIf CStr(v) <> CStr(p.Valor) Then
                    Return False
                End If
            Next
            Return True
        End Function

    End Class

End Namespace
