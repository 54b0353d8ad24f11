' Stand-in for the company's web services (not rebuilt). The services' data: one DataSet read at
' start from the files datos\*.xml and kept in memory, shared by every service class.

Imports System.IO

''' <summary>
''' The stand-in server's data. Each file in the data folder (one per area: inicio.xml, ...) is a
''' DataSet XML with an inline schema; all are read and merged into <see cref="ds"/>. A table that
''' several areas fill must have the same columns in each file. Every read or change goes through
''' <c>SyncLock Candado</c>, because requests are served on several threads.
''' </summary>
Public Module Datos

    Public ds As New DataSet("Datos")
    Public ReadOnly Candado As New Object
    Public CarpetaDatos As String = ""

    ''' <summary>
    ''' Replaces the data with what the files *.xml in carpeta hold (in name order).
    ''' </summary>
    Public Sub Cargar(ByVal carpeta As String)
        If Not Directory.Exists(carpeta) Then
            Throw New DirectoryNotFoundException("No existe la carpeta de datos: " & carpeta)
        End If
        Dim nuevo As New DataSet("Datos")
        Dim archivos As String() = Directory.GetFiles(carpeta, "*.xml")
        Array.Sort(archivos, StringComparer.OrdinalIgnoreCase)
        For Each archivo As String In archivos
            Dim area As New DataSet
            area.ReadXml(archivo, XmlReadMode.ReadSchema)
            nuevo.Merge(area, False, MissingSchemaAction.Add)
        Next
        nuevo.AcceptChanges()
        SyncLock Candado
            ds = nuevo
            CarpetaDatos = carpeta
        End SyncLock
    End Sub

    ''' <summary>
    ''' The table of that name; a missing table is a fault that names it.
    ''' </summary>
    Public Function Tabla(ByVal nombre As String) As DataTable
        If Not ds.Tables.Contains(nombre) Then
            Throw New Exception("No existe la tabla " & nombre & " en los datos del servidor")
        End If
        Return ds.Tables(nombre)
    End Function

    ''' <summary>
    ''' A column value against a text, trimmed and without regard to case (as the services compare
    ''' user names and keys); two whole numbers as numbers, so a station "0577" is "577" (as a
    ''' numeric station column compares).
    ''' </summary>
    Public Function Igual(ByVal valor As Object, ByVal texto As String) As Boolean
        If valor Is Nothing OrElse IsDBNull(valor) Then Return texto Is Nothing
        Dim a, b As Long
        If Long.TryParse(CStr(valor), a) AndAlso Long.TryParse(texto, b) Then Return a = b
        Return String.Equals(CStr(valor).Trim, If(texto, "").Trim, StringComparison.OrdinalIgnoreCase)
    End Function

End Module
