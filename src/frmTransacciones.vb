''' <summary>
''' A sales ticket of a station's day (Noes, Nombre_Estacion and fechaPoliza, set by
''' ctrPoliza.Transacciones): finds it and updates its client, key and card
''' (Consulta_Transaccion_SD, accion 0 and 1).
''' </summary>
Public Class frmTransacciones

    Private Sub frmTransacciones_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblEstacion.Text = Nombre_Estacion & "   " & Format(fechaPoliza, "dd/MM/yyyy")
    End Sub

    ''' <summary>
    ''' Buscar sends accion 0 and only reads the ticket. The client, key and card boxes are sent as
    ''' well, but no numeric check is made on them first.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Consultar(0)
    End Sub

    Private Sub btnActualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActualizar.Click
        ' Actualizar sends accion 1, so it needs all three values to be numeric. Because Or,
        ' unlike OrElse, does not short-circuit, every box is tested before the single message is
        ' shown.
        If IsNumeric(txtNoCliente.Text) = False Or IsNumeric(txtClave.Text) = False Or IsNumeric(txtTarjeta.Text) = False Then
            MsgBox("Cliente, Clave y Tarjeta deben ser numericos!")
            Exit Sub
        End If
        Consultar(1)
    End Sub

    Private Sub Consultar(ByVal accion As Integer)
        If IsNumeric(txtTransaccion.Text) = False Then
            MsgBox("Numero de Transaccion Invalido!")
            txtTransaccion.Focus()
            Exit Sub
        End If
        Dim dt As New DataTable
        dt.Columns.Add("TABLA")
        dt.Columns.Add("RESULTADO")
        dt.Columns.Add("FECHA")
        dt.Columns.Add("MONTO")
        dt.Columns.Add("CLIENTE")
        dt.Columns.Add("CLAVE")
        dt.Columns.Add("TARJETA")
        Try
            ' The transaction number has already been checked by the IsNumeric test above, so CDec
            ' will not fail on it. Val returns 0 for an empty or non-numeric box; a search with
            ' empty boxes therefore sends 0 for client, key and card.
            For Each tran As wsCreditos.clsTransacciones In wsCre.Consulta_Transaccion_SD(Noes, fechaPoliza, CDec(txtTransaccion.Text), accion, Val(txtNoCliente.Text), Val(txtClave.Text), Val(txtTarjeta.Text))
                Dim dr As DataRow = dt.NewRow
                dr("TABLA") = tran.Tabla
                dr("RESULTADO") = tran.Resultado
                dr("FECHA") = tran.fecha
                dr("MONTO") = FormatNumber(tran.monto, 2)
                dr("CLIENTE") = tran.NoCliente
                dr("CLAVE") = tran.Clave
                dr("TARJETA") = tran.NoTarjeta
                dt.Rows.Add(dr)
                ' The boxes are overwritten once for each row returned, so after the loop they
                ' show the values from the last row. The user can then edit those values and press
                ' Actualizar.
                txtNoCliente.Text = tran.NoCliente
                txtClave.Text = tran.Clave
                txtTarjeta.Text = tran.NoTarjeta
            Next
            dgTransacciones.DataSource = dt
            ' The empty table is still bound before this check, so the rows from an earlier search
            ' are cleared even when the ticket is not found.
            If dt.Rows.Count = 0 Then
                MsgBox("No existe la transaccion!")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
