''' <summary>
''' Lists a dispatcher's collections for the date, shift, station and terminal held in shared
''' Variables, and lets the user edit one that is active. On load, limpiar resets the menu bar and
''' inputs, rebuilds the shared table's columns and calls muestra_colectas, which fetches rows from
''' the web service, binds them to the grid and tints them through recorrer_grid. Clicking an active
''' row copies its id, folio and terminal into the form's fields, fills the amount boxes and shows
''' an "Editar" button. That button runs cancelar, which validates the inputs, sends them to the
''' service, shows its reply and reloads everything through limpiar.
''' </summary>
Public Class frmColecta_Despachador
    ''' <summary>
    ''' These three fields hold the selected row's values: the cell click sets them and cancelar
    ''' reads them; numero_colecta goes back to 0 when a non-active row is clicked.
    ''' </summary>
    Dim numero_colecta As Integer = 0
    Dim folio_corte As Integer = 0
    Dim intTPV As Integer = 0

    Private Sub frmColecta_Despachador_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        limpiar()
    End Sub

    Private Sub limpiar()
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = Variables.fecha_Desglosecolecta.ToShortDateString()
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Gris
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco
        lblCancelacion.Visible = False
        txtCancelacion.Visible = False
        lblMonto.Visible = False
        txtMonto.Visible = False
        txtMonto.Text = ""
        lblFiliales.Visible = False
        lblPropios.Visible = False

        txtPropios.Text = ""
        txtFiliales.Text = ""
        txtPropios.Visible = False
        txtFiliales.Visible = False

        lblTPV.Text = Variables.TPV_Desglosecolecta
        lblDespachador.Text = Variables.Despachador_Desglosecolecta
        lblFecha.Text = Variables.fecha_Desglosecolecta.ToShortDateString()
        lblHorario.Text = Variables.strHorario_DesgloceColecta
        lblEstacion.Text = Variables.strEstacion_Desglosecolecta
        txtCancelacion.Text = ""

        ' limpiar runs on load and again after every save, so the columns are cleared before being
        ' re-added; adding a name that already exists to a DataTable would throw
        ' DuplicateNameException.
        Variables.dtcolectas_despachador.Columns.Clear()
        With Variables.dtcolectas_despachador.Columns
            .Add("IDCOLECTA")
            .Add("ESTACION")
            .Add("FECHA")
            .Add("FOLIOCORTE")
            .Add("TPV")
            .Add("MONTO")
            .Add("PROPIOS")
            .Add("FILIALES")
            .Add("ACTIVO")
            .Add("COMENTARIO")
        End With


        muestra_colectas()
        txtMonto.Focus()

    End Sub
    ''' <summary>
    ''' The service is queried by date, shift text, station text and terminal, and the terminal
    ''' label value is converted with CInt.
    ''' </summary>
    Private Sub muestra_colectas()
        'dtcolectas_despachador

        Variables.lista_colectas_despachador = Variables.wsCre.colectas_despachador_horario(Variables.fecha_Desglosecolecta, Variables.strHorario_DesgloceColecta, Variables.strEstacion_Desglosecolecta, CInt(Variables.TPV_Desglosecolecta))

        ' Clear drops only the rows and keeps the columns, so each call replaces the previous
        ' results.
        Variables.dtcolectas_despachador.Clear()
        Dim dregistros As DataRow
        For Each IRow As wsCreditos.clscolectas_Despachador In Variables.lista_colectas_despachador


            dregistros = Variables.dtcolectas_despachador.NewRow
            dregistros("IDCOLECTA") = IRow.idcolecta
            dregistros("ESTACION") = IRow.strestacion
            dregistros("FECHA") = IRow.datfecha
            dregistros("FOLIOCORTE") = IRow.intFoliocorte
            dregistros("MONTO") = IRow.dblMontocorte
            dregistros("ACTIVO") = IRow.intActivo
            dregistros("TPV") = IRow.intTPV
            dregistros("PROPIOS") = IRow.dblPropios
            dregistros("FILIALES") = IRow.dblFiliales
            dregistros("COMENTARIO") = IRow.strcomentario

            Variables.dtcolectas_despachador.Rows.Add(dregistros)
        Next
        With dgColectas
            .DataSource = Variables.dtcolectas_despachador
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            ' These grid columns exist only after DataSource is bound. ACTIVO is hidden but still
            ' read by recorrer_grid and by the cell click handler.
            .Columns("ACTIVO").Visible = False
            .Columns("ESTACION").Visible = False
        End With
        recorrer_grid()
    End Sub
    Private Sub recorrer_grid()
        'por cada renglon del gridview 
        For Each row As DataGridViewRow In dgColectas.Rows
            'si el valor de la celda ACTIVO es igual a "0"
            If CDec(row.Cells("ACTIVO").Value) = 0 Then
                ' A row whose ACTIVO is 0 is shown light yellow, and any other value is shown
                ' white.
                row.DefaultCellStyle.BackColor = Color.LightYellow
            Else
                row.DefaultCellStyle.BackColor = Color.White
            End If
        Next
    End Sub
    Private Sub frmColecta_Despachador_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter is turned into Tab so that it moves focus to the next control.
            SendKeys.Send("{TAB}")

        End If
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub dgColectas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgColectas.CellContentClick
        Dim int_Fila As Integer = 0
        Dim int_Columna As Integer = 0
        ' This exits when there is no current cell or when the click lands on the grid's
        ' placeholder new row.
        If Me.dgColectas.CurrentCell Is Nothing OrElse Me.dgColectas.Rows(Me.dgColectas.CurrentCell.RowIndex).IsNewRow Then Exit Sub
        int_Fila = Me.dgColectas.CurrentCell.RowIndex
        int_Columna = Me.dgColectas.CurrentCell.ColumnIndex

        ' Only the exact text "1" counts as active. Any other value takes the else branch, which
        ' clears the id and hides the comment inputs.
        If Me.dgColectas.Rows(int_Fila).Cells("ACTIVO").Value.ToString = "1" Then
            numero_colecta = CInt(Me.dgColectas.Rows(int_Fila).Cells("IDCOLECTA").Value.ToString)
            folio_corte = CInt(Me.dgColectas.Rows(int_Fila).Cells("FOLIOCORTE").Value.ToString)
            intTPV = CInt(Me.dgColectas.Rows(int_Fila).Cells("TPV").Value.ToString)

            ' The amounts are shown with two decimals, and cancelar later parses this same text
            ' back with IsNumeric and CDec.
            txtMonto.Text = FormatNumber(Me.dgColectas.Rows(int_Fila).Cells("MONTO").Value.ToString, 2)

            txtFiliales.Text = FormatNumber(Me.dgColectas.Rows(int_Fila).Cells("FILIALES").Value.ToString, 2)
            txtPropios.Text = FormatNumber(Me.dgColectas.Rows(int_Fila).Cells("PROPIOS").Value.ToString, 2)

            txtMonto.Focus()
            lblCancelacion.Visible = True
            txtCancelacion.Visible = True
            lblMonto.Visible = True
            txtMonto.Visible = True
            txtFiliales.Visible = True
            txtPropios.Visible = True
            lblPropios.Visible = True
            lblFiliales.Visible = True
            BarraMenu.QuitarBotones()
            ' The button name must match the "Editar" string tested in the ClickBoton handler.
            BarraMenu.AgregarBoton("Editar", Nothing, Nothing)
            txtMonto.Focus()

        Else
            numero_colecta = 0
            lblCancelacion.Visible = False
            txtCancelacion.Visible = False
            BarraMenu.QuitarBotones()
        End If

    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Editar" Then
            cancelar()
            txtCancelacion.Text = ""
        End If
    End Sub
    Private Sub cancelar()
        ' The checks run in order and stop at the first failure, so only one message is shown per
        ' attempt.
        If Not IsNumeric(txtMonto.Text) Then
            MsgBox("Debe indicar dato numerico en Monto")
            Exit Sub
        End If
        If Not IsNumeric(txtPropios.Text) Then
            MsgBox("Debe indicar dato numerico en Propios")
            Exit Sub
        End If
        If Not IsNumeric(txtFiliales.Text) Then
            MsgBox("Debe indicar dato numerico en Filiales")
            Exit Sub
        End If
        ' Len counts characters, so a 9-character comment is rejected and a 10-character one
        ' passes.
        If Len(txtCancelacion.Text) < 10 Then
            MsgBox("Debe indicar al menos 10 posiciones en el comentario!")
            Exit Sub
        End If

        ' The date goes through ToShortDateString and CDate, which drops its time part. intTPV is
        ' passed twice, and the service's return value is shown to the user as is.
        MsgBox(Variables.wsCre.qrySIO8_Guarda_colecta_V2(numero_colecta, "", CDate(Variables.fecha_Desglosecolecta.ToShortDateString), intTPV, folio_corte, Variables.Despachador_Desglosecolecta, CDec(txtMonto.Text), 1, txtCancelacion.Text, "", intTPV, CDec(txtPropios.Text), CDec(txtFiliales.Text)))

        ' Reloading clears and hides the inputs and refreshes the grid, but numero_colecta keeps
        ' the last selected id until another row is clicked.
        limpiar()
    End Sub
End Class
