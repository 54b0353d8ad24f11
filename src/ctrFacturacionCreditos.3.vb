' Issues credit invoices from a station's consumption in five modes: filial movements by type,
' traditional per-client cuts, marine consumption notes, manually entered concepts, and moving a
' vales invoice to credit. Each procesar_ method clears shared DataTables and calls a llena_grid_
' method. That method queries the wsCre service and copies each returned record into a DataTable
' row that a grid binds to. Clicking a summary row fills the detail grid. Each guardar_ method
' validates the form, registers the invoices through the service, announces each folio and raises
' Imprimir_factura, then calls its limpiar_ method. The shared fields tipo, tipo_tradicional and
' Empresa_Actual carry choices between these steps, so the processing and lookup calls must run
' before the row click or the save that read them.
Partial Public Class ctrFacturacionCreditos
    Inherits UserControl

    Public Sub guardar_marino()
        ' The client ID box must hold a non-zero number; the sucursal, comment and at least one
        ' listed note are checked next, and any failed check stops the save before the service is
        ' called.
        If CDbl(txtIDCliente_Marino.Text) = 0 Then
            MsgBox("Seleccione el cliente")
            Exit Sub
        End If

        If cboMarinoSucursal.SelectedValue <= 0 Then
            MsgBox("Sucursal Invalida")
            Exit Sub
        End If

        If txtComentariosMarino.Text = "" Then
            MsgBox("Proporcione un comentario")
            txtComentariosMarino.Select()
            Exit Sub
        End If

        If dgResultadosMarino.RowCount <= 0 Then
            MsgBox("No hay Notas de Consumo por facturar")
            Exit Sub
        End If

        ' The service answers each registration with a single string that is split on "-" into
        ' series letter and folio number; for example "A-123" gives srtFacturas(0) = "A" and
        ' srtFacturas(1) = "123", and the event then receives 123 as an Integer.
        Dim srtFacturas As String()
        Dim ex As Exception

        Dim Row As DataGridViewRow
        Try
            ' Each grid row is registered as its own invoice using the SUBTOTAL, IVA, TOTAL, FOLIO
            ' and NOMBREBARCO columns that llena_grid_marino_procesa put in the table. Both dates
            ' are today's date as yyyy-MM-dd. The concept text reads "Embarcación: <vessel in
            ' upper case>, Nota de Consumo # <folio>, <comment>".
            For Each Row In dgResultadosMarino.Rows()
                srtFacturas = Split(Variables.wsCre.qrySIO8_Factura_Marino(30, 35, 0, "GK", CInt(txtIDCliente_Marino.Text), CInt(cboMarinoSucursal.SelectedValue), 35, "RFC", 0.16, Format(CDate(Now.ToShortDateString), "yyyy-MM-dd"), Row.Cells("SUBTOTAL").Value, Row.Cells("IVA").Value, Row.Cells("TOTAL").Value, "", Variables.usuario_session, My.Computer.Name, Format(CDate(Now.ToShortDateString), "yyyy-MM-dd"), Row.Cells("FOLIO").Value, "Embarcación: " & UCase(Row.Cells("NOMBREBARCO").Value) & ", Nota de Consumo # " & Row.Cells("FOLIO").Value & ", " & txtComentariosMarino.Text), "-")
                MsgBox("Factura registrada:" & srtFacturas(0) & "-" & srtFacturas(1))

                ' Unlike imprimir_folios, which passes Empresa_Actual.RFCEmpresa, this event gets
                ' a fixed literal as its first argument.
                RaiseEvent Imprimir_factura("AAA010101AAA", srtFacturas(0), CInt(srtFacturas(1)))

            Next
        Catch ex
            MsgBox("Error al facturar:" & ex.Message)
        End Try

        limpiar_marino()
    End Sub

    Sub Calendario()

        ' These shared values are set before the calendar form is created, so it sees the current
        ' station, its name and the " PI" type.
        Noes = cboEstacion.SelectedValue
        TipoPol = " PI"
        NameEstacion = cboEstacion.Text

        frmEspera.Texto = "Procesando información"
        Dim frmCaled As New frmCalendario
        ' The calendar's Termino event is wired to termino, which calls frmEspera.Cerrar; the
        ' calendar form is shown only when the wait dialog returns OK.
        AddHandler frmCaled.Termino, AddressOf termino

        If (frmEspera.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            frmCaled.ShowDialog()
        End If

    End Sub

    Sub Migrar_a_cartera()
        Dim frm As New frmMigrarACartera
        frm.ShowDialog()

    End Sub

    Private Sub termino()

        frmEspera.Cerrar()

    End Sub

    ''' <summary>
    ''' This method does not clear DTqrySIO_Sel_MovtosDet, so callers clear it first; otherwise the
    ''' new rows are appended to the old ones.
    ''' </summary>
    Private Sub llena_grid_filial_procesa(ByVal tipo As String)

        ' tipo is the numeric string chosen in procesar_filial ("11", "12" or "8"), converted with
        ' CInt. The loop reads Variables.qrySIO_Sel_MovtosDet, so this assignment must fill that
        ' list for the grid to show this query's result.
        qrySIO_Sel_MovtosDet = wsCre.qrySIO_Sel_MovtosDet(cboEstacion.SelectedValue, datCorte.Value, CInt(tipo))
        Dim dr As DataRow
        For Each qrySIO_Sel_MovtosDet As wsCreditos.clsqrySIO_Sel_MovtosDet In Variables.qrySIO_Sel_MovtosDet
            dr = DTqrySIO_Sel_MovtosDet.NewRow()
            dr.Item("CTE") = qrySIO_Sel_MovtosDet.lngcliente
            dr.Item("NOMBRE CLIENTE") = qrySIO_Sel_MovtosDet.Nomcliente
            dr.Item("INTDESG") = qrySIO_Sel_MovtosDet.intDesg
            dr.Item("INTAREA") = qrySIO_Sel_MovtosDet.intArea
            dr.Item("NOMBRE AREA") = qrySIO_Sel_MovtosDet.strNomArea
            dr.Item("INTDEPTO") = qrySIO_Sel_MovtosDet.intDepto
            dr.Item("NOMBRE DEPTO") = qrySIO_Sel_MovtosDet.strNomDepto
            dr.Item("INTESTACION") = qrySIO_Sel_MovtosDet.intEstacion
            ' TOTAL is stored as formatted currency text with two decimals, so the grid shows it
            ' formatted and the value is no longer numeric.
            dr.Item("TOTAL") = FormatCurrency(qrySIO_Sel_MovtosDet.dbltotal, 2)
            DTqrySIO_Sel_MovtosDet.Rows.Add(dr)
        Next

        dgResultadosFacturas.DataSource = DTqrySIO_Sel_MovtosDet

    End Sub

    Private Sub llena_grid_tradicional_procesa(ByVal tipo As String)
        Dim fin_de_mes As Integer = 0

        ' A 0 is sent when either month-end or include-all is checked, and 1 only when both are
        ' unchecked. guardar_tradicional computes intDiaFact the same way, so the invoiced set
        ' matches the listed one.
        fin_de_mes = IIf(chkTradicionalFinDeMes.CheckState = CheckState.Checked, 0, IIf(chkTradicionalIncluirTodo.CheckState = CheckState.Checked, 0, 1))
        qrySIO_Sel_MovtosDet = wsCre.qrySIO_Sel_MovtosDet_Tradicional(cboEstacion.SelectedValue, CInt(txtTradicionalIDCliente.Text), dtTradicionalFechaCorte.Value, fin_de_mes, tipo)

        Dim dr As DataRow
        For Each qrySIO_Sel_MovtosDet As wsCreditos.clsqrySIO_Sel_MovtosDet In Variables.qrySIO_Sel_MovtosDet
            dr = DTqrySIO_Sel_MovtosDet.NewRow()
            dr.Item("CTE") = qrySIO_Sel_MovtosDet.lngcliente
            dr.Item("NOMBRE CLIENTE") = qrySIO_Sel_MovtosDet.Nomcliente
            dr.Item("INTDESG") = qrySIO_Sel_MovtosDet.intDesg
            dr.Item("INTAREA") = qrySIO_Sel_MovtosDet.intArea
            dr.Item("NOMBRE AREA") = qrySIO_Sel_MovtosDet.strNomArea
            dr.Item("INTDEPTO") = qrySIO_Sel_MovtosDet.intDepto
            dr.Item("NOMBRE DEPTO") = qrySIO_Sel_MovtosDet.strNomDepto
            dr.Item("INTESTACION") = qrySIO_Sel_MovtosDet.intEstacion
            dr.Item("TOTAL") = FormatCurrency(qrySIO_Sel_MovtosDet.dbltotal, 2)
            DTqrySIO_Sel_MovtosDet.Rows.Add(dr)
        Next

        dgResultadosFacturas.DataSource = DTqrySIO_Sel_MovtosDet

    End Sub

    ''' <summary>
    ''' Rebuilds the marine note list for the selected client and keeps lblTotalMarino as a running
    ''' sum of each note's total.
    ''' </summary>
    Private Sub llena_grid_marino_procesa()
        ' The label is the running total itself: each row reads it back with CDbl and writes it
        ' again with four decimals. For totals 100.5 and 20.25 it goes "0", "100.5000",
        ' "120.7500".
        lblTotalMarino.Text = "0"
        qrySIO_Marino_Sel_MovtosDet = wsCre.qrySIO_Marino_Sel_MovtosDetporCte(30, cboEstacion.SelectedValue, CInt(txtIDCliente_Marino.Text))
        Dim dr As DataRow
        For Each qrySIO_Marino_Sel_MovtosDet As wsCreditos.clsqrySIO_Marino_Sel_MovtosDet In Variables.qrySIO_Marino_Sel_MovtosDet
            dr = DTqrySIO_Marino_Sel_MovtosDet.NewRow()
            dr.Item("CTE") = qrySIO_Marino_Sel_MovtosDet.lngcliente
            dr.Item("NOMBRE CLIENTE") = qrySIO_Marino_Sel_MovtosDet.Nomcliente
            dr.Item("INTDESG") = qrySIO_Marino_Sel_MovtosDet.intDesg
            dr.Item("INTAREA") = qrySIO_Marino_Sel_MovtosDet.intArea
            dr.Item("NOMBRE AREA") = qrySIO_Marino_Sel_MovtosDet.strNomArea
            dr.Item("INTDEPTO") = qrySIO_Marino_Sel_MovtosDet.intDepto
            dr.Item("NOMBRE DEPTO") = qrySIO_Marino_Sel_MovtosDet.strNomDepto
            dr.Item("INTEMPRESA") = qrySIO_Marino_Sel_MovtosDet.intEmpresa
            dr.Item("INTESTACION") = qrySIO_Marino_Sel_MovtosDet.intEstacion
            dr.Item("NOMBREBARCO") = qrySIO_Marino_Sel_MovtosDet.NombreBarco
            dr.Item("FOLIO") = qrySIO_Marino_Sel_MovtosDet.dblfolioref
            dr.Item("FECHA_HORA") = Format(qrySIO_Marino_Sel_MovtosDet.datfechahora, "yyyy-MM-dd")
            dr.Item("SUBTOTAL") = qrySIO_Marino_Sel_MovtosDet.dblsubtotal
            dr.Item("IEPS") = qrySIO_Marino_Sel_MovtosDet.ieps
            dr.Item("IVA") = qrySIO_Marino_Sel_MovtosDet.dblMontoIVa
            dr.Item("TOTAL") = qrySIO_Marino_Sel_MovtosDet.dblTotal
            lblTotalMarino.Text = FormatNumber(CDbl(lblTotalMarino.Text) + System.Convert.ToDouble(qrySIO_Marino_Sel_MovtosDet.dblTotal), 4)
            DTqrySIO_Marino_Sel_MovtosDet.Rows.Add(dr)
        Next

        ' The columns are hidden and sized only after binding, because the grid creates its
        ' columns from the DataTable when DataSource is set, and each name used here must exist in
        ' that table.
        dgResultadosMarino.DataSource = DTqrySIO_Marino_Sel_MovtosDet

        dgResultadosMarino.Columns("INTDESG").Visible = False
        dgResultadosMarino.Columns("INTAREA").Visible = False
        dgResultadosMarino.Columns("INTDEPTO").Visible = False
        dgResultadosMarino.Columns("INTEMPRESA").Visible = False
        dgResultadosMarino.Columns("INTESTACION").Visible = False
        dgResultadosMarino.Columns("NOMBRE DEPTO").Visible = False
        dgResultadosMarino.Columns("CTE").Visible = False
        dgResultadosMarino.Columns("NOMBRE CLIENTE").Visible = False
        dgResultadosMarino.Columns("IEPS").Visible = False

        dgResultadosMarino.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        dgResultadosMarino.Columns("CTE").Width = 35
        dgResultadosMarino.Columns("FOLIO").Width = 50
        dgResultadosMarino.Columns("FECHA_HORA").Width = 120
        dgResultadosMarino.Columns("SUBTOTAL").Width = 120
        dgResultadosMarino.Columns("IVA").Width = 120
        dgResultadosMarino.Columns("TOTAL").Width = 120

        dgResultadosMarino.Columns("TOTAL").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgResultadosMarino.Columns("IVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgResultadosMarino.Columns("SUBTOTAL").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgResultadosMarino.Columns("FOLIO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgResultadosMarino.Columns("FECHA_HORA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

    End Sub

    ''' <summary>
    ''' Unlike the other fill methods, this one rebuilds its own DataTable schema on every call,
    ''' with every column typed as String.
    ''' </summary>
    Private Sub llena_grid_valescredito_procesa()
        Dim Importe_Temp As Double = 0

        VentaVales = wsCre.FacturasVales(cboEstacion.SelectedValue, dtVCInicial.Value, dtVCFinal.Value, "")

        DTqrySIO_FacturasVales.Clear()
        DTqrySIO_FacturasVales.Rows.Clear()
        DTqrySIO_FacturasVales.Columns.Clear()
        DTqrySIO_FacturasVales.Columns.Add("FECHA", Type.GetType("System.String"))
        DTqrySIO_FacturasVales.Columns.Add("LETRAFOLIO", Type.GetType("System.String"))
        DTqrySIO_FacturasVales.Columns.Add("NOFACTURA", Type.GetType("System.String"))
        DTqrySIO_FacturasVales.Columns.Add("INTEMPRESA", Type.GetType("System.String"))
        DTqrySIO_FacturasVales.Columns.Add("INTESTACION", Type.GetType("System.String"))
        DTqrySIO_FacturasVales.Columns.Add("CLIENTE", Type.GetType("System.String"))
        DTqrySIO_FacturasVales.Columns.Add("RFC", Type.GetType("System.String"))
        DTqrySIO_FacturasVales.Columns.Add("TOTAL", Type.GetType("System.String"))

        Dim dr As DataRow
        ' Importe_Temp adds the raw Total of each record, while the TOTAL cell holds the currency
        ' text. The sum therefore stays numeric for the "Venta:" label even though the column is
        ' text.
        For Each VentaVales As wsCreditos.Depositos In Variables.VentaVales
            dr = DTqrySIO_FacturasVales.NewRow()
            dr.Item("FECHA") = VentaVales.Fecha
            dr.Item("LETRAFOLIO") = VentaVales.LetraFolio
            dr.Item("NOFACTURA") = VentaVales.Factura
            dr.Item("INTEMPRESA") = VentaVales.intEmpresa
            dr.Item("INTESTACION") = VentaVales.intestacion
            dr.Item("CLIENTE") = VentaVales.Cliente
            dr.Item("RFC") = VentaVales.RFC
            dr.Item("TOTAL") = FormatCurrency(VentaVales.Total, 2)
            Importe_Temp = Importe_Temp + CDbl(VentaVales.Total)
            DTqrySIO_FacturasVales.Rows.Add(dr)
        Next

        lblVCtotal.Text = "Venta:" & FormatCurrency(Importe_Temp, 2)
        dgVCFacturas.DataSource = DTqrySIO_FacturasVales
        dgVCFacturas.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        dgVCFacturas.Columns("INTEMPRESA").Visible = False
        dgVCFacturas.Columns("INTESTACION").Visible = False
        dgVCFacturas.Columns("TOTAL").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' cargado is set only when the whole fill finished without an exception.
        cargado = True
    End Sub

    ''' <summary>
    ''' Fills the detail grid for one summary row, filtered by client, area and department on the
    ''' filial cut date; the caller clears DTqrySIO8_Sel_MovtosDetporCte first.
    ''' </summary>
    Private Sub llena_grid_filial_procesa_detalle(ByVal tipo As String, ByVal lngcliente As Integer, ByVal intarea As Integer, ByVal intdepto As Integer)

        clsqrySIO_Sel_MovtosDetporCte = wsCre.qrySIO_Sel_MovtosDetporCte(cboEstacion.SelectedValue, datCorte.Value, CInt(tipo), lngcliente, intarea, intdepto)
        Dim dr As DataRow
        For Each clsqrySIO_Sel_MovtosDetporCte As wsCreditos.clsqrySIO_Sel_MovtosDetporCte In Variables.clsqrySIO_Sel_MovtosDetporCte
            dr = DTqrySIO8_Sel_MovtosDetporCte.NewRow()
            dr.Item("FECHA") = clsqrySIO_Sel_MovtosDetporCte.datfecha.ToShortDateString
            dr.Item("CANTIDAD") = FormatNumber(clsqrySIO_Sel_MovtosDetporCte.dblCantidad, 2)
            dr.Item("PRODUCTO") = clsqrySIO_Sel_MovtosDetporCte.intProducto
            dr.Item("NOMPRODUCTO") = clsqrySIO_Sel_MovtosDetporCte.NomProducto
            dr.Item("PRECIO") = FormatCurrency(clsqrySIO_Sel_MovtosDetporCte.dblPrecio, 2)
            dr.Item("TOTAL") = FormatCurrency(clsqrySIO_Sel_MovtosDetporCte.dbltotal, 2)
            DTqrySIO8_Sel_MovtosDetporCte.Rows.Add(dr)
        Next

        dgResultadosDetalle.DataSource = DTqrySIO8_Sel_MovtosDetporCte

    End Sub

    ''' <summary>
    ''' The traditional variant of the detail fill: it takes the cut date as a parameter, and tipo
    ''' is the query name from tipo_tradicional, not a number.
    ''' </summary>
    Private Sub llena_grid_tradicional_procesa_detalle(ByVal tipo As String, ByVal lngcliente As Integer, ByVal intarea As Integer, ByVal intdepto As Integer, ByVal FECHA As Date)


        clsqrySIO_Sel_MovtosDetporCte = wsCre.qrySIO_Sel_MovtosDetporCte_Tradicional(cboEstacion.SelectedValue, lngcliente, intarea, intdepto, FECHA, tipo)
        Dim dr As DataRow
        For Each clsqrySIO_Sel_MovtosDetporCte As wsCreditos.clsqrySIO_Sel_MovtosDetporCte In Variables.clsqrySIO_Sel_MovtosDetporCte
            dr = DTqrySIO8_Sel_MovtosDetporCte.NewRow()
            dr.Item("FECHA") = clsqrySIO_Sel_MovtosDetporCte.datfecha.ToShortDateString
            dr.Item("CANTIDAD") = FormatNumber(clsqrySIO_Sel_MovtosDetporCte.dblCantidad, 2)
            dr.Item("PRODUCTO") = clsqrySIO_Sel_MovtosDetporCte.intProducto
            dr.Item("NOMPRODUCTO") = clsqrySIO_Sel_MovtosDetporCte.NomProducto
            dr.Item("PRECIO") = FormatCurrency(clsqrySIO_Sel_MovtosDetporCte.dblPrecio, 2)
            dr.Item("TOTAL") = FormatCurrency(clsqrySIO_Sel_MovtosDetporCte.dbltotal, 2)
            DTqrySIO8_Sel_MovtosDetporCte.Rows.Add(dr)
        Next

        dgResultadosDetalle.DataSource = DTqrySIO8_Sel_MovtosDetporCte

    End Sub

    ''' <summary>
    ''' Any station change runs inicio_general.
    ''' </summary>
    Private Sub cboEstacion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEstacion.SelectedIndexChanged
        inicio_general()
    End Sub

    Private Sub dgResultadosFacturas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgResultadosFacturas.CellContentClick

        ' The row comes from CurrentCell, not from e.RowIndex. The CTE, INTAREA and INTDEPTO cell
        ' strings are converted implicitly to the Integer parameters, and tipo is whatever
        ' procesar_filial last set.
        fila = dgResultadosFacturas.CurrentCell.RowIndex
        DTqrySIO8_Sel_MovtosDetporCte.Clear()
        llena_grid_filial_procesa_detalle(tipo, dgResultadosFacturas.Rows(fila).Cells("CTE").Value.ToString(), dgResultadosFacturas.Rows(fila).Cells("INTAREA").Value.ToString(), dgResultadosFacturas.Rows(fila).Cells("INTDEPTO").Value.ToString())

    End Sub

    ''' <summary>
    ''' Each of the three movement-type radios reloads the filial list so that tipo and the grid
    ''' match the radio.
    ''' </summary>
    Private Sub rdNotas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdNotas.Click
        procesar_filial()
    End Sub

    Private Sub rdDebito_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdDebito.Click
        procesar_filial()
    End Sub

    Private Sub rdVales_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdVales.Click
        procesar_filial()
    End Sub

    Private Sub dgTradicionalFacturas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTradicionalFacturas.CellContentClick

        ' The query name is recomputed here, exactly as procesar_tradicional does, so the detail
        ' uses the radio that is checked at click time.
        If rdTradicionalCredito.Checked Then
            tipo_tradicional = "qrySIO_ProcesaNotasDetalleCV"
        End If
        If rdTradicionalTelvarex.Checked Then
            tipo_tradicional = "qrySIO_ProcesaNotasDetalle"
        End If

        fila = dgTradicionalFacturas.CurrentCell.RowIndex
        DTqrySIO8_Sel_MovtosDetporCte.Clear()
        llena_grid_tradicional_procesa_detalle(tipo_tradicional, dgTradicionalFacturas.Rows(fila).Cells("CTE").Value.ToString(), dgTradicionalFacturas.Rows(fila).Cells("INTAREA").Value.ToString(), dgTradicionalFacturas.Rows(fila).Cells("INTDEPTO").Value.ToString(), dtTradicionalFechaCorte.Value)

    End Sub

    Private Sub rdTradicionalTelvarex_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdTradicionalTelvarex.Click
        procesar_tradicional()
    End Sub

    Private Sub rdTradicionalCredito_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdTradicionalCredito.Click
        procesar_tradicional()
    End Sub


    Private Sub lblTradicionalCliente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTradicionalCliente.Click

        CatalogoCliente = 0
        CatalogoNombrecliente = ""
        formulario_origen = "Clientes_Facturacion"
        NumeroEstacion = cboEstacion.SelectedValue
        Dim ListC As New frmCatalogo
        ListC.ShowDialog()

        If CDbl(CatalogoCliente) <> 0 Then
            txtTradicionalCliente.Text = CatalogoNombrecliente
            txtTradicionalIDCliente.Text = CatalogoCliente
        Else
            txtTradicionalCliente.Text = "TODOS"
            txtTradicionalIDCliente.Text = "0"
        End If

        procesar_tradicional()

    End Sub

    ''' <summary>
    ''' Looks up the ID typed in txtOtrosProducto at the station's price for today, and fills price,
    ''' name and amount for the concept line being entered.
    ''' </summary>
    Private Sub busca_precio()

        Dim Encontrado As Integer = 0
        Try
            producto = wsCre.Consulta_ProductosPrecios(cboEstacion.SelectedValue, Now.ToShortDateString, CInt(txtOtrosProducto.Text))
            ' Encontrado marks that at least one record came back. If several do, each one
            ' overwrites the boxes and the last one wins.
            For Each producto As wsCreditos.clsProductosNotas In Variables.producto
                Encontrado = 1
                CatalogoProducto = producto.intProducto
                txtOtrosPrecio.Text = FormatNumber(producto.dblPrecio, 3)
                ' The product box now holds the name instead of the ID; the numeric ID is kept in
                ' CatalogoProducto.
                txtOtrosProducto.Text = UCase(producto.Nombre)
                ' Amount is price times quantity, e.g. 21.500 × 4 = 86; the quantity box must
                ' already hold a number.
                txtOtrosImporte.Text = CDbl(txtOtrosPrecio.Text) * CDbl(txtOtrosCantidad.Text)
                txtOtrosImporte.Select()
            Next

            If Encontrado = 0 Then
                MsgBox("No existe el Id del Producto!, verifique nuevamente!")
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' The handler is wired to the control and to both text boxes. Enter in the product box runs
    ''' the price lookup, and Enter in the amount box adds the line to dgOtrosConceptos. Enter
    ''' anywhere else is turned into a Tab to move focus.
    ''' </summary>
    Private Sub ctrFacturacionCreditos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, txtOtrosProducto.KeyDown, txtOtrosImporte.KeyDown

        If txtOtrosProducto.Focused = True And e.KeyCode = Keys.Enter Then
            busca_precio()
        ElseIf txtOtrosImporte.Focused = True And e.KeyCode = Keys.Enter Then
            agregar_registro(dgOtrosConceptos)
        Else
            If e.KeyCode = Keys.Enter Then
                Windows.Forms.SendKeys.Send("{TAB}")
            End If
        End If
    End Sub

    Private Sub procesar_filial()

        ' The type of movements follows the radio chosen, and stays for the row click and the
        ' invoice.
        If rdVales.Checked Then tipo = "11"
        ' When no radio is checked, tipo keeps its previous value.
        If rdNotas.Checked Then tipo = "12"
        If rdDebito.Checked Then tipo = "8"

        Try
            ' Both the summary and the detail tables are cleared, so that no detail from the
            ' previous type stays visible.
            DTqrySIO_Sel_MovtosDet.Clear()
            DTqrySIO8_Sel_MovtosDetporCte.Clear()
            llena_grid_filial_procesa(tipo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' tipo_tradicional holds the name of the server query that the service runs, not a numeric
    ''' type.
    ''' </summary>
    Private Sub procesar_tradicional()

        If rdTradicionalCredito.Checked Then
            tipo_tradicional = "qrySIO_ProcesaNotasDetalleCV"
        End If
        If rdTradicionalTelvarex.Checked Then
            tipo_tradicional = "qrySIO_ProcesaNotasDetalle"
        End If

        Try
            DTqrySIO_Sel_MovtosDet.Clear()
            DTqrySIO8_Sel_MovtosDetporCte.Clear()
            llena_grid_tradicional_procesa(tipo_tradicional)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub procesar_otros()

        ' The invoice total is the sum of its concept lines.
        sumatorias()
        txtOtrosTotalFactura.Text = lblOtrostotal.Text

    End Sub

    ''' <summary>
    ''' The marine fill appends to its table, so the table is cleared here first; the total label is
    ''' reset inside the fill.
    ''' </summary>
    Private Sub procesar_marino()

        Try
            DTqrySIO_Marino_Sel_MovtosDet.Clear()
            llena_grid_marino_procesa()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub guardar_filial()

        ' The grid must have rows. The invoices are built on the server from the station, cut date
        ' and tipo, not from the grid's rows.
        If dgResultadosFacturas.RowCount <= 0 Then
            MsgBox("No hay movimientos por facturar")
            Exit Sub
        End If

        Try
            ' Empresa_Actual supplies company, station and IVA rate for the call and the RFC that
            ' imprimir_folios reads, so it must be set before printing.
            Empresa_Actual = ws.ObtieneEmpresa(CInt(cboEstacion.SelectedValue))
            folios_filiales = wsCre.qrySIO8_App_FacturasFiliales(cboEstacion.SelectedValue, Empresa_Actual.NoEmpresa, Empresa_Actual.NoEstacion, Empresa_Actual.IVA, datCorte.Value, datFechaFactura.Value, CInt(tipo), usuario_session, My.Computer.Name)
            imprimir_folios(folios_filiales)
        Catch ex As Exception
            MsgBox("Error al facturar:" & ex.Message)
        End Try

        ' limpiar_filial runs whether the registration succeeded or failed.
        limpiar_filial()
    End Sub

    Private Sub guardar_tradicional()

        If dgTradicionalFacturas.RowCount <= 0 Then
            MsgBox("No hay movimientos por facturar")
            Exit Sub
        End If

        ' The same cut as the list: only the cut day unless month-end or include-all is checked.
        intDiaFact = IIf(chkTradicionalFinDeMes.CheckState = CheckState.Checked, 0, IIf(chkTradicionalIncluirTodo.CheckState = CheckState.Checked, 0, 1))

        Try
            Empresa_Actual = ws.ObtieneEmpresa(CInt(cboEstacion.SelectedValue))
            folios_filiales = wsCre.qrySIO8_App_FacturasTradicional(cboEstacion.SelectedValue, Empresa_Actual.NoEmpresa, Empresa_Actual.NoEstacion, Empresa_Actual.IVA, CInt(txtTradicionalIDCliente.Text), dtTradicionalFechaCorte.Value, dtTradicionalFechaFactura.Value, intDiaFact, usuario_session, My.Computer.Name, "", "", txtTradicionalObservaciones.Text, tipo_tradicional)
            imprimir_folios(folios_filiales)
        Catch ex As Exception
            MsgBox("Error al facturar:" & ex.Message)
        End Try

        limpiar_tradicional()
    End Sub

    ''' <summary>
    ''' Each invoice of the folio ranges is announced and printed, as the marine ones are.
    ''' </summary>
    Private Sub imprimir_folios(ByVal folios() As wsCreditos.clsFacturasFiliales)

        ' An empty result shows the same message as an empty grid. Each range runs inclusively, so
        ' folios 10 to 12 give three messages and three print events, and a range with Fin below
        ' Ini gives none.
        If folios.Length = 0 Then
            MsgBox("No hay movimientos por facturar")
            Exit Sub
        End If

        For Each folio As wsCreditos.clsFacturasFiliales In folios
            For n As Integer = folio.intFolioIni To folio.intFolioFin
                MsgBox("Factura registrada:" & folio.strletrafolio & "-" & n)
                RaiseEvent Imprimir_factura(Empresa_Actual.RFCEmpresa, folio.strletrafolio, n)
            Next
        Next

    End Sub

    ''' <summary>
    ''' Registers the manually entered concept lines of dgOtrosConceptos as one invoice for the
    ''' chosen client and sucursal.
    ''' </summary>
    Private Sub guardar_otros()

        If CDbl(txtOtrosNocliente.Text) = 0 Then
            MsgBox("Seleccione el cliente")
            Exit Sub
        End If

        If cboOtrosSucursal.SelectedValue <= 0 Then
            MsgBox("Sucursal Invalida")
            Exit Sub
        End If

        If dgOtrosConceptos.RowCount <= 0 Then
            MsgBox("No hay conceptos por facturar")
            Exit Sub
        End If

        Dim factura As wsCreditos.clsFacturasFiliales() = Nothing
        Dim detalle As Integer = 0
        ' decimales is 1 when the two-decimal option is checked and 0 otherwise, and it is sent
        ' with each line.
        Dim decimales As Integer = IIf(chkOtrosDosDecimales.Checked, 1, 0)
        Dim r As DataGridViewRow
        Try
            Empresa_Actual = ws.ObtieneEmpresa(CInt(cboEstacion.SelectedValue))
            ' The first line issues the invoice; the next ones are added to its folio.
            For Each r In dgOtrosConceptos.Rows
                ' The unit price is derived as SUBTOTAL / CANTIDAD, e.g. 250 / 2 = 125. PTAJEIVA
                ' is a percentage turned into a rate, so 16 becomes 0.16. The department comes
                ' from the "intDepto" field of the selected sucursal row.
                factura = wsCre.qrySIO8_App_FacturasOtros_V2(cboEstacion.SelectedValue, CInt(cboOtrosSucursal.SelectedValue), CInt(CType(cboOtrosSucursal.SelectedItem, DataRowView)("intDepto")), CInt(txtOtrosNocliente.Text), dtOtrosFecha.Value, usuario_session, My.Computer.Name, txtOtrosObservaciones.Text, txtOtrosformaPago.Text, txtOtrosCuentaPago.Text, detalle,
                                                             CInt(r.Cells("NOPRODUCTO").Value), r.Cells("CANTIDAD").Value, r.Cells("SUBTOTAL").Value / r.Cells("CANTIDAD").Value, r.Cells("PTAJEIVA").Value / 100, r.Cells("SUBTOTAL").Value, r.Cells("IVA").Value, r.Cells("IMPORTE").Value, "", decimales)
                ' detalle is 0 only for the first line; after it, each call carries the folio the
                ' first call returned.
                detalle = factura(0).intFolioIni
            Next
            ' Only the array from the last call is printed, and that call carries the folio of the
            ' first one.
            imprimir_folios(factura)
        Catch ex As Exception
            MsgBox("Error al facturar:" & ex.Message)
        End Try

        limpiar_otros()
    End Sub

    ''' <summary>
    ''' Moves one vales invoice, identified by its number and series labels, to credit for the
    ''' chosen client, sucursal and department.
    ''' </summary>
    Private Sub guardar_valesacredito()

        If LBLVCNOFACTURA.Text = "" Then
            MsgBox("Seleccione la factura")
            Exit Sub
        End If

        ' Val returns 0 for an empty or non-numeric box, so a missing client is caught here
        ' without an exception.
        If Val(txtVCNoCliente.Text) = 0 Then
            MsgBox("Seleccione el cliente")
            Exit Sub
        End If

        If cboVCSucursal.SelectedValue <= 0 Then
            MsgBox("Sucursal Invalida")
            Exit Sub
        End If

        Try
            ' The service's reply is shown to the user as is, whatever text it returns.
            MsgBox(wsCre.qrySIO8_MigrarFacturaVales_A_Credito(cboEstacion.SelectedValue, CInt(LBLVCNOFACTURA.Text), LBLVCLETRAFOLIO.Text, txtVCRFC.Text, CInt(txtVCNoCliente.Text), CInt(cboVCSucursal.SelectedValue), CInt(CType(cboVCSucursal.SelectedItem, DataRowView)("intDepto"))))
        Catch ex As Exception
            MsgBox("Error al facturar:" & ex.Message)
        End Try

        ' limpiar_valesacredito runs after either the service reply or the error message.
        limpiar_valesacredito()
    End Sub
End Class
