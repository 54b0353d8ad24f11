' Builds invoice listing reports: the user picks a station, a date range, a folio range, a status,
' a sort order and invoice types, and the form hands these to a query whose result is shown in a
' report viewer. On load the menu bar gets its buttons and limpiar fills the station list and
' resets every control. The Contado and Credito buttons swap which group of checkboxes is visible
' and set opcion. Generar runs generar_reporte, which turns the combo and checkbox choices into
' the fields Imprimir passes to the query. Otros uses only the station and the dates.
Imports RG.Functions
Imports RG.Controls
Imports RG.Reports
Imports Tools
Public Class frmReporteListadodeFacturas
    ''' <summary>
    ''' Replaced by a new viewer on each print, so every report opens in its own window.
    ''' </summary>
    Dim frmReporte As New frmViewer
    ''' <summary>
    ''' Status and order codes are kept as text, and Tipo as a comma-terminated list.
    ''' generar_reporte fills them and Imprimir reads them, so generar_reporte must run first.
    ''' </summary>
    Dim Estatus_Facturas As String = ""
    Dim Orden_Facturas As String = ""
    Dim Tipo As String = ""
    ''' <summary>
    ''' 0 at start and after Contado, 1 after Credito; passed as the fourth query argument.
    ''' </summary>
    Dim opcion As Integer = 0

    Private Sub frmReporteListadodeFacturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "List Facturas"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = ModGeneral.Fondo.Gradiente
        BarraMenu.ColorLtras = ModGeneral.ColorLetras.PretoSobreBlanco
        ' These captions must match the strings compared in the ClickBoton handler.
        BarraMenu.AgregarBoton("Generar", Nothing, Nothing)
        BarraMenu.AgregarBoton("Credito", Nothing, Nothing)
        BarraMenu.AgregarBoton("Contado", Nothing, Nothing)
        BarraMenu.AgregarBoton("Otros", Nothing, Nothing)
        limpiar()
    End Sub
    ''' <summary>
    ''' Switching between Contado and Credito clears every checkbox in both groups, so earlier
    ''' selections are lost.
    ''' </summary>
    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Contado" Then
            chkEfectivo.Visible = True
            chkVales.Visible = True
            chkDebito.Visible = True
            chkEfectivo.Checked = False
            chkVales.Checked = False
            chkDebito.Checked = False

            chkCredito.Visible = False
            chkValesCredito.Visible = False
            chkOtros.Visible = False
            chkFilialDebito.Visible = False
            chkFilialVales.Visible = False
            chkFilialNotas.Visible = False

            chkCredito.Checked = False
            chkValesCredito.Checked = False
            chkOtros.Checked = False
            chkFilialDebito.Checked = False
            chkFilialVales.Checked = False
            chkFilialNotas.Checked = False
            opcion = 0
        End If

        If Nombre = "Credito" Then
            chkEfectivo.Visible = False
            chkVales.Visible = False
            chkDebito.Visible = False
            chkEfectivo.Checked = False
            chkVales.Checked = False
            chkDebito.Checked = False


            chkCredito.Visible = True
            chkValesCredito.Visible = True
            chkOtros.Visible = True
            chkFilialDebito.Visible = True
            chkFilialVales.Visible = True
            chkFilialNotas.Visible = True

            chkCredito.Checked = False
            chkValesCredito.Checked = False
            chkOtros.Checked = False
            chkFilialDebito.Checked = False
            chkFilialVales.Checked = False
            chkFilialNotas.Checked = False
            opcion = 1
        End If

        If Nombre = "Generar" Then
            generar_reporte()
        End If

        If Nombre = "Otros" Then
            generar_reporte_otros()
        End If
    End Sub

    ''' <summary>
    ''' Needs no invoice type, so only the date order is checked.
    ''' </summary>
    Private Sub generar_reporte_otros()
        ' Dates are compared by parsing the pickers' displayed text.
        If CDate(dtFechaInicial.Text) > CDate(dtFechaFinal.Text) Then
            MsgBox("Fecha inicial no puede ser mayor a Final!")
        Else
            imprimir_otros()
        End If
    End Sub

    Private Sub generar_reporte()
        Estatus_Facturas = ""
        Tipo = ""
        Orden_Facturas = ""

        ' The integers become their text form, e.g. "Por Cobrar" gives "1". Text matching no entry
        ' leaves the field as "".
        If cboEstatus.Text = "Todas" Then Estatus_Facturas = 0
        If cboEstatus.Text = "Pagadas" Then Estatus_Facturas = 5
        If cboEstatus.Text = "Por Cobrar" Then Estatus_Facturas = 1
        If cboEstatus.Text = "Canceladas" Then Estatus_Facturas = 9
        If cboEstatus.Text = "Sin Notas" Then Estatus_Facturas = 0
        If cboEstatus.Text = "Con Notas" Then Estatus_Facturas = 5

        If cboOrdenadoPor.Text = "# Factura" Then Orden_Facturas = 0
        If cboOrdenadoPor.Text = "# Cliente" Then Orden_Facturas = 1
        If cboOrdenadoPor.Text = "T Factura" Then Orden_Facturas = 2
        If cboOrdenadoPor.Text = "Importe" Then Orden_Facturas = 3

        ' chkEfectivo's visibility shows which group is active: limpiar and Contado show it,
        ' Credito hides it. With Efectivo and Debito checked, Tipo is "1,3,".
        If chkEfectivo.Visible = True Then
            If chkEfectivo.Checked = True Then Tipo = "1,"
            If chkVales.Checked = True Then Tipo = Tipo & "2,"
            If chkDebito.Checked = True Then Tipo = Tipo & "3,"
        Else
            ' With chkValesCredito and chkFilialNotas checked, Tipo is "4,12,". Checkboxes in the
            ' hidden group were cleared when the groups were swapped, so they add nothing.
            If chkCredito.Checked = True Then Tipo = "3,"
            If chkValesCredito.Checked = True Then Tipo = Tipo & "4,"
            If chkOtros.Checked = True Then Tipo = Tipo & "5,"
            If chkFilialDebito.Checked = True Then Tipo = Tipo & "8,"
            If chkFilialVales.Checked = True Then Tipo = Tipo & "11,"
            If chkFilialNotas.Checked = True Then Tipo = Tipo & "12,"
        End If


        ' The empty-type check comes first, so with no type selected the date message never
        ' appears.
        If Tipo = "" Then
            MsgBox("Seleccione un Tipo de Factura!")
        ElseIf CDate(dtFechaInicial.Text) > CDate(dtFechaFinal.Text) Then
            MsgBox("Fecha inicial no puede ser mayor a Final!")
        Else
            Imprimir()
        End If
    End Sub

    ''' <summary>
    ''' Each station from the web service becomes one row. Columns added without a type are String,
    ''' so SelectedValue on the bound combo is text.
    ''' </summary>
    Public Function Estaciones() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")

        Dim dr As DataRow
        For Each r In ws.ListaEstaciones_Desktop(usuario_session)
            dr = dt.NewRow()

            dr("ID") = r.NoEstacion
            dr("NOMBRE") = r.NombreEstacion

            dt.Rows.Add(dr)
        Next

        Estaciones = dt
    End Function

    ''' <summary>
    ''' Called on load. Rebinds the station list from the service each time and puts every filter
    ''' back to its default.
    ''' </summary>
    Private Sub limpiar()
        Dim dt_estacion As New DataTable
        dt_estacion = Estaciones()
        cboEstacion.DataSource = dt_estacion
        cboEstacion.DisplayMember = "NOMBRE"
        cboEstacion.ValueMember = "ID"

        Estatus_Facturas = ""
        Tipo = ""

        chkEfectivo.Visible = True
        chkVales.Visible = True
        chkDebito.Visible = True
        chkEfectivo.Checked = False
        chkVales.Checked = False
        chkDebito.Checked = False


        chkCredito.Visible = False
        chkValesCredito.Visible = False
        chkOtros.Visible = False
        chkFilialDebito.Visible = False
        chkFilialVales.Visible = False
        chkFilialNotas.Visible = False

        chkCredito.Checked = False
        chkValesCredito.Checked = False
        chkOtros.Checked = False
        chkFilialDebito.Checked = False
        chkFilialVales.Checked = False
        chkFilialNotas.Checked = False

        cboEstatus.Items.Clear()
        cboEstatus.Items.Add("Todas")
        cboEstatus.Items.Add("Pagadas")
        cboEstatus.Items.Add("Por Cobrar")
        cboEstatus.Items.Add("Canceladas")
        cboEstatus.Items.Add("Sin Notas")
        cboEstatus.Items.Add("Con Notas")
        ' Selecting the first entry means generar_reporte finds a known status even if the user
        ' changes nothing.
        cboEstatus.SelectedIndex = 0

        cboOrdenadoPor.Items.Clear()
        cboOrdenadoPor.Items.Add("# Factura")
        cboOrdenadoPor.Items.Add("# Cliente")
        cboOrdenadoPor.Items.Add("T Factura")
        cboOrdenadoPor.Items.Add("Importe")
        ' The sort order likewise defaults to "# Factura", which maps to code 0.
        cboOrdenadoPor.SelectedIndex = 0


        txtIDCliente.Text = 0
        txtFolioInicial.Text = "0"
        ' Defaults to the full folio range, 0 through 9999999.
        txtFolioFinal.Text = "9999999"
        txtIDCliente.Select()
    End Sub

#Region "Metodos Comunes"
    ''' <summary>
    ''' Raised by the menu bar's close button.
    ''' </summary>
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        cerrar()
        Me.Close()
    End Sub
    Public Sub cerrar()
        Me.Close()
    End Sub
    Private Sub frmReporteListadodeFacturas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form the same way as the menu bar.
        If e.KeyCode = Keys.Escape Then
            cerrar()
        End If
        If e.KeyCode = Keys.Enter Then
        End If
    End Sub
#End Region
#Region "Impresiones"
    ''' <summary>
    ''' Prints to the default printer, whose name comes from a fresh PrinterSettings.
    ''' </summary>
    Sub Imprimir()
        Dim settings As New System.Drawing.Printing.PrinterSettings
        Dim Impresora = settings.PrinterName

        Dim papel As New Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
        frmReporte = New frmViewer
        With frmReporte
            ' The file name is appended directly to the setting, so the setting must end with a
            ' path separator.
            .PathReporte = My.Settings.ReportesPoliza & "qrySIO8EXVT4120_Sel_Rep_Facturas03.rdlc"
            .Maximizado = True
            .Tipo_Consulta = frmViewer.TipoConsulta.QuerySQL
            .Impresora = Impresora
            ' Short date strings depend on the current culture. The folio boxes are passed as raw
            ' text, and the station is passed as both its ID and its display name.
            .Datos = qrySIO8EXVT4120_Sel_Rep_Facturas03(cboEstacion.SelectedValue, 0, 0, opcion, 0, 0, dtFechaInicial.Value.ToShortDateString, dtFechaFinal.Value.ToShortDateString, txtFolioInicial.Text, txtFolioFinal.Text, Tipo, Estatus_Facturas, Orden_Facturas, cboEstacion.Text)

            ' This check comes after Datos is assigned, so the query has already run. When the
            ' flag is True, only the message is shown and the viewer is never started.
            If Reporte_Vacio = True Then
                MsgBox("No hay resultados")
            Else
                .Iniciar(Nothing)
            End If

        End With
    End Sub
    ''' <summary>
    ''' Same flow as Imprimir with a different report, filtered only by station and dates. Status,
    ''' order, folios, Tipo and opcion are ignored.
    ''' </summary>
    Sub imprimir_otros()
        Dim settings As New System.Drawing.Printing.PrinterSettings
        Dim Impresora = settings.PrinterName

        Dim papel As New Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
        frmReporte = New frmViewer
        With frmReporte
            .PathReporte = My.Settings.ReportesPoliza & "qrySIO8ReporteOTROS.rdlc"
            .Maximizado = True
            .Tipo_Consulta = frmViewer.TipoConsulta.QuerySQL
            .Impresora = Impresora
            .Datos = qrySIO8_Reporte_OTROS(cboEstacion.SelectedValue, dtFechaInicial.Value.ToShortDateString, dtFechaFinal.Value.ToShortDateString)


            ' The viewer starts only when the flag is False, as in Imprimir.
            If Reporte_Vacio = True Then
                MsgBox("No hay resultados")
            Else
                .Iniciar(Nothing)
            End If

        End With
    End Sub
#End Region

End Class
