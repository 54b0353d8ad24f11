''' <summary>
''' The deposits of a station's day (Noes, NameEstacion and fechaPoliza, set by ctrPoliza.Depositos):
''' lists them (Detalle_Depositos) and captures a new one (Captura_Depositos).
''' </summary>
Public Class frmDepositos

    ''' <summary>
    ''' Shows the station name and the day in dd/MM/yyyy form, and selects the first deposit type so
    ''' that cboTipo.Text already holds a type the first time Agregar sends it. It then loads the
    ''' deposits that already exist for that day.
    ''' </summary>
    Private Sub frmDepositos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblEstacion.Text = NameEstacion & "   " & Format(fechaPoliza, "dd/MM/yyyy")
        cboTipo.SelectedIndex = 0
        Listar()
    End Sub

    ''' <summary>
    ''' Builds a new untyped table on every call, so a reload after a capture replaces the grid's
    ''' rows instead of adding to them. The grid is bound only after the loop ends, so if the
    ''' service fails, the previous rows stay on screen and the message is shown.
    ''' </summary>
    Private Sub Listar()
        Dim dt As New DataTable
        dt.Columns.Add("DEPOSITO")
        dt.Columns.Add("TIPO")
        dt.Columns.Add("CONCEPTO")
        dt.Columns.Add("IMPORTE")
        dt.Columns.Add("FOLIO")
        dt.Columns.Add("OBSERVACION")
        Try
            For Each dep As wsCreditos.Depositos In wsCre.Detalle_Depositos(Noes, fechaPoliza)
                Dim dr As DataRow = dt.NewRow
                dr("DEPOSITO") = dep.intDeposito
                dr("TIPO") = dep.strtipoDeposito
                dr("CONCEPTO") = dep.strconcepto
                ' The amount is stored as text formatted to two decimals, for example 1234.5
                ' becomes "1,234.50" with the usual group separator. Because of this, sorting the
                ' grid by IMPORTE orders the values as text and not as numbers.
                dr("IMPORTE") = FormatNumber(dep.dblImporte, 2)
                dr("FOLIO") = dep.strFoliotransferencia
                dr("OBSERVACION") = dep.strObservacion
                dt.Rows.Add(dr)
            Next
            dgDepositos.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        ' This check stops CDec from failing on text that is not a number. The form returns early
        ' and moves the focus back to the amount box.
        If IsNumeric(txtImporte.Text) = False Then
            MsgBox("El Importe no es numerico!")
            txtImporte.Focus()
            Exit Sub
        End If
        Try
            ' The boxes are cleared and the list reloaded only when the capture succeeds. If the
            ' call throws, the typed values remain so the user can try again after reading the
            ' message.
            wsCre.Captura_Depositos(0, cboTipo.Text, Noes, fechaPoliza, txtConcepto.Text, CDec(txtImporte.Text), txtObservacion.Text, txtFolio.Text, "", "", "", 1, usuario_session, maquina)
            txtConcepto.Text = ""
            txtImporte.Text = ""
            txtFolio.Text = ""
            txtObservacion.Text = ""
            Listar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
