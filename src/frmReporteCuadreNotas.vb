''' <summary>
''' Builds a monthly notes-reconciliation report for one station and shows it in an RG report
''' viewer. On load, the form fills the station list from the web service and the year and month
''' lists, and preselects the previous month. The menu's "Generar" button validates the station and
''' then runs Imprimir, which picks one of three report layouts and service queries from the check
''' boxes, inserts a header row and hands the table to the viewer. A second path opens an RG search
''' window for clients and runs its query on a BackgroundWorker that shares the filter text and
''' result table through fields. The check boxes interlock, so the differences option clears
''' polizas, locks the panels and unlocks the day field.
''' </summary>
Public Class frmReporteCuadreNotas
    Private frmReporte As New RG.Reports.frmViewer
    Private WithEvents VentanaBusqueda As RG.Controls.frmBuscar

    Private Busqueda As New Busqueda
    ''' <summary>
    ''' Chooses which search branch runs; only the value 1 (client search by name) does any work,
    ''' and btnBuscar_Click sets it before the window opens.
    ''' </summary>
    Private _TipoBusqueda As Integer
    ''' <summary>
    ''' Filter text that the search window's event writes on the UI thread and the background worker
    ''' reads.
    ''' </summary>
    Private _TextoVentanaBusqueda As String
    ''' <summary>
    ''' Result table that DoWork fills and RunWorkerCompleted hands to the search window.
    ''' </summary>
    Private dtVentanaBusqueda As DataTable

#Region "variables"
    Dim RFCCliente As String
#End Region

#Region "Funciones"
    Private Sub frmReporteCuadreNotas_Load(sender As Object, e As System.EventArgs) Handles Me.Load


        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Cuadre de Notas"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Transparente
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco

        BarraMenu.AgregarBoton("Generar", Nothing, Nothing)


        Dim Dt As New DataTable
        Dt = Estaciones()

        ' ID holds the station number, which Validar compares to 0 and Imprimir prefixes with
        ' "ES".
        cboEstacion.DisplayMember = "NOMBRE"
        cboEstacion.ValueMember = "ID"
        cboEstacion.DataSource = Dt

        ' Items are Integers, so selecting Date.Now.Year, an Integer, matches an existing item for
        ' any year from 2010 to 2050.
        For i = 2010 To 2050
            cboAnio.Items.Add(i)
        Next
        cboAnio.SelectedItem = Date.Now.Year

        ' The order must stay January to December, because Imprimir sends SelectedIndex + 1 as the
        ' month number.
        cboMes.Items.Add("1.Enero")
        cboMes.Items.Add("2.Febrero")
        cboMes.Items.Add("3.Marzo")
        cboMes.Items.Add("4.Abril")
        cboMes.Items.Add("5.Mayo")
        cboMes.Items.Add("6.Junio")
        cboMes.Items.Add("7.Julio")
        cboMes.Items.Add("8.Agosto")
        cboMes.Items.Add("9.Septiembre")
        cboMes.Items.Add("10.Octubre")
        cboMes.Items.Add("11.Noviembre")
        cboMes.Items.Add("12.Diciembre")
        ' Preselects the previous month: in March (3) index 1 is "2.Febrero". In January that is
        ' December of last year.
        If Date.Now.Month = 1 Then
            cboAnio.SelectedItem = Date.Now.Year - 1
            cboMes.SelectedIndex = 11
        Else
            cboMes.SelectedIndex = Date.Now.Month - 2
        End If

        AgregaBindings()
    End Sub

    ''' <summary>
    ''' Builds a two-column table with one row per station that the web service returns for the
    ''' session user; columns added by name only are String columns.
    ''' </summary>
    Function Estaciones() As DataTable

        Dim dt As New DataTable
        Dt.Columns.Add("ID")
        Dt.Columns.Add("NOMBRE")

        Dim dr As DataRow

        For Each Estacion As wsFactura.Estacion In Variables.ws.ListaEstaciones_Desktop(Variables.usuario_session)

            dr = Dt.NewRow
            dr("ID") = Estacion.NoEstacion
            dr("NOMBRE") = Estacion.NombreEstacion
            Dt.Rows.Add(dr)

        Next

        Return Dt

    End Function

 
    Private Sub AgregaBindings()

    End Sub

    ''' <summary>
    ''' "Generar" runs only after Validar passes; other button names are ignored.
    ''' </summary>
    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton

        Select Case Nombre

            Case "Generar" : If Validar() Then generar_reporte()

        End Select

    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub frmReporteComisionVales_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' Generating the report only calls Imprimir.
    ''' </summary>
    Private Sub generar_reporte()

        Imprimir()


    End Sub

    Sub Imprimir()

        Dim Tabla As DataTable = Nothing
        Dim IdEstacion As String
        Dim Fechas As CalculoFechas

        Dim TipoNotas As Integer = 0
        Fechas = New CalculoFechas

        ' A new PrinterSettings holds the default printer, and that printer's name is passed to
        ' the viewer.
        Dim Print As New Printing.PrinterSettings
        Dim Impresora = Print.PrinterName
        Dim PaperSize As New RG.Reports.Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)

        ' A fresh viewer is created on each run, so no data from an earlier report carries over.
        frmReporte = New RG.Reports.frmViewer

        ' Each checked radio button overwrites the code, so the last matching check wins; rbTodo
        ' leaves it at 0.
        If rbTodo.Checked Then TipoNotas = 0
        If rbTelvaRex.Checked Then TipoNotas = 6
        If rbDebito.Checked Then TipoNotas = 8
        If rbFilial.Checked Then TipoNotas = 12

        IdEstacion = ""
        IdEstacion = cboEstacion.SelectedValue

        ' Only stations 577 and 410 get a leading zero, so 577 is sent as "ES0577" and any other
        ' station, such as 123, as "ES123".
        If cboEstacion.SelectedValue = "577" Or cboEstacion.SelectedValue = "410" Then
            IdEstacion = "0" & cboEstacion.SelectedValue
        End If


        Try

            With frmReporte
                .Maximizado = True
                .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Consulta

                .Impresora = Impresora

                ' Differences takes priority over polizas. Only the differences query gets the
                ' typed day in place of the notes-type code.
                If chNotasDiferencia.Checked Then

                    .PathReporte = My.Settings.ReportesPoliza & "rptCuadreNotasDiferencias.rdlc"
                    Tabla = ConvertToDataTable(wsReport.qrySIO_REP_CuadreFennoniaDiferencias(CInt(cboAnio.SelectedItem), cboMes.SelectedIndex + 1, txtDia.Text, "ES" & IdEstacion))

                ElseIf chIncluirPolizas.Checked Then

                    .PathReporte = My.Settings.ReportesPoliza & "rptCuadreNotasPoliza.rdlc"
                    Tabla = ConvertToDataTable(wsReport.qrySIO_REP_CuadreTelvarexPoliza(CInt(cboAnio.SelectedItem), cboMes.SelectedIndex + 1, TipoNotas, "ES" & IdEstacion))
                Else

                    .PathReporte = My.Settings.ReportesPoliza & "rptCuadreNotas.rdlc"
                    Tabla = ConvertToDataTable(wsReport.qrySIO_REP_CuadreTelvarex(CInt(cboAnio.SelectedItem), cboMes.SelectedIndex + 1, TipoNotas, "ES" & IdEstacion))

                End If


                Tabla.TableName = "CuadreNotas"

                ' The returned table must have the Dia, FechaIni, FechaFin, NomEstacion and
                ' TipoNotas columns, or the assignments throw and the Catch below shows the error
                ' instead of the report.
                Dim Fila As DataRow = Tabla.NewRow()
                Fila("Dia") = 0
                ' The date text is built as day-month-year with day 5, for example "5-3-2024" for
                ' March 2024, and the result is formatted as dd-MM-yyyy.
                Fila("FechaIni") = Format(Fechas.FirstDayOfMonth("5-" & (cboMes.SelectedIndex + 1) & "-" & cboAnio.SelectedItem), "dd-MM-yyyy")
                Fila("FechaFin") = Format(Fechas.LastDayOfMonth("5-" & (cboMes.SelectedIndex + 1) & "-" & cboAnio.SelectedItem), "dd-MM-yyyy")
                Fila("NomEstacion") = cboEstacion.Text

                ' Filial and differences are checked after the other labels and overwrite them, so
                ' differences wins whenever it is on.
                If rbTodo.Checked Then

                    If chIncluirPolizas.Checked Then
                        Fila("TipoNotas") = "Todas (Incluye Poliza)"
                    Else
                        Fila("TipoNotas") = "Todas"
                    End If
                End If

                If rbTelvaRex.Checked Then

                    If chIncluirPolizas.Checked Then
                        Fila("TipoNotas") = "TelvaRex (Incluye Poliza)"
                    Else
                        Fila("TipoNotas") = "TelvaRex"
                    End If
                End If

                If rbDebito.Checked Then

                    If chIncluirPolizas.Checked Then
                        Fila("TipoNotas") = "Debito (Incluye Poliza)"
                    Else
                        Fila("TipoNotas") = "Debito"
                    End If
                End If

                If rbFilial.Checked Then Fila("TipoNotas") = "Filial"
                If chNotasDiferencia.Checked Then Fila("TipoNotas") = "Con diferencia"

                ' InsertAt(0) puts the header row, marked Dia 0, ahead of every data row.
                Tabla.Rows.InsertAt(Fila, 0)

                .Datos = Tabla

                .Iniciar(Nothing)
            End With

        Catch ex As Exception

            ' Any failure in the service call, the table or the viewer start ends here as a
            ' message box, and no report is shown.
            MessageBox.Show("Error: " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Passes only when the selected station value is not 0; otherwise it focuses the combo and
    ''' warns.
    ''' </summary>
    Private Function Validar() As Boolean

        If cboEstacion.SelectedValue <> 0 Then
            Return True
        Else
            cboEstacion.Focus()
            MessageBox.Show("Seleccione una estación.", "Faltan datos", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

    End Function

    ''' <summary>
    ''' Lets digits and control keys such as Backspace through; every other key is swallowed by
    ''' marking it handled.
    ''' </summary>
    Private Sub txtNoCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) = True Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        _TipoBusqueda = 1
        AbrirVentanaBusqueda()
    End Sub

#End Region

#Region "Funciones"

    ''' <summary>
    ''' Forcing rbTodo and disabling Filial while polizas is on keeps those two apart, which matches
    ''' Imprimir, where Filial has no poliza label.
    ''' </summary>
    Private Sub chIncluirPolizas_CheckedChanged(sender As Object, e As System.EventArgs) Handles chIncluirPolizas.CheckedChanged

        If chIncluirPolizas.Checked Then
            rbTodo.Checked = True
            rbFilial.Enabled = False
        Else
            rbFilial.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Unchecking polizas here also runs its handler, which re-enables Filial. Both branches clear
    ''' the day so an old value is not sent.
    ''' </summary>
    Private Sub chNotasDiferencia_CheckedChanged(sender As Object, e As System.EventArgs) Handles chNotasDiferencia.CheckedChanged
        If chNotasDiferencia.Checked Then
            chIncluirPolizas.Checked = False
            Panel1.Enabled = False
            Panel2.Enabled = False
            txtDia.ReadOnly = False
            txtDia.Text = ""
        Else
            Panel1.Enabled = True
            Panel2.Enabled = True
            txtDia.ReadOnly = True
            txtDia.Text = ""
        End If
    End Sub

    Private Sub txtDia_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDia.KeyPress

        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) = True Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub RefreshCampos(TipoBusqueda As Integer, ByRef txtID As TextBox, ByRef txtValue As TextBox, dt As DataTable)
        Select Case TipoBusqueda

            Case 0
            Case 1 'Obtener Todos los Clientes
                For Each dr As DataRow In dt.Rows
                    txtID.Text = dr("RFC")
                    txtValue.Text = dr("NOMBRE")
                Next
            Case 2
            Case Else
                txtID.Text = ""
                txtValue.Text = "Todos"

        End Select

    End Sub

    ''' <summary>
    ''' Runs on a worker thread. An exception is swallowed, so dtVentanaBusqueda keeps its previous
    ''' result.
    ''' </summary>
    Private Sub BackVentanaBusqueda_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackVentanaBusqueda.DoWork


        Try
            Select Case _TipoBusqueda
                Case 0
                Case 1
                    dtVentanaBusqueda = Tools.Tools.ConvertToDataTable(wsReport.qrySIO_Rep_ObtieneClientesEfectivo(_TextoVentanaBusqueda, ""))

                Case 2
            End Select
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Runs back on the UI thread, and the loading flag is cleared even if assigning the data
    ''' fails.
    ''' </summary>
    Private Sub BackVentanaBusqueda_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackVentanaBusqueda.RunWorkerCompleted
        Try
            VentanaBusqueda.Datos = dtVentanaBusqueda
        Catch ex As Exception

        End Try
        VentanaBusqueda.Cargando = False
    End Sub


    ''' <summary>
    ''' The filter text is stored first. A request that arrives while the worker is busy starts no
    ''' new search, so that text is used only on the next run.
    ''' </summary>
    Private Sub VentanaBusqueda_Buscar(Filtro As String, TipoBusqueda As Integer) Handles VentanaBusqueda.Buscar
        _TextoVentanaBusqueda = Filtro

        If Not BackVentanaBusqueda.IsBusy Then
            VentanaBusqueda.Cargando = True
            BackVentanaBusqueda.RunWorkerAsync()

        End If

    End Sub

    ''' <summary>
    ''' Creates a new search window on each call. For type 1 it filters by name, hides
    ''' intClienteUnico and returns the RFC field, and on OK that value goes to
    ''' Busqueda.BuscarClienteEfectivo. Any exception is ignored.
    ''' </summary>
    Private Sub AbrirVentanaBusqueda()

        Dim Lista As List(Of String)
        Dim dt As DataTable

        VentanaBusqueda = New RG.Controls.frmBuscar
        VentanaBusqueda.FiltroActivos = False

        Lista = New List(Of String)

        Select Case _TipoBusqueda
            Case 1
                Lista.Add("Nombre")
                VentanaBusqueda.Filtros = Lista
                VentanaBusqueda.Columna_Esconder = "intClienteUnico"
                VentanaBusqueda.Campo_Retorno = "RFC"
            Case 2

        End Select


        Try

            If VentanaBusqueda.ShowDialog = Windows.Forms.DialogResult.OK Then
                dt = Nothing
                Select Case _TipoBusqueda
                    Case 1
                        dt = Busqueda.BuscarClienteEfectivo(VentanaBusqueda.Valor).dt
                    Case 2

                End Select
            End If

        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
