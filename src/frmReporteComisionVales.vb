' A report form that collects a date range, a station and an optional client, asks a report web
' service for the vale-commission rows and hands them to a viewer form that renders an RDLC file.
' A client can be found by typing a number and pressing Enter, or through a modal search window
' (F8 or the search button). That window's search runs on a BackgroundWorker, so a new search
' request asked for mid-run waits in a pending flag. The "Generar" menu button runs Validar and
' then Imprimir.
Imports RG
Imports RG.Reports
Imports System.Drawing.Printing

Public Class frmReporteComisionVales
    ''' <summary>
    ''' Replaced by a new viewer on every Imprimir call.
    ''' </summary>
    Dim frmReporte As New frmViewer
    Private WithEvents VentanaBusqueda As RG.Controls.frmBuscar
    Dim Busqueda As New DalmeVel.Busqueda
    ''' <summary>
    ''' Chooses the branch in the search window's setup, its background query and RefreshCampos;
    ''' only 1 (cash client) does any work.
    ''' </summary>
    Private _TipoBusqueda As Integer
    Private _TextoVentanaBusqueda As String
    Private dtVentanaBusqueda As DataTable
    ''' <summary>
    ''' Set when a search request arrives while the worker is busy; RunWorkerCompleted reads it and
    ''' starts one more run.
    ''' </summary>
    Private _BusquedaPendiente As Boolean
    ''' <summary>
    ''' Not read or written anywhere in this class.
    ''' </summary>
    Private RFCCliente As String

#Region "Principal"

    Private Sub frmReporteComisionVales_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Comisión Vales"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Claro
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Negro
        BarraMenu.AgregarBoton("Generar", Nothing, Nothing)
        Dim dtestac As New DataTable
        ' The combo shows each station's name and hands back its number as a string in the ID
        ' column.
        dtestac = Estaciones()
        cboEstacion.DisplayMember = "NOMBRE"
        cboEstacion.ValueMember = "ID"
        cboEstacion.DataSource = dtestac

        txtNombreCliente.Text = "Todos"

        AgregaBindings()
    End Sub

    Public Function Estaciones() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        ' Fills the table from the station list the web service returns for the logged-in user; an
        ' empty list leaves a table with columns but no rows.
        For Each e As wsFactura.Estacion In Variables.ws.ListaEstaciones_Desktop(Variables.usuario_session)
            Dim dr As DataRow = dt.NewRow
            dr("ID") = e.NoEstacion
            dr("NOMBRE") = e.NombreEstacion
            dt.Rows.Add(dr)
        Next
        Return (dt)
    End Function

    Private Sub AgregaBindings()
        ' Both pickers show ISO dates, the same format Imprimir sends to the query.
        dtFechaFinal.Format = DateTimePickerFormat.Custom
        dtFechaInicial.Format = DateTimePickerFormat.Custom
        dtFechaInicial.CustomFormat = "yyyy-MM-dd"
        dtFechaFinal.CustomFormat = "yyyy-MM-dd"
    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Generar" Then
            If Validar() Then
                generar_reporte()
            End If
        End If
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        ' The form is both closed and disposed, so it cannot be shown again after the menu's close
        ' button.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub frmReporteComisionVales_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Close()
            Dispose()
        End If
    End Sub

#End Region

#Region "Validaciones"

    Private Sub generar_reporte()
        Imprimir()
    End Sub

    Public Sub Imprimir()
        Dim Printer As New PrinterSettings
        ' A new PrinterSettings starts on the system default printer, so the viewer is pointed at
        ' that printer.
        Dim Impresora As String = Printer.PrinterName
        Dim papelReporte As New Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
        frmReporte = New frmViewer
        Try
            With frmReporte
                .PathReporte = My.Settings.ReportesPoliza & "rptComisionVales.rdlc"
                .Maximizado = True
                .Tipo_Consulta = frmViewer.TipoConsulta.StoredProcedure
                .Impresora = Impresora
                ' The station goes to the service as "ES" plus its ID, so station 7 becomes "ES7";
                ' dates go as yyyy-MM-dd, and the client number as typed, "0" when Validar filled
                ' it in.
                Dim dt As DataTable = Variables.ConvertToDataTable(Variables.wsReport.qrySIO_Rep_ComisionVales(Format(dtFechaInicial.Value, "yyyy-MM-dd"),
                                                                                                              Format(dtFechaFinal.Value, "yyyy-MM-dd"),
                                                                                                              Me.txtNoCliente.Text,
                                                                                                              "ES" & Me.cboEstacion.SelectedValue))
                dt.TableName = "ComisionVales"
                ' The first row carries the report header (detail flag and dd-MM-yyyy dates,
                ' station name), so the returned table must already have these columns or the
                ' assignment throws and the catch shows it.
                Dim detailRow As DataRow = dt.NewRow
                detailRow("Detallado") = rbDetallado.Checked
                detailRow("FechaIni") = Format(dtFechaInicial.Value, "dd-MM-yyyy")
                detailRow("FechaFin") = Format(dtFechaFinal.Value, "dd-MM-yyyy")
                detailRow("NomEstacion") = Me.cboEstacion.Text
                dt.Rows.InsertAt(detailRow, 0)
                .Datos = dt
                .Iniciar(Nothing)
            End With
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    Private Function Validar() As Boolean
        ' An empty client number becomes "0" and passes at once, so in that case the station check
        ' below is not reached.
        If txtNoCliente.Text = "" Then
            txtNoCliente.Text = "0"
            txtNombreCliente.Text = "Todos"
            Return (True)
        End If
        ' Passes only when the selected station ID is nonzero.
        If Not Me.cboEstacion.SelectedValue <> 0 Then
            cboEstacion.Focus()
            MessageBox.Show("Seleccione una estación.", "Faltan datos", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return (False)
        Else
            Return (True)
        End If
    End Function

    Private Sub txtNoCliente_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtNoCliente.KeyDown
        Dim resp As Busqueda
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter asks for the client by the typed number; when found the boxes are filled
                ' and focus moves to the next control.
                resp = Busqueda.BuscarClienteEfectivo(txtNoCliente.Text)
                If resp.Exists Then
                    RefreshCampos(1, txtNoCliente, txtNombreCliente, resp.dt)
                    SendKeys.Send("{TAB}")
                Else
                    RefreshCampos(99, txtNoCliente, txtNombreCliente, resp.dt)
                    If resp.Mensaje <> "" Then MessageBox.Show(resp.Mensaje, "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Case Keys.F8
                _TipoBusqueda = 1
                AbrirVentanaBusqueda()
        End Select
    End Sub

    Private Sub txtNoCliente_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtNoCliente.KeyPress
        ' Only digits and control keys such as Backspace get into the client number box.
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub RefreshCampos(ByVal TipoBusqueda As Integer, ByRef txtID As System.Windows.Forms.TextBox, ByRef txtValue As System.Windows.Forms.TextBox, ByVal dt As System.Data.DataTable)
        Select Case TipoBusqueda
            Case 0
                'Nada, Null
            Case 1
                'Cliente Efectivo
                For Each row As DataRow In dt.Rows
                    ' The number box receives the client's RFC; with several rows, the values from
                    ' the last row stay.
                    txtID.Text = row("RFC")
                    txtValue.Text = row("NOMBRE")
                Next
            Case 2
            Case Else
                'Limpiar
                txtID.Text = ""
                txtValue.Text = "Todos"
        End Select
    End Sub

#End Region

#Region "Buscar"

    ''' <summary>
    ''' This runs on a worker thread and hands its result over through dtVentanaBusqueda. On an error
    ''' the table is emptied and the error is passed on to RunWorkerCompleted.
    ''' </summary>
    Private Sub BackVentanaBusqueda_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackVentanaBusqueda.DoWork
        Try
            Select Case _TipoBusqueda
                Case 0
                    'Nada, Null
                Case 1
                    'Cliente Efectivo
                    dtVentanaBusqueda = Tools.Tools.ConvertToDataTable(Variables.wsReport.qrySIO_Rep_ObtieneClientesEfectivo(_TextoVentanaBusqueda, ""))
                Case 2
            End Select
        Catch ex As Exception
            ' The table is rebuilt with its columns but no rows before the error is rethrown.
            If dtVentanaBusqueda IsNot Nothing Then dtVentanaBusqueda = dtVentanaBusqueda.Clone()
            Throw
        End Try

    End Sub

    Private Sub BackVentanaBusqueda_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackVentanaBusqueda.RunWorkerCompleted
        Try
            ' Even after an error the window is given the current table, and any failure in this
            ' step is swallowed so the loading flag below is still cleared.
            If e.Error IsNot Nothing Then MessageBox.Show("Error: " & e.Error.Message)
            VentanaBusqueda.Datos = dtVentanaBusqueda
        Catch ex As Exception

        End Try
        VentanaBusqueda.Cargando = False
        ' A search asked for during the last run is started now with the newest filter text,
        ' unless the window has already been closed.
        If _BusquedaPendiente Then
            _BusquedaPendiente = False
            If Not VentanaBusqueda.IsDisposed Then
                VentanaBusqueda.Cargando = True
                BackVentanaBusqueda.RunWorkerAsync()
            End If
        End If
    End Sub

    Private Sub VentanaBusqueda_Buscar(Filtro As String, TipoBusqueda As Integer) Handles VentanaBusqueda.Buscar
        _TextoVentanaBusqueda = Filtro
        ' While a search is running, a new request updates the filter text and marks it, so the
        ' search runs again once the current one ends.
        If Not BackVentanaBusqueda.IsBusy Then
            VentanaBusqueda.Cargando = True
            BackVentanaBusqueda.RunWorkerAsync()
        Else
            _BusquedaPendiente = True
        End If
    End Sub

    Private Sub AbrirVentanaBusqueda()
        ' A fresh window is made each time, and the Finally block disposes of it.
        VentanaBusqueda = New RG.Controls.frmBuscar
        VentanaBusqueda.FiltroActivos = False
        Dim Filtros As New List(Of String)
        Select Case _TipoBusqueda
            Case 1
                Filtros.Add("Nombre")
                VentanaBusqueda.Filtros = Filtros
                VentanaBusqueda.Columna_Esconder = "intClienteUnico"
                ' The window searches by name, hides the unique client ID column and gives back
                ' the chosen row's RFC.
                VentanaBusqueda.Campo_Retorno = "RFC"
            Case 2

        End Select

        Try
            If VentanaBusqueda.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim dt As DataTable = Nothing
                Select Case _TipoBusqueda
                    Case 1
                        ' The chosen RFC is looked up again so both boxes are filled the same way
                        ' the Enter key fills them.
                        Dim resp As Busqueda = Busqueda.BuscarClienteEfectivo(VentanaBusqueda.Valor)
                        dt = resp.dt
                        ' A failed lookup clears both boxes and says why, as Enter does.
                        If resp.Mensaje <> "" Then MessageBox.Show(resp.Mensaje, "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        RefreshCampos(If(resp.Mensaje = "", _TipoBusqueda, 99), txtNoCliente, txtNombreCliente, dt)
                    Case 2

                End Select
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        Finally
            VentanaBusqueda.Dispose()
        End Try

    End Sub

#End Region

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        ' The button sets the same search type and opens the same window as F8 in the number box.
        _TipoBusqueda = 1
        AbrirVentanaBusqueda()
    End Sub
End Class
