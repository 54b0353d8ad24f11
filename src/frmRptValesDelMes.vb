''' <summary>
''' Lets the user pick a station, date range, voucher type, status and report layout, then opens a
''' report viewer with the matching data. On load the toolbar is set up with a single "Generar"
''' button and `limpiar` fills every filter with its defaults. The station lists come from the web
''' service through `Estaciones`. Pressing "Generar" checks the date range, and `Imprimir` then
''' turns the combo texts into numeric string codes for the query. The viewer field is rebuilt on
''' each print.
''' </summary>
Public Class frmRptValesDelMes
    Dim frmReporte As New RG.Reports.frmViewer

    Private Sub frmRptValesDelMes_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Vales Mes"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Oscuro
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Claro
        BarraMenu.AgregarBoton("Generar", Nothing, Nothing)
        limpiar()
    End Sub

    ''' <summary>
    ''' Each station combo gets its own table so the two do not share a binding and their selections
    ''' stay independent; every call to `Estaciones` queries the web service again.
    ''' </summary>
    Private Sub limpiar()
        Dim t As New DataTable, t_en As New DataTable

        txtCliente.Text = "TODOS"
        txtIDCliente.Text = "0"

        t = Estaciones()
        cboEstacion.DataSource = t
        cboEstacion.DisplayMember = "NOMBRE"
        cboEstacion.ValueMember = "ID"

        t_en = Estaciones()
        cboEstacionEn.DataSource = t_en
        cboEstacionEn.DisplayMember = "NOMBRE"
        cboEstacionEn.ValueMember = "ID"


        ' `Imprimir` compares these item texts literally, so renaming an item here silently
        ' changes which code is sent.
        cboEstatus.Items.Clear()
        cboEstatus.Items.Add("Todos")
        cboEstatus.Items.Add("En Transito")
        cboEstatus.Items.Add("Recibido")
        cboEstatus.SelectedIndex = 0

        cboTipoVales.Items.Clear()
        cboTipoVales.Items.Add("Propios")
        cboTipoVales.Items.Add("De Filial")
        cboTipoVales.Items.Add("Todos")
        cboTipoVales.SelectedIndex = 0

        cboTipoReporte.Items.Clear()
        cboTipoReporte.Items.Add("Detallado")
        cboTipoReporte.Items.Add("Resumido")
        cboTipoReporte.SelectedIndex = 0


    End Sub

    ''' <summary>
    ''' The columns have no declared type, so they default to String and "ID" holds the station
    ''' number as text.
    ''' </summary>
    Function Estaciones() As DataTable
        Dim tabla As New DataTable, dr As DataRow
        tabla.Columns.Add("ID")
        tabla.Columns.Add("NOMBRE")

        For Each EST As wsFactura.Estacion In ws.ListaEstaciones_Desktop(usuario_session)
            dr = tabla.NewRow
            dr("ID") = EST.NoEstacion
            dr("NOMBRE") = EST.NombreEstacion
            tabla.Rows.Add(dr)
        Next
        Return tabla
    End Function


    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.cerrar()
        Me.Close()
    End Sub

    Sub cerrar()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Return is caught but does nothing; only Escape has an effect.
    ''' </summary>
    Private Sub frmRptValesDelMes_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            cerrar()
        ElseIf e.KeyCode = Keys.Return Then

        End If
    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Generar" Then
            generar_reporte()
        End If
    End Sub

    Private Sub generar_reporte()
        ' Equal dates pass, so a single-day range is allowed.
        If CDate(dtFechaInicial.Text) > CDate(dtFechaFinal.Text) Then
            MsgBox("Fecha inicial no puede ser mayor a Final!")
        Else
            Imprimir()
        End If

    End Sub

    Sub Imprimir()
        Dim fechaInicial As String = ""
        Dim fechaFinal As String = ""


        Dim impresora As String
        Dim printerSettings As New Printing.PrinterSettings()
        impresora = printerSettings.PrinterName

        Dim BandejaInicial As Integer = 0

        Dim Tamaño As New RG.Reports.Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)


        Dim tipoDeValesR As String = "0"
        Dim estado_en_transito_R As String = "0"

        If cboTipoVales.Text = "Propios" Then
            tipoDeValesR = "1"
        End If
        If cboTipoVales.Text = "De Filial" Then
            tipoDeValesR = "2"
        End If
        If cboEstatus.Text = "En Transito" Then
            estado_en_transito_R = "1"
        End If
        If cboEstatus.Text = "Recibido" Then
            estado_en_transito_R = "2"
        End If

        ' The dates go to the query as short-date strings in the current culture, alongside the
        ' raw initial date value.
        fechaInicial = dtFechaInicial.Value.ToShortDateString
        fechaFinal = dtFechaFinal.Value.ToShortDateString


        frmReporte = New RG.Reports.frmViewer

        With frmReporte
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Procedimiento

            .Impresora = impresora

            ' Only these two texts set a report path; any other text leaves `PathReporte` at its
            ' default.
            If cboTipoReporte.Text = "Detallado" Then
                .PathReporte = My.Settings.ReportesPoliza & "rptqrySIO8_EXVT4130_Sel_Rep_ValesDet.rdlc"
            End If

            If cboTipoReporte.Text = "Resumido" Then
                .PathReporte = My.Settings.ReportesPoliza & "rptqrySIO8_EXVT4130_Sel_Rep_Vales_Resumido.rdlc"
            End If


            .Datos = Variables.qrySIO8_EXVT4130_Sel_Rep_ValesDet(cboEstacion.SelectedValue, Me.dtFechaInicial.Value, cboEstacion.Text, fechaInicial, fechaFinal, tipoDeValesR, estado_en_transito_R)

            .Iniciar(Nothing)
            ' The empty-report flag is read only after `Iniciar`, so the message follows the
            ' viewer start.
            If Variables.Reporte_Vacio Then
                MsgBox("No hay resultados")
            End If

        End With
    End Sub

End Class
