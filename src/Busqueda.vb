''' <summary>
''' Client lookup of the report forms: the cash customer with an RFC, through
''' wsReport.qrySIO_Rep_ObtieneClientesEfectivo. Exists tells whether it was found, dt holds it
''' (columns RFC, NOMBRE) and Mensaje what to tell the user when it was not ("" for an empty RFC).
''' </summary>
Public Class Busqueda
    Public Exists As Boolean
    Public dt As New DataTable
    Public Mensaje As String = ""

    Public Function BuscarClienteEfectivo(ByVal RFC As String) As Busqueda
        Dim resp As New Busqueda
        resp.dt.Columns.Add("RFC")
        resp.dt.Columns.Add("NOMBRE")
        If RFC = "" Then Return resp
        Try
            For Each cliente As wsRep.FacturaciontblClientes In wsReport.qrySIO_Rep_ObtieneClientesEfectivo("", RFC)
                resp.dt.Rows.Add(cliente.RFC, cliente.Nombre)
            Next
            resp.Exists = resp.dt.Rows.Count > 0
            If Not resp.Exists Then resp.Mensaje = "No existe un cliente de contado con el R.F.C. " & RFC & "."
        Catch ex As Exception
            resp.Mensaje = "Error: " & ex.Message
        End Try
        Return resp
    End Function
End Class
