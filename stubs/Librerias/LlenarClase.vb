' Stand-in for the company's Tools library: LlenarClase, which fills an object's properties from a DataRow.
Imports System.Reflection

Namespace Tools

    Public Module ModLlenarClase

        ''' <summary>
        ''' Sets each public writable property of obj whose name matches a column of dr (ignoring
        ''' case) to that column's value, converted to the property's type. DBNull values are skipped.
        ''' </summary>
        Public Sub LlenarClase(ByVal dr As DataRow, ByVal obj As Object)
            For Each p As PropertyInfo In obj.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
                If Not p.CanWrite OrElse p.GetIndexParameters().Length > 0 Then Continue For
                Dim columna As DataColumn = Nothing
                For Each c As DataColumn In dr.Table.Columns
                    If String.Equals(c.ColumnName, p.Name, StringComparison.OrdinalIgnoreCase) Then
                        columna = c
                        Exit For
                    End If
                Next
                If columna Is Nothing Then Continue For
                Dim v As Object = dr(columna)
                If IsDBNull(v) Then Continue For
                Dim tipo As Type = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                If tipo.IsEnum Then
                    v = [Enum].ToObject(tipo, v)
                ElseIf tipo IsNot GetType(Object) AndAlso Not tipo.IsInstanceOfType(v) Then
                    v = Convert.ChangeType(v, tipo)
                End If
                p.SetValue(obj, v, Nothing)
            Next
        End Sub

    End Module

End Namespace
