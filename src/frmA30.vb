''' <summary>
''' Lists sales for a station and date from the wsCre web service in a grid, cancels a sale the user
''' confirms by clicking a cell, and adds a new sale for a policy and phone number. Load fills the
''' station combo and date from shared values, then calls limpiar, which rebuilds dt from the
''' service and binds it to the grid. The cancel and add handlers each call
''' qrySIO8_VentasA30_APP_Act and then limpiar again so the grid reflects the change. dt and
''' ventasA30 are reused by all three paths.
''' </summary>
Public Class frmA30
    Dim dt As New DataTable
    Dim ventasA30() As wsCreditos.clsBajaVales

    Private Sub frmA30_Load(sender As Object, e As EventArgs) Handles Me.Load
        cboEstaciones.DataSource = dtestaciones
        cboEstaciones.DisplayMember = "NOMBRE"
        cboEstaciones.ValueMember = "ID"
        cboEstaciones.SelectedValue = Noes
        dtFecha.Value = fechaPoliza

        Call limpiar(cboEstaciones.SelectedValue, dtFecha.Text)
    End Sub

    Public Sub limpiar(strestacion As String, datfecha As Date)
        ' Columns are cleared before being added again because adding a column name that already
        ' exists throws, and limpiar runs after every change.
        dt.Columns.Clear()
        dt.Columns.Add("Venta")
        dt.Columns.Add("Estacion")
        dt.Columns.Add("NombreVendedor")
        dt.Columns.Add("Celular")
        dt.Columns.Add("FechaVenta")
        dt.Columns.Add("Poliza")
        dt.Columns.Add("NIV")
        dt.Columns.Add("NoCliente")
        dt.Columns.Add("Fecha_inicioseguro")
        dt.Columns.Add("Fecha_finseguro")
        dt.Columns.Add("Version")
        dt.Columns.Add("TPV")
        dt.Columns.Add("MaquinaCancelo")
        dt.Columns.Add("FechaCancelacion")

        Dim ventas As Boolean = True
        Dim dr As DataRow
        dt.Rows.Clear()

        Try
            ' The timeout is in milliseconds, so 90000 allows 90 seconds per call.
            wsCre.Timeout = 90000
            ' An empty string is passed as the third argument here, where btnAgregar passes the
            ' policy text.
            ventasA30 = wsCre.qrySIO8_VentasA30_APP(strestacion, datfecha, "")
            For Each item In ventasA30
                ventas = True
                dr = dt.NewRow()
                dr("Venta") = item.Venta
                dr("Estacion") = item.Estacion
                dr("NombreVendedor") = item.NombreVendedor
                dr("Celular") = item.Celular
                dr("FechaVenta") = item.FechaVenta
                dr("Poliza") = item.Poliza
                dr("NIV") = item.NIV
                dr("NoCliente") = item.NoCliente
                dr("Fecha_inicioseguro") = item.Fecha_Inicio
                dr("Fecha_finseguro") = item.Fecha_Final
                dr("Version") = item.Version
                dr("TPV") = item.TPV
                dr("MaquinaCancelo") = item.MaquinaCancelo
                dr("FechaCancelacion") = item.FechaCancelacion

                dt.Rows.Add(dr)
            Next
            ' The grid is bound only after the loop; on an exception the full exception text is
            ' shown and this line is skipped.
            dgResultados.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub dgResultados_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgResultados.CellContentClick
        Dim intRow As Integer = 0
        Dim Result As Integer
        Try
            If dgResultados.RowCount <= 0 Then Exit Sub
            ' The row comes from the current cell, so clicking any content cell in a row offers to
            ' cancel that row's sale.
            intRow = dgResultados.CurrentCell.RowIndex
            ' vbDefaultButton2 makes No the default answer.
            Result = MsgBox("¿Esta Seguro que Quiere Eliminar la Nota " & dgResultados.Rows(intRow).Cells("Venta").Value.ToString & "?.", vbExclamation + vbDefaultButton2 + vbYesNo, "Eliminar Venta.")
            If Result = vbNo Then Exit Sub

            ' Flag 0 goes with the sale number from the row's Venta column; the phone and policy
            ' text boxes are passed as they stand.
            wsCre.qrySIO8_VentasA30_APP_Act(cboEstaciones.SelectedValue, dtFecha.Text, 0, txtTelefono.Text, txtPoliza.Text, CInt(dgResultados.Rows(intRow).Cells("Venta").Value.ToString))
            Call limpiar(cboEstaciones.SelectedValue, dtFecha.Text)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Dim blnAgrego As Boolean = False
        Dim StrEstatus As String = ""
        ' Len counts characters, so a 9-character policy or an 11-character phone is rejected
        ' before any service call.
        If Len(txtPoliza.Text) <> 10 Then
            MsgBox("No cumple el formato de Poliza")
            Exit Sub
        End If
        If Len(txtTelefono.Text) <> 10 Then
            MsgBox("No cumple el formato de Telefono")
            Exit Sub
        End If
        Try
            ventasA30 = wsCre.qrySIO8_VentasA30_APP(cboEstaciones.SelectedValue, dtFecha.Text, txtPoliza.Text)
            ' Any returned record counts as an existing policy. Only status "1" or "0" shows a
            ' message; any other status still blocks the add without one.
            For Each item In ventasA30
                blnAgrego = True
                StrEstatus = item.intEstatus
                If StrEstatus = "1" Then
                    StrEstatus = "ACTIVO"
                    MsgBox("Poliza ya registrada:" + item.Poliza + vbLf + "Estación:" + item.Estacion + vbLf + "Fecha" + item.FechaVenta + vbLf + "Estatus:" + StrEstatus)
                End If

                If StrEstatus = "0" Then
                    StrEstatus = "CANCELADO"
                    MsgBox("Poliza ya registrada:" + item.Poliza + vbLf + "Estación:" + item.Estacion + vbLf + "Fecha:" + item.FechaVenta + vbLf + "Estatus:" + StrEstatus + vbLf + "MaquinaCancelo:" + item.MaquinaCancelo + vbLf + "FechaCancelación:" + item.FechaCancelacion)
                End If

            Next
            If blnAgrego Then Exit Sub

            ' Flag 1 with sale number 0 registers the new policy; limpiar then reloads the grid.
            wsCre.qrySIO8_VentasA30_APP_Act(cboEstaciones.SelectedValue, dtFecha.Text, 1, txtTelefono.Text, txtPoliza.Text, 0)
            Call limpiar(cboEstaciones.SelectedValue, dtFecha.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
