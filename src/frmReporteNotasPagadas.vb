' Windows Forms screen where the user picks a station, year and month, then views a report of paid
' notes built from a web-service query. On load the combos are filled and default to the previous
' month. The "Generar" button runs Validar and then Imprimir, which sends the query result, with a
' header row added on top, to a new report viewer. The search region runs a client lookup on a
' BackgroundWorker: the Buscar event stores the filter, DoWork fills the shared field
' dtVentanaBusqueda, and RunWorkerCompleted gives that table to the open search window.
Option Explicit On
Imports System.ComponentModel
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports System.Drawing
Imports RG.Controls
Imports DalmeVel.wsFactura
Imports RG.Functions
Imports Tools
Imports System.Drawing.Printing
Imports RG.Reports
Imports DalmeVel.wsReportes

Public Class frmReporteNotasPagadas
#Region "Variables"
    ''' <summary>
    ''' Replaced by a new viewer on every Imprimir call.
    ''' </summary>
    Private frmReporte As RG.Reports.frmViewer = New RG.Reports.frmViewer()
    Private WithEvents VentanaBusqueda As RG.Controls.frmBuscar
    Private Busqueda As Busqueda = New Busqueda()
    ''' <summary>
    ''' Chooses which query and which search-window setup the search handlers use. Only case 1
    ''' (clients) does any work.
    ''' </summary>
    Private _TipoBusqueda As Integer
    Private _TextoVentanaBusqueda As String
    ''' <summary>
    ''' Written on the worker thread in DoWork and read on the UI thread in RunWorkerCompleted.
    ''' </summary>
    Private dtVentanaBusqueda As DataTable

    Private RFCCliente As String
#End Region
#Region "Load"
    Private Sub frmReporteCuadreNotas_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Notas Pagadas"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Azul
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco
        BarraMenu.AgregarBoton("Generar")
        Dim temp As DataTable = New DataTable()
        temp = Estaciones()
        cboEstacion.DisplayMember = "NOMBRE"
        cboEstacion.ValueMember = "ID"
        cboEstacion.DataSource = temp
        ' Years run from 2010 to 2050. If the current year is outside that range, the year
        ' selection stays empty.
        For i As Integer = 2010 To 2050
            cboAnio.Items.Add(i)
        Next
        cboAnio.SelectedItem = (Date.Now).Year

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
        ' Items are zero-based and the default is one month back, so in March (3) the index is 1,
        ' "2.Febrero". January wraps to index 11, December, and the previous year.
        If (Date.Now).Month = 1 Then
            cboAnio.SelectedItem = (Date.Now).Year - 1
            cboMes.SelectedIndex = 11
        Else
            cboMes.SelectedIndex = (Date.Now).Month - 2
        End If
        Call AgregaBindings()
    End Sub
    ''' <summary>
    ''' Station IDs come back as the strings in the ID column, which Imprimir prefixes with "ES" to
    ''' form the station code.
    ''' </summary>
    Public Function Estaciones() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        Dim dr As DataRow
        For Each item In Variables.ws.ListaEstaciones_Desktop(Variables.usuario_session)
            dr = dt.NewRow()
            dr("ID") = item.NoEstacion
            dr("NOMBRE") = item.NombreEstacion
            dt.Rows.Add(dr)
        Next
        Return dt
    End Function
    Private Sub AgregaBindings()
    End Sub
    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        Select Case Nombre
            Case "Generar"
                If (Validar()) Then
                    Call generar_reporte()
                End If
        End Select
    End Sub
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Close()
        Dispose()
    End Sub
    Private Sub frmReporteComisionVales_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Escape does the same as the menu's close button.
        If e.KeyCode = Keys.Escape Then Close() : Dispose()
    End Sub
#End Region

    Private Sub generar_reporte()
        Imprimir()
    End Sub
    Public Sub Imprimir()
        Dim vez As Integer = 0
        Dim objCal As CalculoFechas = New CalculoFechas()
        Dim setings As New PrinterSettings()
        Dim PrinterName As String = setings.PrinterName
        Dim p As Papel = New Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
        frmReporte = New frmViewer()
        Try
            With frmReporte
                .Maximizado = True
                .Tipo_Consulta = frmViewer.TipoConsulta.Tablas
                .Impresora = PrinterName
                .PathReporte = My.Settings.ReportesPoliza + "rptNotasPagadas.rdlc"
                ' The month sent is SelectedIndex + 1 because the items are listed January to
                ' December. March, for example, is index 2, so 3 is sent.
                Dim dtDetalle As DataTable = Variables.ConvertToDataTable(Variables.wsReport.qrySIO_Rep_NotasCobrada(cboAnio.SelectedItem, cboMes.SelectedIndex + 1, "ES" & cboEstacion.SelectedValue))
                dtDetalle.TableName = "NotasPagadas"
                Dim drDetalle As DataRow = dtDetalle.NewRow()
                ' The date string is day 5 of the chosen month: March 2024 gives "5-3-2024". The
                ' CalculoFechas results are then formatted as dd-MM-yyyy.
                drDetalle("FechaIni") = Format(objCal.FirstDayOfMonth("5-" & CStr(cboMes.SelectedIndex + 1) & "-" & cboAnio.SelectedItem), "dd-MM-yyyy")
                drDetalle("FechaFin") = Format(objCal.LastDayOfMonth("5-" & CStr(cboMes.SelectedIndex + 1) & "-" & cboAnio.SelectedItem), "dd-MM-yyyy")
                drDetalle("NomEstacion") = cboEstacion.Text
                ' The header row is inserted at position 0 so it comes before the detail rows. The
                ' returned table must have FechaIni, FechaFin and NomEstacion columns, or the
                ' assignments throw and the Catch reports the error.
                dtDetalle.Rows.InsertAt(drDetalle, 0)
                .Datos = dtDetalle
                .Iniciar()
            End With
        Catch ex As Exception
            ' Any failure in the service call, the table building or the viewer ends up here, and
            ' no report opens.
            MessageBox.Show("Error: " + ex.Message)
        End Try
    End Sub
    Private Function Validar() As Boolean
        ' A nonzero station value passes. Otherwise the combo gets focus and a warning is shown,
        ' so generar_reporte is not called.
        If cboEstacion.SelectedValue <> 0 Then Return True
        cboEstacion.Focus()
        MessageBox.Show("Seleccione una estación.", "Faltan datos", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Return False
    End Function


#Region "Busqueda"
    Private Sub RefreshCampos(ByVal TipoBusqueda As Integer, ByRef txtID As TextBox, ByRef txtValue As TextBox, ByVal dt As DataTable)
        Select Case TipoBusqueda
            Case 0
            Case 1
                For Each Row As DataRow In dt.Rows
                    txtID.Text = Row("RFC")
                    txtValue.Text = Row("NOMBRE")
                Next
            Case 2
            Case Else
                txtID.Text = ""
                txtValue.Text = "Todos"
        End Select
    End Sub
    ''' <summary>
    ''' Errors are swallowed here, so dtVentanaBusqueda keeps its earlier value, or Nothing, and
    ''' that is what the search window receives.
    ''' </summary>
    Private Sub BackVentanaBusqueda_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackVentanaBusqueda.DoWork
        Try
            Select Case _TipoBusqueda
                Case 0
                Case 1
                    dtVentanaBusqueda = CType(Tools.Tools.ConvertToDataTable(Variables.wsReport.qrySIO_Rep_ObtieneClientesEfectivo(_TextoVentanaBusqueda, "")), DataTable)
                Case 2
                Case Else
            End Select
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BackVentanaBusqueda_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackVentanaBusqueda.RunWorkerCompleted
        Try
            VentanaBusqueda.Datos = dtVentanaBusqueda
        Catch ex As Exception

        End Try
        ' Runs even if setting Datos failed, so the search window never stays in its loading
        ' state.
        VentanaBusqueda.Cargando = False
    End Sub
    Private Sub VentanaBusqueda_Buscar(ByVal Filtro As String, ByVal TipoBusqueda As Integer) Handles VentanaBusqueda.Buscar
        _TextoVentanaBusqueda = Filtro
        ' A search requested while the worker is still busy is dropped, not queued.
        If Not BackVentanaBusqueda.IsBusy Then
            VentanaBusqueda.Cargando = True
            BackVentanaBusqueda.RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' For type 1 the window filters by Nombre, hides intClienteUnico and returns the RFC field. On
    ''' OK, that RFC is passed to Busqueda.BuscarClienteEfectivo.
    ''' </summary>
    Private Sub AbrirVentanaBusqueda()
        VentanaBusqueda = New frmBuscar
        VentanaBusqueda.FiltroActivos = False

        Dim Filtros As New List(Of String)
        Select Case _TipoBusqueda
            Case 1
                Filtros.Add("Nombre")
                VentanaBusqueda.Filtros = Filtros
                VentanaBusqueda.Columna_Esconder = "intClienteUnico"
                VentanaBusqueda.Campo_Retorno = "RFC"
            Case 2
        End Select
        Try
            If VentanaBusqueda.ShowDialog() = DialogResult.OK Then
                Dim dt As DataTable = Nothing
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
