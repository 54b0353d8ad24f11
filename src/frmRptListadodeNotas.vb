''' <summary>
''' Report form that collects a station, a customer, a date range, a note-status filter and a report
''' layout, then opens a report viewer on the matching data. Loading sets up the menu bar and calls
''' limpiar, which fills the station list from the web service and resets every filter to its
''' default. The Generar button checks the dates and calls Imprimir, which turns the combo texts
''' into a status code, a report file and a data query. Customer choice passes through the shared
''' CatalogoCliente and CatalogoNombrecliente values, which the catalog dialog fills in.
''' </summary>
Public Class frmRptListadodeNotas
    ''' <summary>
    ''' Imprimir replaces this with a new viewer on every run, so each report opens in its own
    ''' window.
    ''' </summary>
    Private frmReporte As New RG.Reports.frmViewer

    Private Sub frmRptListadodeNotas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Listado Notas"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = 1
        BarraMenu.ColorLtras = 0
        BarraMenu.AgregarBoton("Generar", Nothing, Nothing)
        BarraMenu.AgregarBoton("Limpiar", Nothing, Nothing)

        limpiar()
    End Sub

    ''' <summary>
    ''' Builds a table of station number and name from the web-service list for the session user.
    ''' The columns are added without a type, so they hold strings, and cboEstacion.SelectedValue is
    ''' a string.
    ''' </summary>
    Function Estaciones() As DataTable
        Dim dtbEstaciones As New DataTable
        dtbEstaciones.Columns.Add("ID")
        dtbEstaciones.Columns.Add("NOMBRE")

        For Each estacion As wsFactura.Estacion In ws.ListaEstaciones_Desktop(usuario_session)
            Dim row As DataRow = dtbEstaciones.NewRow()

            row.Item("ID") = estacion.NoEstacion
            row.Item("NOMBRE") = estacion.NombreEstacion

            dtbEstaciones.Rows.Add(row)
        Next


        Return dtbEstaciones
    End Function
    Private Sub limpiar()
        Dim dtbEstaciones As New DataTable

        txtCliente.Text = "TODOS"
        txtIDCliente.Text = "0"

        dtbEstaciones = Estaciones()
        cboEstacion.DataSource = dtbEstaciones
        cboEstacion.DisplayMember = "NOMBRE"
        cboEstacion.ValueMember = "ID"

        cboAgregarNotas.Items.Clear()
        cboAgregarNotas.Items.Add("Todas")
        cboAgregarNotas.Items.Add("Por Facturar")
        cboAgregarNotas.Items.Add("Facturadas")
        cboAgregarNotas.SelectedIndex = 0

        cboTipoReporte.Items.Clear()
        cboTipoReporte.Items.Add("Condensado")
        cboTipoReporte.Items.Add("Detallado")
        cboTipoReporte.Items.Add("Condensado por Día")
        cboTipoReporte.SelectedIndex = 0

        ' Clears the shared catalog selection so a customer picked earlier does not come back in a
        ' later lookup.
        CatalogoCliente = 0
        CatalogoNombrecliente = ""

    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.cerrar()
        Me.Close()
    End Sub
    Sub cerrar()
        Me.Close()
    End Sub

    Private Sub frmRptListadodeNotas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form through cerrar.
        If e.KeyCode = Keys.Escape Then
            cerrar()
        End If
        If e.KeyCode = Keys.Enter Then
        End If
    End Sub
    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Generar" Then
            generar_reporte()
        End If
        If Nombre = "Limpiar" Then
            limpiar()
        End If


    End Sub
    Private Sub generar_reporte()

        ' Both dates are parsed from their text. For example, a start of 10/05 and an end of 01/05
        ' shows the message and no report is built.
        If CDate(dtFechaInicial.Text) > CDate(dtFechaFinal.Text) Then
            MsgBox("Fecha inicial no puede ser mayor a Final!")
            Exit Sub
        End If
        Imprimir()

    End Sub
    Sub Imprimir()
        Dim ps As New System.Drawing.Printing.PrinterSettings
        Dim Impresora As String = ps.PrinterName
        ' Tipo stays 0 unless the status text matches one of the three entries: for example,
        ' "Facturadas" gives 2.
        Dim Tipo As Integer

        If cboAgregarNotas.Text = "Todas" Then
            Tipo = 0
        End If
        If cboAgregarNotas.Text = "Por Facturar" Then
            Tipo = 1
        End If
        If cboAgregarNotas.Text = "Facturadas" Then
            Tipo = 2
        End If

        Dim TamañoPapelReporte As New RG.Reports.Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
        frmReporte = New RG.Reports.frmViewer

        With frmReporte

            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.vistas

            .Impresora = Impresora

            ' Each layout sets its own report file and data query. Every query gets the station
            ' value, three zeros, the customer ID text, both date texts and Tipo. If no layout
            ' text matches, neither value is set before Iniciar.
            If cboTipoReporte.Text = "Condensado" Then
                .PathReporte = My.Settings.ReportesPoliza & "rptqrySIO8_Rep_ListadoNotasCondensado.rdlc"
                .Datos = Variables.qrySIO8_Rep_ListadoNotasCondensado(cboEstacion.SelectedValue, 0, 0, 0, txtIDCliente.Text, dtFechaInicial.Text, dtFechaFinal.Text, Tipo)
            End If
            If cboTipoReporte.Text = "Condensado por Día" Then

                .PathReporte = My.Settings.ReportesPoliza & "rptqrySIO8_Rep_ListadoNotasCondensadoDia.rdlc"
                .Datos = Variables.qrySIO8_Rep_ListadoNotasCondensadodia(cboEstacion.SelectedValue, 0, 0, 0, txtIDCliente.Text, Me.dtFechaInicial.Text, Me.dtFechaFinal.Text, Tipo)

            End If

            If cboTipoReporte.Text = "Detallado" Then
                .PathReporte = My.Settings.ReportesPoliza & "rptqrySIO8_Rep_ListadoNotas_detallado.rdlc"
                .Datos = Variables.qrySIO8_Rep_ListadoNotasCondensado_detallado(cboEstacion.SelectedValue, 0, 0, 0, txtIDCliente.Text, Me.dtFechaInicial.Text, Me.dtFechaFinal.Text, Tipo)
            End If

            .Iniciar(Nothing)

            ' The empty-result flag is read only after Iniciar has run.
            If Reporte_Vacio = True Then
                MsgBox("No hay resultados")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Opens the customer catalog as a modal dialog, passing the origin name and station through
    ''' shared variables. A nonzero CatalogoCliente afterwards means a customer was picked, and
    ''' otherwise the filter goes back to all customers.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        CatalogoCliente = 0
        CatalogoNombrecliente = ""
        formulario_origen = "Clientes_Facturacion_Listado_de_NOTAS"
        NumeroEstacion = cboEstacion.SelectedValue
        Dim frm_catalogo As New frmCatalogo
        frm_catalogo.ShowDialog()
        If (CatalogoCliente <> 0) Then
            txtCliente.Text = Variables.CatalogoNombrecliente
            txtIDCliente.Text = Variables.CatalogoCliente
        Else
            txtCliente.Text = "TODOS"
            txtIDCliente.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' This handles Click, so setting Text here does not re-enter the handler.
    ''' </summary>
    Private Sub txtIDCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIDCliente.Click
        ' Clicking the ID box drops any chosen customer and restores the all-customers defaults.
        CatalogoCliente = 0
        CatalogoNombrecliente = ""
        txtCliente.Text = "TODOS"
        txtIDCliente.Text = "0"
    End Sub
End Class
