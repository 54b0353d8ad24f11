''' <summary>
''' Lets the user pick a station, a report type, a month and a year, then builds a balance report
''' and shows it in a report viewer. Load sets up the menu bar with a single "Generar" button and
''' fills the combos through limpiar. The button handler picks anual, mensual or detalladomensual
''' from the report type text. Each of these puts a new viewer in the shared frmReporte field,
''' points it at an rdlc file under the ReportesPoliza setting and fills Datos from a query
''' function. It starts the viewer only when Reporte_Vacio is false after that load.
''' </summary>
Public Class frmBalanzaDeVales

    Dim frmReporte As New RG.Reports.frmViewer

    Private Sub frmBalanzaDeVales_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Balanza Vales"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.bgColorAzul
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.bgColorBlanco
        BarraMenu.AgregarBoton("Generar", Nothing, Nothing)
        limpiar()

    End Sub

    ''' <summary>
    ''' The match is on exact combo text, so these strings must stay identical to the items added in
    ''' limpiar. Any other text does nothing.
    ''' </summary>
    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Generar" Then
            If cboTipoReporte.Text = "Anual" Then
                anual()
            End If
            If cboTipoReporte.Text = "Mensual" Then
                mensual()
            End If
            If cboTipoReporte.Text = "Detallado Mensual" Then
                detalladomensual()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Setting cboTipoReporte.SelectedIndex to 0 raises SelectedIndexChanged, which already
    ''' disables cboMes for "Anual". The last line sets the same state again.
    ''' </summary>
    Private Sub limpiar()
        Dim e As New DataTable
        e = Estaciones()
        cboEstacion.DataSource = e
        cboEstacion.DisplayMember = "NOMBRE"
        cboEstacion.ValueMember = "ID"

        cboTipoReporte.Items.Clear()
        cboTipoReporte.Items.Add("Anual")
        cboTipoReporte.Items.Add("Mensual")
        cboTipoReporte.Items.Add("Detallado Mensual")
        cboTipoReporte.SelectedIndex = 0

        cboMes.Items.Clear()
        ' Each month item starts with its two-digit number. The report methods parse it with
        ' Mid(text, 1, 2), so "03.-Marzo" becomes 3.
        cboMes.Items.Add("01.-Enero")
        cboMes.Items.Add("02.-Febrero")
        cboMes.Items.Add("03.-Marzo")
        cboMes.Items.Add("04.-Abril")
        cboMes.Items.Add("05.-Mayo")
        cboMes.Items.Add("06.-Junio")
        cboMes.Items.Add("07.-Julio")
        cboMes.Items.Add("08.-Agosto")
        cboMes.Items.Add("09.-Septiembre")
        cboMes.Items.Add("10.-Octubre")
        cboMes.Items.Add("11.-Noviembre")
        cboMes.Items.Add("12.-Diciembre")
        cboMes.SelectedIndex = 0
        cboAño.Items.Clear()
        ' The year list is fixed, and CInt(cboAño.Text) turns the selected item into the query
        ' year, for example "2018" becomes 2018.
        cboAño.Items.Add("2016")
        cboAño.Items.Add("2017")
        cboAño.Items.Add("2018")
        cboAño.Items.Add("2019")
        cboAño.Items.Add("2020")
        cboAño.SelectedIndex = 0
        cboMes.Enabled = False
    End Sub

    ''' <summary>
    ''' Builds a two-column table from the stations the web service returns for usuario_session. ID
    ''' holds NoEstacion and serves as the combo's ValueMember, which the report methods convert
    ''' with CInt.
    ''' </summary>
    Public Function Estaciones() As DataTable
        Estaciones = New DataTable
        Estaciones.Columns.Add("ID")
        Estaciones.Columns.Add("NOMBRE")
        For Each l As wsFactura.Estacion In ws.ListaEstaciones_Desktop(usuario_session)
            Dim row As DataRow
            row = Estaciones.NewRow
            row("ID") = l.NoEstacion
            row("NOMBRE") = l.NombreEstacion

            Estaciones.Rows.Add(row)
        Next

    End Function

    ''' <summary>
    ''' cerrar already calls Me.Close, so the form's Close runs twice on this path.
    ''' </summary>
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        cerrar()
        Me.Close()

    End Sub

    Sub cerrar()

        Me.Close()

    End Sub

    ''' <summary>
    ''' The annual report takes only the year and the station. PrinterName comes from a new
    ''' PrinterSettings, which reports the default printer.
    ''' </summary>
    Sub anual()
        Dim PrinterName As String
        Dim ps As New Printing.PrinterSettings

        PrinterName = ps.PrinterName
        Dim Letter As New RG.Reports.Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
        ' A fresh viewer replaces the one left in the field by any earlier report.
        frmReporte = New RG.Reports.frmViewer
        With frmReporte
            .PathReporte = My.Settings.ReportesPoliza & "qryBalanzaValesAnual_SIO8.rdlc"
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.ConsultaPorDataTable
            .Impresora = PrinterName
            .Datos = qryBalanzaValesAnual(CInt(cboAño.Text), CInt(cboEstacion.SelectedValue))
            ' Reporte_Vacio is read after Datos is assigned. When it is true, a message is shown
            ' and the viewer is never started.
            If Reporte_Vacio Then
                MsgBox("No hay resultados")
            Else
                .Iniciar()
            End If
        End With

    End Sub

    Sub mensual()
        Dim PrinterName As String
        Dim ps As New Printing.PrinterSettings

        PrinterName = ps.PrinterName
        Dim Letter As New RG.Reports.Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
        frmReporte = New RG.Reports.frmViewer
        With frmReporte
            .PathReporte = My.Settings.ReportesPoliza & "qryBalanzaValesMensual_SIO8.rdlc"
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.ConsultaPorDataTable
            .Impresora = PrinterName
            ' The monthly query takes its arguments as year, month, station.
            .Datos = qryBalanzaValesMensual(CInt(cboAño.Text), CInt(Mid(cboMes.Text, 1, 2)), CInt(cboEstacion.SelectedValue))
            If Reporte_Vacio Then
                MsgBox("No hay resultados")
            Else
                .Iniciar()
            End If
        End With

    End Sub


    Sub detalladomensual()
        Dim PrinterName As String
        Dim ps As New Printing.PrinterSettings

        PrinterName = ps.PrinterName
        Dim Letter As New RG.Reports.Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
        frmReporte = New RG.Reports.frmViewer
        With frmReporte
            .PathReporte = My.Settings.ReportesPoliza & "sp_BalanzaValesDetalladoMensual_SIO8.rdlc"
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.ConsultaPorDataTable
            .Impresora = PrinterName
            ' This query takes station, month, year, the reverse of the monthly call.
            .Datos = sp_BalanzaValesDetalladoMensual(CInt(cboEstacion.SelectedValue), CInt(Mid(cboMes.Text, 1, 2)), CInt(cboAño.Text))
            If Reporte_Vacio Then
                MsgBox("No hay resultados")
            Else
                .Iniciar()
            End If
        End With

    End Sub

    ''' <summary>
    ''' The month is needed only by the two monthly reports, so it is locked whenever "Anual" is
    ''' chosen.
    ''' </summary>
    Private Sub cboTipoReporte_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTipoReporte.SelectedIndexChanged
        If cboTipoReporte.Text = "Anual" Then
            cboMes.Enabled = False
        Else
            cboMes.Enabled = True
        End If

    End Sub
End Class
