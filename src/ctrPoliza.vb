Imports DalmeVel.wsCreditos

Public Class ctrPoliza
    ''' <summary>
    ''' Set by BuscaPoliza and Procesa_Poliza whenever at least one poliza line is loaded into the
    ''' shared table; cleared by limpiar.
    ''' </summary>
    Private Editar As Boolean = False
    ''' <summary>
    ''' True when BuscaPoliza finds an already captured poliza. When it stays False, BuscaPoliza
    ''' starts the background generation instead.
    ''' </summary>
    Private resultados As Boolean = True
    ''' <summary>
    ''' Modal wait dialog shown while the Procesando worker runs. Procesando_ProgressChanged changes
    ''' its text and Procesando_RunWorkerCompleted closes it.
    ''' </summary>
    Private frm As frmWait = New frmWait
    ''' <summary>
    ''' Single table shared by the whole control: limpiar defines its columns, BuscaPoliza and
    ''' Procesa_Poliza refill it, llenar_dataGrid appends manual lines, and dgResultados is bound to
    ''' it. Rows can only be added after limpiar has created the columns.
    ''' </summary>
    Private dt As DataTable = New DataTable
    Dim MensajeError As String = ""
    Dim dataRow As DataRow
    ''' <summary>
    ''' Grid row index last clicked in dgResultados_CellContentClick.
    ''' </summary>
    Dim fila As Integer = 0

    Private frmReporte As New RG.Reports.frmViewer
#Region "Metodos"
    Public Sub EstadoInicio4()
        limpiar()
    End Sub
    Public Sub Transmitir()
        ' The date goes through a yyyy-MM-dd string so only the day part reaches the service. The
        ' poliza is then processed again so the labels show the new transmitted state.
        wsCre.Transmitir_Poliza(CStr(intEstacion), CDate(Format(fechaPoliza, "yyyy-MM-dd")))
        procesar()
    End Sub
    Public Sub limpiar()
        ' Resets the screen to an empty piso poliza and rebuilds the table columns in the order
        ' the grid later hides and aligns by name.
        Pantalla_Cargada = True
        Editar = False
        strEditablepoliza = ""
        rdVentaPiso.Checked = True
        lblPolizaTransmitida.Visible = True
        lblVentaRegistrada.Visible = True
        lblPolizaTransmitida.Text = ""
        lblVentaRegistrada.Text = ""
        ' Columns are cleared before being added again, so repeated calls do not fail on duplicate
        ' column names.
        dt.Columns.Clear()
        dt.Columns.Add("strEditablePoliza")
        dt.Columns.Add("intPeriodo")
        dt.Columns.Add("strPoliza")
        dt.Columns.Add("dtmFecha")
        dt.Columns.Add("intPartida")
        dt.Columns.Add("CUENTA")
        dt.Columns.Add("intTipoCuenta")
        dt.Columns.Add("DESCRIPCION")
        dt.Columns.Add("REFERENCIA")
        dt.Columns.Add("DEBE")
        dt.Columns.Add("HABER")
        dgResultados.DataSource = Nothing
        txtHaber.Enabled = False
        txtDebe.Enabled = False
        ' With the grid unbound, this sets all three totals back to 0.00.
        verifica_sumatorias()

    End Sub
    Public Function BuscaVentas(strEstacion As String, datfecha As Date)
        Dim status As Integer = 0
        Try
            wsCre.Url = "http://" + ws.Url.Split("/")(2) & "/Creditos/Service1.asmx"
            Dim dt As DataTable = Nothing
            Dim dt2 As DataTable = Nothing
            Dim lst As New List(Of wsCreditos.clsPreciosCondensado)
            Dim dtParam As DataTable = Nothing

            ' Station and date come from the form controls, not from the parameters. If the server
            ' already has fuel sales for that day, nothing is rebuilt and status is 1.
            dtParam = ConvertToDataTable(wsCre.SIO_ConsultaVentasCombustibles(dtFecha.Value, cboEstacionesPoliza.SelectedValue))
            If dtParam.Rows.Count <= 0 Then
                ' Otherwise every server registered for the station is queried directly. Each row
                ' gives the connection data for one server.
                dt = ConvertToDataTable(wsCre.SIO_ConsultaCredencialesServers(cboEstacionesPoliza.SelectedValue))
                Dim sql As New RG.Functions.clsSQL


                For Each dr As DataRow In dt.Rows
                    With sql
                        .Servidor = dr.Item("SERVER")
                        .BaseDatos = dr.Item("BASEDATOS")
                        .Usuario = "sa"
                        .Password = dr.Item("PASSWORD")
                        .TipoEjecucion = RG.Functions.clsSQL.TiposEjecucion.StoredProcedure
                        .Query = "sp_SIOPL17630_ObtieneDatosProductosPoliza"
                        .LimpiarParametros()
                        .AgregarParametro("Fecha", RG.Functions.clsSQL.TipoDato.Fecha, dtFecha.Value)
                        ' Runs the stored procedure with the poliza date, using a timeout of 30.
                        dt2 = .ObtieneDatatable(30)
                    End With

                    ' Each server's rows are mapped field by field into price objects tagged with
                    ' the selected station and sent to the service in one call. The list is
                    ' cleared first so one server's rows are not resent with the next.
                    If dt2.Rows.Count > 0 Then
                        lst.Clear()

                        For Each dr2 As DataRow In dt2.Rows
                            Dim cvcond As New wsCreditos.clsPreciosCondensado
                            Call Tools.LlenarClase(dr2, cvcond)
                            cvcond.Estacion = cboEstacionesPoliza.SelectedValue
                            lst.Add(cvcond)
                        Next

                        wsCre.SIO_REGISTRAVENTACONDENSADO(lst.ToArray())
                        ' With several servers, the status is whichever outcome the last server
                        ' produced.
                        status = 1
                    Else
                        MessageBox.Show("El condensado aun no esta listo.", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        status = 0
                    End If

                Next
            Else
                status = 1
            End If
        Catch ex As Exception
            ' Any failure, in the service or in SQL, reports the error and returns 0, which makes
            ' procesar stop.
            MessageBox.Show("Ocurrio un error al cargar el condensado: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            status = 0
        End Try


        Return status
    End Function
    Public Function BuscaDepositos(strEstacion As String, datfecha As Date)
        Dim status As Integer = 0
        Dim bo As Boolean = False
        Dim dif As New Decimal
        Try
            ' Returns 1 when at least one captured deposit record has vales equal to depositos.
            ' dif keeps the difference of the last record read.
            Dim dep As wsCreditos.clsDepositosCapturados() = wsCre.Consulta_Depositos(strEstacion, datfecha)

            For Each anterior As wsCreditos.clsDepositosCapturados In dep
                bo = True
                If anterior.vales = anterior.depositos Then
                    status = 1
                End If

                dif = anterior.vales - anterior.depositos
            Next

            ' No records at all means deposits were never captured. Records without any match show
            ' the last difference, e.g. vales 1500 and depositos 1450 show 50.00.
            If bo = False Then
                lblVentaRegistrada.Text = "Depositos No Capturados"
            End If
            If bo = True And status = 0 Then
                lblVentaRegistrada.Text = "Existe Diferencia entre los Depositos y Facturacion de Vales: " & FormatNumber(dif, 2)
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        Return status
    End Function
    Public Sub bloqueo_objetos(ByVal accion As Boolean)
        ' Enables or disables manual capture. Other code reads cmdAgregar.Enabled as the sign that
        ' the poliza is still editable.
        txtIDCuenta.Enabled = accion
        txtReferencia.Enabled = accion
        cmdAgregar.Enabled = accion
    End Sub
    Public Sub procesar()
        ' Main refresh: validates sales, loads or generates the poliza, sets its status labels and
        ' lock state, and totals it. It does nothing unless Pantalla_Poliza is set.
        intEstacion = cboEstacionesPoliza.SelectedValue
        Dim busqueda_poliza As Boolean = False
        If Pantalla_Poliza = False Then
            Exit Sub
        End If
        txtSumaDebe.Text = "0.00"
        txtSumaHaber.Text = "0.00"
        txtDiferencia.Text = "0.00"
        lblPolizaTransmitida.Text = ""
        lblVentaRegistrada.Text = ""
        txtCuenta.Text = ""
        txtDebe.Text = ""
        txtDescripcion.Text = ""
        txtHaber.Text = ""
        txtIDCuenta.Text = ""
        txtReferencia.Text = ""

        ' fechaPoliza drops the time part. Every later key built from it depends on this date.
        fechaPoliza = FormatDateTime(dtFecha.Value, DateFormat.ShortDate)
        dgResultados.DataSource = Nothing
        'Cargando Ventas
        If BuscaVentas(intEstacion, dtFecha.Value) = 0 Then
            ' If the sales condensate could not be loaded or registered, the poliza is not
            ' searched or generated.
            Exit Sub
        End If
        'Tipo de poliza Fechas y Busqueda
        If rdVentaPiso.Checked = True Then
            ' The leading space in the type code is part of the poliza key. For example, March 5
            ' of a piso poliza gives "03 PI5": month padded to two digits, day unpadded.
            TipoPoliza = " PI"
            NombreTipoPoliza = "POLIZA DE INGRESOS, VENTA DE PISO"
        End If
        If rdVentaVales.Checked = True Then
            TipoPoliza = " PV"
            NombreTipoPoliza = "POLIZA DE INGRESOS, VENTA DE VALES"
        End If
        ' Loads the captured poliza into the grid, or starts background generation when none
        ' exists.
        busqueda_poliza = BuscaPoliza(intEstacion, fechaPoliza, TipoPoliza, dgResultados)
        ' A False result from BuscaPolizaTransmitida is taken to mean the poliza was already
        ' transmitted, so capture is locked.
        If BuscaPolizaTransmitida(intEstacion, CStr(fechaPoliza.Month).PadLeft(2, "0") & TipoPoliza & fechaPoliza.Day, Year(fechaPoliza), 0, 0, 0) = False Then
            lblPolizaTransmitida.Text = "Poliza ya transmitida!"
            bloqueo_objetos(False)
        Else
            If busqueda_poliza = True Then
                lblPolizaTransmitida.Text = "Poliza Registrada y NO transmitida!"
                bloqueo_objetos(True)
            Else
                lblPolizaTransmitida.Text = "Poliza NO Registrada Ni transmitida!"
                bloqueo_objetos(True)
            End If

        End If
        verifica_sumatorias()
        ' Vales polizas are saved right after processing, without manual capture.
        If TipoPoliza = " PV" Then
            guardar()
        End If


    End Sub
    Private Sub Form1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, txtIDCuenta.KeyDown, txtReferencia.KeyDown, txtDebe.KeyDown, txtHaber.KeyDown
        ' Enter acts as Tab across the capture fields. In the account field, an empty value clears
        ' the capture and a numeric one is looked up first; a failed lookup keeps the focus where
        ' it is.
        If e.KeyCode = Keys.Enter Then
            If txtIDCuenta.Focused = True Then
                If txtIDCuenta.Text = "" Then
                    limpia_captura()
                    Exit Sub
                Else
                    If IsNumeric(txtIDCuenta.Text) = True Then
                        If BuscaCuentas(txtIDCuenta.Text) = False Then
                            Exit Sub
                        End If
                    Else
                        MsgBox("Numero de Cuenta Invalido!")
                        Exit Sub
                    End If
                End If
            End If
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Public Function BuscaCuentas(ByVal Nombre As String)
        ' The catalog filter is 1 for piso and 2 for vales, passed to the service as text together
        ' with the typed account and the station.
        Dim bandera = 0
        Dim banboolean As Boolean = False
        If rdVentaPiso.Checked = True Then
            bandera = 1
        End If
        If rdVentaVales.Checked = True Then
            bandera = 2
        End If
        str_Estacion = cboEstacionesPoliza.SelectedValue
        listacuentas = wsCre.TiposCuentas_V2(0, CStr(bandera), "", Nombre, str_Estacion)
        banboolean = False
        ' Capture fields are filled from each returned account, so the last one wins. The editable
        ' flag is stored in the field that cmdAgregar_Click checks.
        For Each alm As wsCreditos.clsTiposCuentas In listacuentas
            txtIDCuenta.Text = alm.intTipoCuenta
            txtDescripcion.Text = alm.strNombre
            txtCuenta.Text = alm.strCuenta
            strEditablepoliza = alm.strEditablePoliza
            ' An account with both natures enables both amount boxes and returns at once.
            If alm.intdosnaturalezas = 1 Then
                txtDebe.Enabled = True
                txtHaber.Enabled = True
                banboolean = True
                Return banboolean
            End If
            'Se deshabilitan los campos dependiendo del tipo de cuenta y los intercambia
            If alm.intTipoCuentaIVA = 21 Then
                txtDebe.Enabled = False
                txtHaber.Enabled = True
            End If
            If alm.intTipoCuentaIVA <> 21 Then
                txtDebe.Enabled = True
                txtHaber.Enabled = False
            End If

            banboolean = True

        Next

        ' An empty result from the service means the account does not exist, and the capture is
        ' reset.
        If banboolean = False Then
            MsgBox("Cuenta no existe!")
            limpia_captura()
        End If
        Return banboolean

    End Function
    ''' <summary>
    ''' Deletes the stored poliza for the current station, date and type, after the transmitted
    ''' check with last argument 1 passes and the grid holds a processed poliza.
    ''' </summary>
    Public Sub Eliminar()
        Dim strStatus As String = ""
        If BuscaPolizaTransmitida(intEstacion, CStr(fechaPoliza.Month).PadLeft(2, "0") & TipoPoliza & fechaPoliza.Day, Year(fechaPoliza), 0, 0, 1) = False Then
            Exit Sub
        End If
        If dgResultados.RowCount <= 0 Then
            MsgBox("Debe procesar la poliza!")
            Exit Sub
        End If
        strStatus = wsCre.Eliminar_Poliza(CStr(intEstacion), Year(fechaPoliza), CStr(fechaPoliza.Month).PadLeft(2, "0") & TipoPoliza & fechaPoliza.Day)
        ' The service returns "1" on success. Any other text is shown as the error message.
        If strStatus = "1" Then
            MsgBox("Poliza eliminada Existosamente!")
        Else
            MsgBox(strStatus)
        End If
        ' Piso polizas are processed again, which regenerates them. Vales polizas only clear the
        ' grid and labels.
        If rdVentaVales.Checked = False Then

            reprocesar()
        Else
            dgResultados.DataSource = Nothing
            txtSumaDebe.Text = "0.00"
            txtSumaHaber.Text = "0.00"
            lblVentaRegistrada.Text = ""
            lblPolizaTransmitida.Text = ""

        End If
    End Sub
    Public Sub Imprimir()

        Dim PrtDoc As New Printing.PrinterSettings
        Dim PrinterOriginal As String = PrtDoc.PrinterName
        ' Paper dimensions are passed in the order the report library expects, for letter size.
        Dim pa As New RG.Reports.Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)

        frmReporte = New RG.Reports.frmViewer



        ' Printing is allowed only when the transmitted check returns False, the same state
        ' procesar labels as already transmitted.
        If Not BuscaPolizaTransmitida(intEstacion, CStr(fechaPoliza.Month).PadLeft(2, "0") & TipoPoliza & fechaPoliza.Day, Year(fechaPoliza), 0, 0, 0) = False Then
            MsgBox("Solo puede imprimir Polizas Procesadas")
        Else
            With frmReporte
                .PathReporte = My.Settings.ReportesPoliza & "rptPolizaDiaria.rdlc"
                .Maximizado = True
                .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Tabla
                .Impresora = PrinterOriginal
                ' Report data comes from the service using the same month + type + day key and the
                ' type's display name.
                .Datos = PolizaImprimir(intEstacion, Year(fechaPoliza), CStr(fechaPoliza.Month).PadLeft(2, "0") & TipoPoliza & fechaPoliza.Day, NombreTipoPoliza, cboEstacionesPoliza.Text)
                .Iniciar()
            End With
        End If
    End Sub
    Public Sub guardar()
        ' Line numbers (partidas) of the detail start at 1 and follow grid order.
        Dim intPartidas As Integer = 1
        Try

            If dgResultados.RowCount <= 0 Then
                MsgBox("Favor de Procesar antes de Capturar información")
                Exit Sub
            End If
            ' Three guards run before anything is sent: Debe and Haber totals must match, be above
            ' zero, and the poliza must pass the transmitted check.
            If CDbl(txtSumaDebe.Text) <> CDbl(txtSumaHaber.Text) Then
                MsgBox("Existe Diferencia entre el Haber y Debe!")
                Exit Sub
            End If
            If txtSumaDebe.Text <= 0 And txtSumaHaber.Text <= 0 Then
                MsgBox("La poliza debe ser mayor que cero (0)!")
                Exit Sub
            End If
            If BuscaPolizaTransmitida(intEstacion, CStr(fechaPoliza.Month).PadLeft(2, "0") & TipoPoliza & fechaPoliza.Day, Year(fechaPoliza), 0, 0, 1) = False Then
                Exit Sub
            End If
            'Registro encabezado poliza
            wsCre.Registro_Encabezado_Poliza(CStr(intEstacion), fechaPoliza, CStr(fechaPoliza.Month).PadLeft(2, "0") & TipoPoliza & fechaPoliza.Day, TipoPoliza, CStr(Year(fechaPoliza)), NombreTipoPoliza, txtSumaDebe.Text, txtSumaHaber.Text, My.Computer.Name)
            'Registro detalle poliza

            For Each dr As DataGridViewRow In dgResultados.Rows
                ' A row with DEBE 0 is sent as nature 1 with its HABER amount; otherwise it is
                ' nature 0 with its DEBE amount. For example, DEBE 0 and HABER 250 sends 1 and
                ' "250.00". The type code is sent without its space.
                wsCre.Registro_Detalle_Poliza(CStr(intEstacion), fechaPoliza, CStr(fechaPoliza.Month).PadLeft(2, "0") & TipoPoliza & fechaPoliza.Day, Replace(TipoPoliza, " ", ""), 0, dr.Cells("CUENTA").Value, intPartidas, dr.Cells("DESCRIPCION").Value, dr.Cells("REFERENCIA").Value, IIf(CDec(dr.Cells("DEBE").Value) = 0, 1, 0), IIf(CDec(dr.Cells("DEBE").Value) = 0, FormatNumber(dr.Cells("HABER").Value, 2), FormatNumber(dr.Cells("DEBE").Value, 2)), CDbl(dr.Cells("intTipoCuenta").Value))
                intPartidas += 1
            Next
            wsCre.Registro_Enlace_Poliza_V2(CStr(intEstacion), fechaPoliza, CStr(fechaPoliza.Month).PadLeft(2, "0") & TipoPoliza & fechaPoliza.Day, IIf(TipoPoliza = " PI", 1, 2))
            MsgBox("Poliza Capturada Exitosamente!")
        Catch ex As Exception
            MsgBox(ex.Message)

            ' On error the screen is reset, discarding the loaded poliza.
            limpiar()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the shared table with an already captured poliza and binds it, hiding key columns.
    ''' Every loaded line is marked "NO", so it cannot be edited.
    ''' </summary>
    Public Function BuscaPoliza(strEstacion As String, datfecha As Date, strTipo As String, dg As DataGridView)
        Editar = False
        resultados = False
        dt.Rows.Clear()
        Dim registro As DataRow
        Try
            Dim ListaPolizas As clsPoliza() = wsCre.Poliza_Capturada(strEstacion, datfecha, strTipo)
            For Each anterior As clsPoliza In ListaPolizas
                resultados = True
                Editar = True
                registro = dt.NewRow
                registro("strEditablePoliza") = "NO"
                registro("intPeriodo") = anterior.intPeriodo
                registro("strPoliza") = anterior.strPoliza
                registro("dtmFecha") = anterior.dtmFecha
                registro("intPartida") = anterior.intPartida
                registro("CUENTA") = anterior.strCuenta
                registro("intTipoCuenta") = anterior.intTipoCuenta
                registro("DESCRIPCION") = anterior.strDescripcion
                registro("REFERENCIA") = anterior.strReferencia
                registro("DEBE") = FormatNumber(anterior.dblDebe, 2)
                registro("HABER") = FormatNumber(anterior.dblHaber, 2)
                dt.Rows.Add(registro)
            Next

            If resultados = True Then
                dg.DataSource = dt
                dg.Columns("strEditablePoliza").Visible = False
                dg.Columns("intPeriodo").Visible = False
                dg.Columns("strPoliza").Visible = False
                dg.Columns("dtmFecha").Visible = False
                dg.Columns("intPartida").Visible = False
                dg.Columns("intTipoCuenta").Visible = False
                dg.Columns("DEBE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dg.Columns("HABER").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                verifica_sumatorias()
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
            resultados = False
        End Try

        ' When nothing was captured, or the lookup failed, generation runs on the Procesando
        ' worker while the wait dialog blocks the screen. The dialog is closed by
        ' Procesando_RunWorkerCompleted.
        If resultados = False Then
            frm.Texto = "Procesando información"
            dgResultados.DataSource = Nothing
            Procesando.RunWorkerAsync()

            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            End If
        End If
        ' False here means the grid is being generated rather than loaded, which procesar shows as
        ' not registered.
        Return resultados
    End Function
    ''' <summary>
    ''' Runs on the worker thread. It only fills the shared table; binding happens in
    ''' Procesando_RunWorkerCompleted on the UI thread.
    ''' </summary>
    Public Sub Procesa_Poliza(strEstacion As String, datfecha As Date, strTipo As String)
        Dim bandwork As Boolean = True
        Editar = False

        dt.Rows.Clear()
        Dim registro As DataRow
        Try

            ' Timeout is raised because server-side generation of the poliza can take long.
            wsCre.Timeout = 900000
            ' The service's type argument comes from TipoPoliza, not from strTipo: 1 for PI, 2
            ' otherwise.
            Dim ListaPolizas As clsPoliza() = wsCre.Proceso_Poliza_V2_Multiprecio(strEstacion, datfecha, IIf(TipoPoliza = " PI", 1, 2))

            For Each anterior As clsPoliza In ListaPolizas
                bandwork = True
                Editar = True
                registro = dt.NewRow
                registro("strEditablePoliza") = "NO"
                registro("intPeriodo") = anterior.intPeriodo
                registro("strPoliza") = anterior.strPoliza
                registro("dtmFecha") = anterior.dtmFecha
                registro("intPartida") = anterior.intPartida
                registro("CUENTA") = anterior.strCuenta
                registro("intTipoCuenta") = anterior.intTipoCuenta
                registro("DESCRIPCION") = anterior.strDescripcion
                registro("REFERENCIA") = anterior.strReferencia
                registro("DEBE") = FormatNumber(anterior.dblDebe, 2)
                registro("HABER") = FormatNumber(anterior.dblHaber, 2)
                dt.Rows.Add(registro)
            Next

        Catch ex As Exception
            MsgBox(ex.ToString)
            ' Progress 99 is used only as an error signal to the wait dialog.
            Procesando.ReportProgress(99)
        End Try

    End Sub
    Private Sub Procesando_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles Procesando.DoWork
        Call Procesa_Poliza(intEstacion, fechaPoliza, 1)
    End Sub
    Private Sub Procesando_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles Procesando.ProgressChanged
        If e.ProgressPercentage = 99 Then
            frm.Texto = "Ocurrio un error"
        End If

    End Sub
    Private Sub Procesando_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Procesando.RunWorkerCompleted
        ' Binds the table even after an error. The hidden columns must exist, which limpiar
        ' ensures.
        dgResultados.DataSource = dt
        dgResultados.Columns("strEditablePoliza").Visible = False
        dgResultados.Columns("intPeriodo").Visible = False
        dgResultados.Columns("dtmFecha").Visible = False
        dgResultados.Columns("strPoliza").Visible = False
        dgResultados.Columns("intTipoCuenta").Visible = False
        dgResultados.Columns("intPartida").Visible = False
        dgResultados.Columns("DEBE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgResultados.Columns("HABER").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgResultados.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        verifica_sumatorias()
        frm.Cerrar()
    End Sub
    Private Sub cmdAyuda_Click(sender As Object, e As System.EventArgs) Handles cmdAyuda.Click
        ' Global values tell frmCatalogo which catalog to show. After it closes, its selection is
        ' read back from globals.
        formulario_origen = "TiposCuentas"
        str_Estacion = cboEstacionesPoliza.SelectedValue

        If rdVentaPiso.Checked Then
            CatalogoTipoDeCuenta = 1
        End If
        If rdVentaVales.Checked Then
            CatalogoTipoDeCuenta = 2
        End If
        Dim frn As New frmCatalogo

        frn.ShowDialog()
        txtCuenta.Text = CatalogoCuenta
        txtDescripcion.Text = CatalogoNombre
        txtIDCuenta.Text = CatalogoTipoCuenta
        If txtIDCuenta.Text <> "" Then
            txtReferencia.Focus()
        End If

        ' A selected non-numeric id is rejected. A numeric one is looked up again, so the amount
        ' boxes are enabled for that account's nature.
        If IsNumeric(CatalogoTipoCuenta) = False And CatalogoTipoCuenta <> "" Then
            MsgBox("Numero de cuenta invalido")
        ElseIf CatalogoTipoCuenta <> "" Then
            BuscaCuentas(CatalogoTipoCuenta)
        End If

    End Sub
    Private Sub cmdAgregar_Click(sender As Object, e As System.EventArgs) Handles cmdAgregar.Click
        ' Accounts flagged "NO" cannot be added by hand. Every other value, including the empty
        ' one, goes through validation.
        Select Case strEditablepoliza
            Case "NO"
                MsgBox("No puede Capturar estos rubros!")
                limpia_captura()
                Exit Sub
            Case Else
                ' Blank amounts count as zero. Both must be numeric and non-negative, and at least
                ' one must be nonzero.
                If txtDebe.Text = "" Then
                    txtDebe.Text = "0"
                End If
                If txtHaber.Text = "" Then
                    txtHaber.Text = "0"
                End If
                If IsNumeric(txtDebe.Text) = False Then
                    MsgBox("La Cantidad Debe no es numerica!")
                    txtDebe.Focus()
                    Exit Sub
                End If
                If IsNumeric(txtHaber.Text) = False Then
                    MsgBox("La Cantidad Haber no es numerica!")
                    txtHaber.Focus()
                    Exit Sub
                End If
                If txtHaber.Text < 0 Or txtDebe.Text < 0 Then
                    MsgBox("No pueden ser negatos el Haber y/o Debe!")
                    txtHaber.Focus()
                    Exit Sub
                End If
                If txtHaber.Text = 0 And txtDebe.Text = 0 Then
                    MsgBox("No pueden ser (0) el Haber y Debe!")
                    txtHaber.Focus()
                    Exit Sub
                End If
                ' Manual lines are allowed only after a poliza has been loaded or generated into
                ' the grid.
                If dgResultados.RowCount <= 0 Then
                    MsgBox("Favor de Procesar antes de Capturar información")
                    Exit Sub
                End If
                llenar_dataGrid(dgResultados)
                limpia_captura()
                verifica_sumatorias()
        End Select
    End Sub
    Public Sub llenar_dataGrid(ByVal dg As DataGridView)
        Try

            ' The manual line keeps the account's editable flag so it can be reopened later.
            ' Period, poliza, date and partida are placeholders set to "0".
            dataRow = dt.NewRow

            dataRow("strEditablePoliza") = strEditablepoliza
            dataRow("intPeriodo") = "0"
            dataRow("strPoliza") = "0"
            dataRow("dtmFecha") = "0"
            dataRow("intPartida") = "0"
            dataRow("intTipoCuenta") = txtIDCuenta.Text
            dataRow("CUENTA") = txtCuenta.Text
            dataRow("DESCRIPCION") = txtDescripcion.Text
            dataRow("REFERENCIA") = txtReferencia.Text
            dataRow("DEBE") = FormatNumber(txtDebe.Text, 2)
            dataRow("HABER") = FormatNumber(txtHaber.Text, 2)
            dt.Rows.Add(dataRow)
            dg.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub
    Private Sub dgResultados_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgResultados.CellContentClick
        ' Clicking an editable line moves its values back into the capture fields and deletes it
        ' from the table. Adding it again replaces it.
        fila = dgResultados.CurrentCell.RowIndex

        ' A disabled Agregar button means bloqueo_objetos locked the poliza as transmitted.
        If cmdAgregar.Enabled = False Then
            MsgBox("La poliza ya esta transmitida, no se puede editar!")
            Exit Sub
        End If
        ' This local variable shadows the field, so the field keeps whatever the last account
        ' lookup set.
        Dim strEditablepoliza As String = dgResultados.Rows(fila).Cells("strEditablePoliza").Value.ToString
        Select Case strEditablepoliza
            Case "NO"
                MsgBox("No puede editar estos rubros!")
            Case Else
                txtIDCuenta.Text = dgResultados.Rows(fila).Cells("intTipoCuenta").Value.ToString
                txtCuenta.Text = dgResultados.Rows(fila).Cells("CUENTA").Value.ToString
                txtDescripcion.Text = dgResultados.Rows(fila).Cells("DESCRIPCION").Value.ToString
                txtReferencia.Text = dgResultados.Rows(fila).Cells("REFERENCIA").Value.ToString
                txtDebe.Text = dgResultados.Rows(fila).Cells("DEBE").Value.ToString
                txtHaber.Text = dgResultados.Rows(fila).Cells("HABER").Value.ToString
                CType(dgResultados.Rows(fila).DataBoundItem, DataRowView).Delete()
                verifica_sumatorias()
                txtIDCuenta.Focus()
        End Select
    End Sub
    Public Sub verifica_sumatorias()
        ' Totals are accumulated through the text boxes. Adding a Double to the text converts the
        ' result back to text. For example, DEBE rows 100.00 and 50.50 give 150.50. The difference
        ' is Haber minus Debe.
        txtSumaDebe.Text = "0.00"
        txtSumaHaber.Text = "0.00"
        txtDiferencia.Text = "0.00"
        For Each m As DataGridViewRow In dgResultados.Rows
            txtSumaDebe.Text = txtSumaDebe.Text + CDbl(m.Cells("DEBE").Value)
            txtSumaHaber.Text = txtSumaHaber.Text + CDbl(m.Cells("HABER").Value)
        Next
        txtSumaDebe.Text = FormatNumber(txtSumaDebe.Text, 2)
        txtSumaHaber.Text = FormatNumber(txtSumaHaber.Text, 2)
        txtDiferencia.Text = FormatNumber(txtSumaHaber.Text - txtSumaDebe.Text, 2)
    End Sub
    Private Sub limpia_captura()
        txtCuenta.Text = ""
        txtDebe.Text = ""
        txtDescripcion.Text = ""
        txtHaber.Text = ""
        txtIDCuenta.Text = ""
        txtReferencia.Text = ""
        txtIDCuenta.Text = ""
        ' Both amount boxes stay disabled until an account lookup enables the side it allows.
        txtHaber.Enabled = False
        txtDebe.Enabled = False
        strEditablepoliza = ""
        txtIDCuenta.Focus()
    End Sub
    Private Sub dtFecha_ValueChanged(sender As Object, e As System.EventArgs) Handles dtFecha.ValueChanged
        ' Future dates are replaced by the current moment. Setting Value raises this event again,
        ' but that call passes the check.
        If dtFecha.Value > Now Then
            MsgBox("La fecha de poliza no puede ser mayor al dia de hoy!")
            dtFecha.Value = Now
        Else
        End If
    End Sub
    Private Sub cboEstacionesPoliza_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cboEstacionesPoliza.SelectedValueChanged
        ' The station change reprocesses only when this comparison holds. reprocesar turns
        ' processing errors into a message.
        If Pantalla_Cargada = "Polizas" Then
            reprocesar()
        End If
    End Sub
    Public Sub reprocesar()
        Try
            procesar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub Calendario()
        ' Station, type and name are handed to frmCalendario through globals. The calendar is
        ' shown only after the wait dialog returns OK; termino closes that dialog when the
        ' calendar raises Termino.
        Noes = cboEstacionesPoliza.SelectedValue


        If rdVentaPiso.Checked = True Then
            TipoPol = " PI"
        End If
        If rdVentaVales.Checked = True Then
            TipoPol = " PV"
        End If
        NameEstacion = cboEstacionesPoliza.Text
        frmEspera.Texto = "Procesando información"

        Dim frm As New frmCalendario

        AddHandler frm.Termino, AddressOf termino

        If frmEspera.ShowDialog() = Windows.Forms.DialogResult.OK Then
            frm.ShowDialog()
        End If
    End Sub
    Private Sub termino()
        frmEspera.Cerrar()
    End Sub

    Public Sub Depositos()
        ' Like Transacciones and A30, sets the shared station and date globals before opening the
        ' modal form that reads them.
        Noes = cboEstacionesPoliza.SelectedValue
        NameEstacion = cboEstacionesPoliza.Text
        fechaPoliza = FormatDateTime(dtFecha.Value, DateFormat.ShortDate)
        Dim dep As New frmDepositos
        dep.ShowDialog()
    End Sub
    Public Sub Transacciones()
        Noes = cboEstacionesPoliza.SelectedValue
        fechaPoliza = FormatDateTime(dtFecha.Value, DateFormat.ShortDate)
        Nombre_Estacion = cboEstacionesPoliza.Text
        Dim Tran As New frmTransacciones
        Tran.ShowDialog()
    End Sub
    Public Sub A30()
        Noes = cboEstacionesPoliza.SelectedValue
        fechaPoliza = FormatDateTime(dtFecha.Value, DateFormat.ShortDate)
        Nombre_Estacion = cboEstacionesPoliza.Text
        Dim frmA30 As New frmA30
        frmA30.ShowDialog()
    End Sub
#End Region
End Class
