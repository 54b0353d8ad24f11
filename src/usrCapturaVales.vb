''' <summary>
''' A user control for one station and date: it queries that date's redemption report, accepts
''' scanned voucher codes, validates each code in the background, and then submits the consumption.
''' Button1_Click runs bwConsulta behind the modal wait form frmW. It opens scanning by setting
''' ConsultaVale only when the query succeeded and Poliza_Transmitida returned no entry. Each
''' accepted scan adds a ctrVale to FlowLayoutPanel1 and an entry to ListaVales. IniciaValidacion
''' then starts a chain in which bwConsume1 and bwConsume2 take turns validating one Pendiente
''' control through the shared ValeValidando field. ConsumirVales_nueva_version submits through
''' bwDevenga, and every user-facing message goes out through the Mensaje event.
''' </summary>
Public Class usrCapturaVales
    Public Event Mensaje(ByVal msg As String)
    ''' <summary>
    ''' Gate checked by txtNoVale_KeyDown. Only Button1_Click sets it True; limpiar and a date
    ''' change set it back to False.
    ''' </summary>
    Dim ConsultaVale As Boolean
    ''' <summary>
    ''' Kept as Double and shown with two decimals, so a count of 3 is displayed as "3.00".
    ''' </summary>
    Dim numero_vales As Double
    Dim monto_vales As Double
    ''' <summary>
    ''' Taken from cboEstaciones when the query runs. Validation and consumption use this value, not
    ''' the combo box's current selection.
    ''' </summary>
    Dim NoEstacion As Integer
    Public Property PermisoManual As Boolean
    ''' <summary>
    ''' Stays Nothing until bwConsulta fills it. Button1_Click resets it before every query.
    ''' </summary>
    Dim polizas() As wsCreditos.clsPolizasEncabezado
    ''' <summary>
    ''' One wait form is reused for both the query and the consumption. It is shown modally and
    ''' closed by the matching worker's completion handler.
    ''' </summary>
    Dim frmW As New Tools.frmWait
    ''' <summary>
    ''' Assigned from a "yyyy-MM-dd" string, so any time of day in dtFecha is dropped before it
    ''' reaches the web service.
    ''' </summary>
    Dim Fecha_Consumo As Date
    ''' <summary>
    ''' Holds one entry per distinct scanned code and is used to reject duplicates. Its Estatus is
    ''' overwritten with each validation result.
    ''' </summary>
    Public ListaVales As New List(Of ValesLeidos)
    ''' <summary>
    ''' A value type, so updating a list element means replacing the whole element, as the
    ''' completion handlers do with ListaVales(i) = ValeValidando.
    ''' </summary>
    Public Structure ValesLeidos
        Dim Vale As String
        Dim Estatus As Integer
    End Structure
    ''' <summary>
    ''' The single voucher currently being validated, shared between the UI thread and whichever
    ''' worker is running. A Vale of 0 (stored as the text "0") is the sentinel for "nothing
    ''' selected".
    ''' </summary>
    Private ValeValidando As ValesLeidos
    ''' <summary>
    ''' Keeps IniciaValidacion from starting a second chain. While a worker runs, the IsBusy check
    ''' in IniciaValidacion blocks as well.
    ''' </summary>
    Private ValidacionActiva As Boolean = False
    Private ErrorConsumo As Boolean
    Private ErrorConsulta As Boolean

#Region "Inicio"
    ''' <summary>
    ''' Rebuilds the shared table's columns and binds the grid to it. It must run before llena_grid,
    ''' because Reporte_BajaVales writes these exact column names.
    ''' </summary>
    Public Sub EstadoInicio4()
        Variables.dtBajaVales.Columns.Clear()
        With Variables.dtBajaVales.Columns
            .Add("Estacion")
            .Add("Emitido_en")
            .Add("Folio")
            .Add("Valor")
            .Add("Devengado_por")
            .Add("Fecha_Devengada")
            .Add("Estatus")
        End With
        dgResultados.DataSource = Variables.dtBajaVales
        dgResultados.Columns("Estacion").Width = 250
        dgResultados.Columns("Emitido_en").Width = 250
        dgResultados.Columns("Folio").Width = 80
        dgResultados.Columns("Valor").Width = 80
        dgResultados.Columns("Devengado_por").Width = 80
        dgResultados.Columns("Fecha_Devengada").Width = 80
        dgResultados.Columns("Estatus").Width = 250
        dgResultados.Columns("Folio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgResultados.Columns("Valor").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        limpiar()
    End Sub
    Private Sub limpiar()
        ConsultaVale = False
        ' The net effect is that the checkbox is visible exactly when PermisoManual is True.
        chkCapturaManual.Visible = False
        chkCapturaManual.Visible = PermisoManual
        chkCapturaManual.Checked = False
        numero_vales = 0
        monto_vales = 0
        txtNoVale.Text = ""
        lblEstado.Text = ""
        lblValesBajas.Text = "Vales registrados: " & FormatNumber(numero_vales, 2)
        lblMonto.Text = "Sumatoria de Montos: " & FormatNumber(monto_vales, 2)
        Variables.dtBajaVales.Rows.Clear()
        FlowLayoutPanel1.Controls.Clear()
        ListaVales.Clear()
        Button1.Focus()
    End Sub
    ''' <summary>
    ''' Returns True as soon as polizas holds any element; the loop exits after the first one. If
    ''' the For Each throws, the exception text is shown and the function returns False.
    ''' </summary>
    Public Function consulta_poliza_capturada() As Boolean
        Dim esta_capturado As Boolean = False
        lblPolizaTransmitida.Text = ""
        lblPolizaTransmitida.Visible = False
        Try
            For Each poli As wsCreditos.clsPolizasEncabezado In polizas
                lblPolizaTransmitida.Text = "Poliza Transmitida!"
                lblPolizaTransmitida.Visible = True
                esta_capturado = True
                Exit For
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Return esta_capturado
    End Function
    Sub Reporte()
        llena_grid()
    End Sub
#End Region

#Region "Actualizar"
    Public Sub ConsumirVales_nueva_version()
        ' Consuming is refused while any control is still Pendiente or Validando, so the totals
        ' match the validated vouchers.
        If FlowLayoutPanel1.Controls.Count > 0 Then
            For Each ctr As ctrVale In FlowLayoutPanel1.Controls
                If ctr.Estatus = ctrVale.EstatusControl.Pendiente Or ctr.Estatus = ctrVale.EstatusControl.Validando Then
                    RaiseEvent Mensaje("Por Favor espere a que se validen todos los vales")
                    Exit Sub
                End If
            Next
            Fecha_Consumo = Format(dtFecha.Value, "yyyy-MM-dd")
            frmW.Texto = "Consumiendo..."
            ' Starting the worker before ShowDialog still works, because RunWorkerCompleted is
            ' delivered through the UI message loop, and that loop only runs once the dialog is
            ' pumping messages.
            bwDevenga.RunWorkerAsync()
            ' ShowDialog blocks until bwDevenga's completion closes the wait form. The message is
            ' raised only on an OK result without a consumption error.
            If frmW.ShowDialog = DialogResult.OK AndAlso Not ErrorConsumo Then
                RaiseEvent Mensaje("Proceso Completo!!!")
            End If
        Else
            RaiseEvent Mensaje("Capture primero algun vale!!!")
        End If
    End Sub
#End Region

#Region "Funciones"
    ''' <summary>
    ''' Copies Variables.reporte_baja_vales into the shared table and recounts the totals. For
    ''' example, two records with intValor 100 and 50 give numero_vales 2 and monto_vales 150. Valor
    ''' is stored as text such as "$ 100.00", so the grid column cannot be summed numerically.
    ''' </summary>
    Private Sub Reporte_BajaVales(ByVal Estacion As String, ByVal Fecha As Date)
        Try
            numero_vales = 0
            monto_vales = 0
            Dim row As DataRow
            ' When a query failed, reporte_baja_vales is Nothing and this loop throws straight
            ' into the catch below.
            For Each info As wsCreditos.clsBajaVales In Variables.reporte_baja_vales
                row = Variables.dtBajaVales.NewRow
                row("Estacion") = info.Estacion
                row("Emitido_en") = info.EstacionOrigen
                row("Folio") = info.dblFolio
                row("Valor") = "$ " & FormatNumber(info.intValor, 2)
                row("Devengado_por") = info.strUsuarioAlta
                row("Fecha_Devengada") = info.datFechaAlta
                row("Estatus") = info.intEstatus
                numero_vales += 1
                monto_vales += info.intValor
                Variables.dtBajaVales.Rows.Add(row)
            Next
            ' An exception while filling is reported (a failed query has reported its own). Rows
            ' already added stay in the table, and the counters keep their partial totals.
            lblMonto.Text = FormatNumber(monto_vales, 2)
        Catch ex As Exception
            If Variables.reporte_baja_vales IsNot Nothing Then RaiseEvent Mensaje(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the rows first so a repeated query does not duplicate them. It then replaces the bare
    ''' amount that Reporte_BajaVales wrote into lblMonto with the labelled text. Later Correcto
    ''' validations add on top of these report totals.
    ''' </summary>
    Public Sub llena_grid()
        Variables.dtBajaVales.Rows.Clear()
        Reporte_BajaVales(cboEstaciones.SelectedValue, dtFecha.Value.ToShortDateString)
        lblValesBajas.Text = "Vales registrados: " & FormatNumber(numero_vales, 2)
        lblMonto.Text = "Sumatoria de Montos: " & FormatNumber(monto_vales, 2)
        ' Resets every row's text colour to black after each refill.
        For Each row As DataGridViewRow In dgResultados.Rows
            row.DefaultCellStyle.ForeColor = Color.Black
        Next
    End Sub
#End Region

#Region "Eventos"
    ''' <summary>
    ''' Scans and totals belong to the previously queried date, so changing the date discards them
    ''' and forces a new query before scanning.
    ''' </summary>
    Private Sub dtFecha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtFecha.ValueChanged
        FlowLayoutPanel1.Controls.Clear()
        ListaVales.Clear()
        Variables.dtBajaVales.Rows.Clear()
        numero_vales = 0
        monto_vales = 0
        lblValesBajas.Text = "Vales registrados: " & FormatNumber(numero_vales, 2)
        lblMonto.Text = "Sumatoria de Montos: " & FormatNumber(monto_vales, 2)
        ConsultaVale = False
    End Sub
    Private Sub lblValesBajas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblValesBajas.Click
        Variables.formulario_origen = "Denominaciones_Vales"
        Dim frm As New frmCatalogo
        frm.ShowDialog()
    End Sub

#Region "Consultar"
    ''' <summary>
    ''' Clearing polizas and the report first means a failed query cannot leave the previous date's
    ''' data behind.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        NoEstacion = cboEstaciones.SelectedValue
        Fecha_Consumo = Format(dtFecha.Value, "yyyy-MM-dd")
        polizas = Nothing
        Variables.reporte_baja_vales = Nothing
        frmW.Texto = "Consultando..."
        bwConsulta.RunWorkerAsync()
        If frmW.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' A transmitted entry leaves ConsultaVale False, and txtNoVale_KeyDown then refuses
            ' every scan for this date.
            If ErrorConsulta Then
                ConsultaVale = False
            ElseIf consulta_poliza_capturada() Then
                RaiseEvent Mensaje("Ya existe una poliza capturada no puede capturar mas vales en esta fecha")
                ConsultaVale = False
            Else
                ConsultaVale = True
            End If
            ' Runs even when the query failed. In that case Reporte_BajaVales finds no report and
            ' the grid stays empty.
            llena_grid()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Codes shorter than 18 characters are rejected. With manual capture on, an 18-character code
    ''' gets its check digit appended. A 19-character code gets "0" inserted before its last
    ''' character, so 18 digits plus "7" become 18 digits plus "07". Longer codes are kept as typed.
    ''' </summary>
    Private Sub txtNoVale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNoVale.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Not ConsultaVale Then
                RaiseEvent Mensaje("Primero consulte la fecha en la que quiere agregar estos vales")
                Exit Sub
            End If
            If txtNoVale.Text.Length >= 18 Then
                If txtNoVale.Text.Length = 18 Then
                    If chkCapturaManual.Checked Then
                        ' PadLeft(2, "0") turns a one-character check digit such as "7" into "07",
                        ' which brings the code to 20 characters.
                        txtNoVale.Text = txtNoVale.Text & Variables.wsVale.DigitoVerificador(txtNoVale.Text).PadLeft(2, "0")
                    Else
                        RaiseEvent Mensaje("Cantidad de Digitos del Vale Incorrecto")
                        Exit Sub
                    End If
                End If
                If txtNoVale.Text.Length = 19 Then
                    txtNoVale.Text = txtNoVale.Text.Substring(0, 18) & "0" & txtNoVale.Text.Substring(18, 1)
                End If
                ' A duplicate code adds nothing, but the code after this block still runs:
                ' validation is nudged and the textbox is cleared.
                If Not ListaVales.Exists(Function(v) v.Vale = txtNoVale.Text) Then
                    ListaVales.Add(New ValesLeidos() With {.Vale = txtNoVale.Text, .Estatus = ctrVale.EstatusControl.Pendiente})
                    Dim ctrIngresado As New ctrVale(txtNoVale.Text)
                    ctrIngresado.Estatus = ctrVale.EstatusControl.Pendiente
                    FlowLayoutPanel1.Controls.Add(ctrIngresado)
                    FlowLayoutPanel1.ScrollControlIntoView(ctrIngresado)
                End If
            Else
                RaiseEvent Mensaje("Cantidad de Digitos del Vale Incorrecto")
                Exit Sub
            End If
            IniciaValidacion()
            txtNoVale.Text = ""
            txtNoVale.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Picks the first Pendiente control, marks it Validando and starts bwConsume1. It does nothing
    ''' if either worker is busy or a chain is already active.
    ''' </summary>
    Private Sub IniciaValidacion()
        If bwConsume1.IsBusy Or bwConsume2.IsBusy Then
            Exit Sub
        End If
        If Not ValidacionActiva Then
            ValidacionActiva = True
            ValeValidando = New ValesLeidos() With {.Vale = 0}
            For Each ctr As ctrVale In FlowLayoutPanel1.Controls
                If ctr.Estatus = ctrVale.EstatusControl.Pendiente Then
                    ValeValidando = New ValesLeidos() With {.Vale = ctr.Vale, .Estatus = ctr.Estatus}
                    ctr.Estatus = ctrVale.EstatusControl.Validando
                    Exit For
                End If
            Next
            bwConsume1.RunWorkerAsync()
        End If
    End Sub

#Region "BackgroundWorkers"
    ''' <summary>
    ''' Runs off the UI thread and only writes ValeValidando.Estatus. The UI thread reads that field
    ''' in the completion handler.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwConsume1.DoWork
        ValeValidando.Estatus = Variables.wsVale.ValidaVale_V3(ValeValidando.Vale, NoEstacion, "Estacion", Fecha_Consumo)
    End Sub
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwConsume2.DoWork
        ValeValidando.Estatus = Variables.wsVale.ValidaVale_V3(ValeValidando.Vale, NoEstacion, "Estacion", Fecha_Consumo)
    End Sub
    ''' <summary>
    ''' The two workers alternate. Each completion records the result, marks the next pending
    ''' control as Validando and starts the other worker, until none are pending or a call fails.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwConsume1.RunWorkerCompleted
        ' If DoWork threw, Estatus still holds the Pendiente captured at selection time. The
        ' control therefore goes back to Pendiente, and a later call to IniciaValidacion can pick
        ' it up again.
        For Each ctr As ctrVale In FlowLayoutPanel1.Controls
            If ctr.Vale = ValeValidando.Vale Then
                ctr.Estatus = ValeValidando.Estatus
                ' Only Correcto adds the voucher's value and count to the totals.
                If ValeValidando.Estatus = ctrVale.EstatusControl.Correcto Then
                    ' Adds ctr.Valor, the control's own value, to the running amount for each
                    ' Correcto result.
                    monto_vales += ctr.Valor
                    numero_vales += 1
                End If
            End If
        Next
        ' Mirrors the result into ListaVales so the list matches the control.
        For i As Integer = 0 To ListaVales.Count - 1
            If ListaVales(i).Vale = ValeValidando.Vale Then
                ListaVales(i) = ValeValidando
                Exit For
            End If
        Next
        ' An error ends the chain. Clearing ValidacionActiva lets the next Enter press restart it.
        If e.Error IsNot Nothing Then
            RaiseEvent Mensaje(e.Error.Message)
            ValidacionActiva = False
            Exit Sub
        End If
        ' Resets to the sentinel, so if no Pendiente control remains, no worker is started below.
        ValeValidando = New ValesLeidos() With {.Vale = 0}
        For Each ctr As ctrVale In FlowLayoutPanel1.Controls
            If ctr.Estatus = ctrVale.EstatusControl.Pendiente Then
                ValeValidando = New ValesLeidos() With {.Vale = ctr.Vale, .Estatus = ctr.Estatus}
                ctr.Estatus = ctrVale.EstatusControl.Validando
                Exit For
            End If
        Next
        ValidacionActiva = False
        ' Hands the next voucher to the other worker, so the two workers alternate.
        If ValeValidando.Vale <> 0 Then bwConsume2.RunWorkerAsync()
        lblValesBajas.Text = "Vales registrados: " & FormatNumber(numero_vales, 2)
        lblMonto.Text = "Sumatoria de Montos: " & FormatNumber(monto_vales, 2)
    End Sub
    ''' <summary>
    ''' Does the same as the bwConsume1 handler with the roles swapped: it records the result and
    ''' then starts bwConsume1 for the next Pendiente control.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwConsume2.RunWorkerCompleted
        For Each ctr As ctrVale In FlowLayoutPanel1.Controls
            If ctr.Vale = ValeValidando.Vale Then
                ctr.Estatus = ValeValidando.Estatus
                If ValeValidando.Estatus = ctrVale.EstatusControl.Correcto Then
                    monto_vales += ctr.Valor
                    numero_vales += 1
                End If
            End If
        Next
        For i As Integer = 0 To ListaVales.Count - 1
            If ListaVales(i).Vale = ValeValidando.Vale Then
                ListaVales(i) = ValeValidando
                Exit For
            End If
        Next
        If e.Error IsNot Nothing Then
            RaiseEvent Mensaje(e.Error.Message)
            ValidacionActiva = False
            Exit Sub
        End If
        ValeValidando = New ValesLeidos() With {.Vale = 0}
        For Each ctr As ctrVale In FlowLayoutPanel1.Controls
            If ctr.Estatus = ctrVale.EstatusControl.Pendiente Then
                ValeValidando = New ValesLeidos() With {.Vale = ctr.Vale, .Estatus = ctr.Estatus}
                ctr.Estatus = ctrVale.EstatusControl.Validando
                Exit For
            End If
        Next
        ValidacionActiva = False
        If ValeValidando.Vale <> 0 Then bwConsume1.RunWorkerAsync()
        lblValesBajas.Text = "Vales registrados: " & FormatNumber(numero_vales, 2)
        lblMonto.Text = "Sumatoria de Montos: " & FormatNumber(monto_vales, 2)
    End Sub
    Private Sub bwDevenga_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwDevenga.DoWork
        ' Sends only the station and the date; no voucher list is passed from this control.
        Variables.wsVale.ConsumeVale(NoEstacion, Fecha_Consumo)
    End Sub
    Private Sub bwDevenga_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwDevenga.RunWorkerCompleted
        ' Set before Cerrar, so the value is already current when ShowDialog returns in
        ' ConsumirVales_nueva_version.
        ErrorConsumo = e.Error IsNot Nothing
        frmW.Cerrar()
        If ErrorConsumo Then RaiseEvent Mensaje(e.Error.Message)
    End Sub
    Private Sub bwConsulta_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwConsulta.DoWork
        ' Builds the period text from a two-digit month and an unpadded day, so 5 March becomes
        ' "03 PI5".
        polizas = Variables.wsCre.Poliza_Transmitida(NoEstacion, CStr(Fecha_Consumo.Month).PadLeft(2, "0") & " PI" & CStr(Fecha_Consumo.Day), Fecha_Consumo.Year, 0, 0)
        ' Runs only if the previous call did not throw; otherwise the report stays Nothing.
        Variables.reporte_baja_vales = Variables.wsCre.Consulta_BajaVales(NoEstacion, Fecha_Consumo)
    End Sub
    Private Sub bwConsulta_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwConsulta.RunWorkerCompleted
        ' Set before the wait form closes, because Button1_Click reads it as soon as ShowDialog
        ' returns.
        ErrorConsulta = e.Error IsNot Nothing
        frmW.Cerrar()
        If ErrorConsulta Then RaiseEvent Mensaje(e.Error.Message)
    End Sub
#End Region
#End Region

End Class
