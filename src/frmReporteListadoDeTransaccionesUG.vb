' Builds a filter screen for a transactions report and shows the result in a report viewer. The
' combos, date pickers and radio buttons are read into the shared Param object, and the client,
' vehicle and station fields are data-bound to it. Pressing Enter in the client or vehicle box
' looks up its name through the web service. On "Generar", Validar fills blank numbers with "0"
' and Imprimir copies the remaining choices into Param. Imprimir then queries the service and
' opens frmViewer with one of two layouts. Load must fill the station combo before AgregaBindings
' binds its SelectedValue.
Imports RG.Reports
Public Class frmReporteListadoDeTransaccionesUG
    ''' <summary>
    ''' Replaced by a new viewer on every Imprimir call, so each report opens in its own window.
    ''' </summary>
    Dim frmReporte As New frmViewer
    ''' <summary>
    ''' Shared filter state: written by the bindings, by Label3_Click and by Imprimir, then sent
    ''' whole to the report query.
    ''' </summary>
    Dim Param As New WSSD1.qrySIO8_ReporteTransacciones_Param

    Private Sub frmReporteListadoDeTransaccionesUG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Transacc UG"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Azul
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Negro
        BarraMenu.AgregarBoton("Generar", Nothing, Nothing)
        Dim dt As New DataTable
        ' The DataSource is set before AgregaBindings runs, so the SelectedValue binding finds ID
        ' values to map.
        dt = Estaciones()
        Me.cboEstacion.DisplayMember = "NOMBRE"
        Me.cboEstacion.ValueMember = "ID"
        Me.cboEstacion.DataSource = dt
        AgregaBindings()
    End Sub

    Function Estaciones() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("ID")
        dt.Columns.Add("NOMBRE")
        Dim dr As DataRow

        ' Adds one row per station the service returns for the session user, storing NoEstacion as
        ' the combo value and NombreEstacion as its text.
        For Each est As wsFactura.Estacion In ws.ListaEstaciones_Desktop(usuario_session)
            dr = dt.NewRow
            dr("ID") = est.NoEstacion
            dr("NOMBRE") = est.NombreEstacion
            dt.Rows.Add(dr)
        Next

        Return dt
    End Function

    Private Sub AgregaBindings()
        Me.cboProductos.Items.Add("Todos")
        Me.cboProductos.Items.Add("Premium")
        Me.cboProductos.Items.Add("Magna")
        Me.cboProductos.Items.Add("Diesel")
        Me.cboProductos.SelectedIndex = 0

        dtFechaFinal.Format = DateTimePickerFormat.Custom
        dtFechaInicial.Format = DateTimePickerFormat.Custom
        ' A fixed yyyy-MM-dd format makes the first 10 characters of Text the date alone, which
        ' Imprimir relies on.
        dtFechaInicial.CustomFormat = "yyyy-MM-dd"
        dtFechaFinal.CustomFormat = "yyyy-MM-dd"

        txtNoCliente.DataBindings.Add("Text", Param, "NoCliente")
        txtNoVehiculo.DataBindings.Add("Text", Param, "NoVehiculo")
        ' The handlers are attached after Add because DataBindings("Text") only exists once the
        ' binding is created.
        AddHandler txtNoCliente.DataBindings("Text").Parse, AddressOf Numero_Parse
        AddHandler txtNoVehiculo.DataBindings("Text").Parse, AddressOf Numero_Parse
        'Esta estacion es para el cliente.
        cboEstacion.DataBindings.Add("SelectedValue", Param, "NoEstacion").DataSourceNullValue = 0

    End Sub

    ''' <summary>
    ''' An emptied number box means all (0), as Validar reads it.
    ''' </summary>
    Private Sub Numero_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' CStr(Nothing) compares equal to "" in Visual Basic, so both a null and an empty value
        ' become 0.
        If CStr(e.Value) = "" Then e.Value = 0
    End Sub

    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        Select Case Nombre
            Case "Generar"
                ' The report is built only when Validar returns True.
                If Validar() Then generar_reporte()
        End Select
    End Sub

    Private Sub generar_reporte()
        Imprimir()
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
        ' Dispose follows Close, so the form cannot be shown again after the bar's close button.
        Me.Dispose()
    End Sub

    Private Sub frmReporteListadoDeTransaccionesUG_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyClass.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Sub Imprimir()
        ' Both flags are set true or false on every run, so a choice from an earlier report never
        ' carries over.
        If Me.rbDetallado.Checked Then Param.Detallado = True
        If Me.rbResumido.Checked Then Param.Resumido = True

        If Not Me.rbDetallado.Checked Then Param.Detallado = False
        If Not Me.rbResumido.Checked Then Param.Resumido = False

        Param.Producto = cboProductos.SelectedIndex
        ' Appending midnight to the start date and 23:59:59.999 to the end date makes the range
        ' cover both whole days.
        Param.FechaInicial = Me.dtFechaInicial.Text.Substring(0, 10) + " 00:00:00.000"
        Param.FechaFinal = Me.dtFechaFinal.Text.Substring(0, 10) + " 23:59:59.999"

        'Obtiene la configuracion del configurador de paginas.
        Dim configuracion As New System.Drawing.Printing.PrinterSettings
        ' A new PrinterSettings starts on the default printer, so the report goes to that printer.
        Dim printer As String = configuracion.PrinterName

        Dim papel As New RG.Reports.Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
        frmReporte = New frmViewer()
        With frmReporte
            ' The grouping radio picks which of the two layouts under the ReportesPoliza folder is
            ' loaded.
            If Me.rbClienteVehiculo.Checked Then .PathReporte = My.Settings.ReportesPoliza & "rpTransaccionesUGClienteVehiculo.rdlc"
            If Me.rbFechaEstacion.Checked Then .PathReporte = My.Settings.ReportesPoliza & "rpTransaccionesUGFechaEstacion.rdlc"
            .Maximizado = True
            .Tipo_Consulta = RG.Reports.frmViewer.TipoConsulta.Nopreguntar
            .Impresora = printer
            ' The service result is turned into a DataTable, and the viewer receives it under the
            ' name Transacciones.
            Dim dt As DataTable = ConvertToDataTable(wsSDD1.qrySIO8_ReporteTransacciones(Param))
            dt.TableName = "Transacciones"
            .Datos = dt
            .Iniciar(Nothing)
        End With
    End Sub

    Private Function Validar() As Boolean

        ' Each blank box returns at once, so when the client is blank the vehicle box is not
        ' checked on this call.
        If txtNoCliente.Text = "" Then
            txtNoCliente.Text = "0"
            txtNombreCliente.Text = "Todos"
            Return True
        End If

        If txtNoVehiculo.Text = "" Then
            txtNoVehiculo.Text = "0"
            txtVehiculo.Text = "Todos"
            Return True
        End If

        ' Both branches return True, so a missing station selection does not stop the report.
        If cboEstacion.SelectedValue <> 0 Then
            Return True
        Else
            'Si no selecciona estación escogemos la estación logeada.
            Return True
        End If

    End Function

    Private Sub txtNoCliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNoCliente.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Try
                    ' A non-numeric entry makes CInt throw; the Catch below shows the message
                    ' instead of crashing the form.
                    If txtNoCliente.Text <> "0" And txtNoCliente.Text <> "" Then
                        Dim tabla_clientes As New DataTable
                        tabla_clientes = ConvertToDataTable(wsSDD1.SD_ObtieneCliente(CInt(txtNoCliente.Text)))
                        If tabla_clientes.Rows.Count > 0 Then
                            ' With several rows, the name of the last row stays in the box.
                            For Each cliente As DataRow In tabla_clientes.Rows
                                txtNombreCliente.Text = cliente("NOMBRE")
                                SendKeys.Send("{TAB}")
                            Next
                        Else
                            ' Focus goes back to the number box so the user can correct it.
                            MessageBox.Show("El cliente no existe.", "Verifique los datos", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            txtNoCliente.Focus()
                        End If
                    Else
                        txtNombreCliente.Text = "Todos"

                        SendKeys.Send("{TAB}")
                    End If
                Catch ex As Exception
                    MessageBox.Show("Ocurrio un error: " & ex.Message)
                End Try
        End Select
    End Sub

    Private Sub txtNoVehiculo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNoVehiculo.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Try
                    If txtNoVehiculo.Text <> "0" And txtNoVehiculo.Text <> "" Then

                        ' A vehicle is looked up only together with a client number; NIPValida and
                        ' NoEstacion are sent as 0.
                        If txtNoCliente.Text <> "0" And txtNoCliente.Text <> "" Then
                            Dim tabla_placas As New DataTable
                            Dim param As New WSSD1.Parametros
                            With param
                                .NoVehiculo = CInt(txtNoVehiculo.Text)
                                .NoCliente = CInt(txtNoCliente.Text)
                                .NIPValida = 0
                                .NoEstacion = 0

                            End With
                            tabla_placas = ConvertToDataTable(wsSDD1.SD_ObtieneVehiculo(param))
                            If tabla_placas.Rows.Count > 0 Then
                                For Each reg As DataRow In tabla_placas.Rows
                                    ' Builds a one-line description from the Modelo, Axo and
                                    ' Placas columns of the returned row.
                                    txtVehiculo.Text = "Modelo: " & reg("Modelo") & " Año: " & reg("Axo") & " Placas: " & reg("Placas")
                                    SendKeys.Send("{TAB}")
                                Next
                            Else
                                MessageBox.Show("El vehículo no existe.", "Verifique los datos", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                txtNoVehiculo.Focus()
                            End If
                        Else
                            MessageBox.Show("Debe indicar el número de cliente.", "Verifique los datos", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            txtNoCliente.Focus()
                        End If

                    Else
                        ' A blank or "0" vehicle means all vehicles.
                        txtVehiculo.Text = "Todos"
                        SendKeys.Send("{TAB}")
                    End If
                Catch ex As Exception
                    MessageBox.Show("Ocurrio un error: " & ex.Message)
                End Try
        End Select
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Clicking the label switches the station filter on or off.
        If cboEstacion.Enabled = False Then
            cboEstacion.Enabled = True
            ' Turning the filter on writes the current selection into Param at once, because the
            ' combo may never be validated before Generar.
            cboEstacion.DataBindings("SelectedValue").DataSourceUpdateMode = DataSourceUpdateMode.OnValidation
            Param.NoEstacion = cboEstacion.SelectedValue
        Else
            cboEstacion.Enabled = False
            ' Under mono the disabled list can keep the focus; leaving it later must not write its station.
            cboEstacion.DataBindings("SelectedValue").DataSourceUpdateMode = DataSourceUpdateMode.Never
            ' With the filter off the query gets station 0, the same value the binding writes for
            ' a null selection.
            Param.NoEstacion = 0
        End If
    End Sub
 
End Class
