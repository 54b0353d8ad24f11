''' <summary>
''' Client lookup of the report forms. Not yet joined: only the declarations they use.
''' </summary>
Public Class Busqueda
    Public Exists As Boolean
    Public dt As New DataTable
    Public Mensaje As String = ""

    Public Function BuscarClienteEfectivo(ByVal RFC As String) As Busqueda
        Return New Busqueda
    End Function
End Class
