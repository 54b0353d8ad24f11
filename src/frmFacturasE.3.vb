' Loads the credits and invoicing form: it finds a reachable web service host, points the other
' service proxies at that same host, logs the machine and build version, and stops unless the
' build meets the server's minimum version. An approved build gets a station list bound to each
' module's combo box, a side menu of permitted modules and a first screen. The shared Lugar field
' holds the selected tab index, which TabControl1_SelectedIndexChanged sets and
' form_BotonPresionado reads to route toolbar captions. Each EstadoInicio method clears the
' toolbar, adds its own captions and selects its tab.
Imports System

Imports System.Threading
Imports System.Windows.Forms


Partial Public Class frmFacturasE
    Inherits RG.Controls.frmPlantilla



    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LeerConfig()

        lblServidor.Text = ""
        Dim Activo As Boolean = Tools.Tools.ValidaServicios(ws, "/FacturacionServices/wsFacturacion.asmx", {"172.20.2.7", "172.20.2.43", "172.20.2.6", "172.20.2.44"})

        If Not Activo Then
            ' Throwing here ends Load, so nothing below runs when no candidate host answers.
            Throw New Exception("No se pudo conectar con el servicio web")
        Else
            lblServidor.Text = ws.Url.Split("/")(2)
            ' Every other proxy is rebuilt on the host that answered, so all services come from
            ' the same server.
            wsCre.Url = "http://" + ws.Url.Split("/")(2) & "/Creditos/Service1.asmx"
            wsService.Url = "http://" + ws.Url.Split("/")(2) & "/sdservices/wssd.asmx"
            wsEcn.Url = "http://" + ws.Url.Split("/")(2) & "/DallavioSIE/Service1.asmx"
            wsReport.Url = "http://" + ws.Url.Split("/")(2) & "/wsSIOReport/Service1.asmx"
            wsSDD1.Url = "http://" + ws.Url.Split("/")(2) & "/wsSD/ServiceDesk.asmx"
            wsVale.Url = "http://" + ws.Url.Split("/")(2) & "/wsValesV2/wsValesV2.asmx"

            ' Timeouts are in milliseconds, so 10 * 60000 = 600000 ms, or ten minutes per call.
            ws.Timeout = 10 * 60000
            wsCre.Timeout = 10 * 60000
            wsService.Timeout = 10 * 60000
            wsEcn.Timeout = 10 * 60000
            wsReport.Timeout = 10 * 60000
            wsSDD1.Timeout = 10 * 60000
            wsVale.Timeout = 10 * 60000


        End If


        If lblServidor.Text <> "" Then Timer1.Enabled = True
        usuario_session = Usuario

        ' The machine name is used both to look up its addresses and as the log key sent to the
        ' service.
        maquina = My.Computer.Name
        Dim sIP As String = ""
        Try

            Dim ips_ As Net.IPAddress() = System.Net.Dns.GetHostAddresses(maquina)
            For i As Integer = 0 To ips_.Length - 1
                ' The addresses are joined with " - " after each one, so two addresses give "a - b
                ' - " with a trailing separator.
                sIP = sIP & (ips_(i).ToString + " - ")
            Next
        Catch ex As Exception
            ' A failed lookup does not stop loading; the log simply receives this text in place of
            ' addresses.
            sIP = "No se pudo Obtener"
        End Try

        Dim version_compilacion As String = Label1.Text
        Try
            ' A failure to log is only shown to the user; loading goes on to the version check.
            ws.BitacoraVersion(maquina, sIP, version_compilacion)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Version Invalida", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' This call has no Try, so a service error here escapes Load; the reply is split on "."
        ' just as the label is.
        Dim Version() As String = ws.ObtieneVersionMinima.Split(".")
        ' Label1.Text reads "Versión X.Y.Z". Both this value and the service's minimum must have
        ' at least three dot-separated parts, or the indexing below throws.
        Dim VersionCompilacion_() As String = version_compilacion.Replace("Versión ", "").Split(".")

        ' Parts are compared in order: major, then minor, then patch. A higher major or minor
        ' approves without looking further. For example, label "Versión 2.3.5" against minimum
        ' "2.3.4" is approved, and "2.2.9" against "2.3.0" is rejected.
        Dim VersionAprovada As Boolean = False

        ' CInt throws if any part is not numeric, for example a label such as "Versión 2.3.5b".
        If CInt(VersionCompilacion_(0)) = CInt(Version(0)) Then
            If CInt(VersionCompilacion_(1)) = CInt(Version(1)) Then
                If CInt(VersionCompilacion_(2)) >= CInt(Version(2)) Then
                    VersionAprovada = True
                End If
            ElseIf CInt(VersionCompilacion_(1)) > CInt(Version(1)) Then
                VersionAprovada = True
            End If
        ElseIf CInt(VersionCompilacion_(0)) > CInt(Version(0)) Then
            VersionAprovada = True
        End If

        ' The icon and title are set whether or not the version passes.
        Icono = My.Resources.briefcase1
        Titulo = "Creditos"

        ' The tab headers are shrunk to almost nothing, so pages are switched through the side
        ' menu and the EstadoInicio methods instead of the tab strip.
        TabControl1.ItemSize = New System.Drawing.Size(0, 1)
        If VersionAprovada Then
            ObtienePermisos()

            ' Each combo gets its own copy of the station table: combos bound to one shared source
            ' in the same binding context would all move together when one selection changes.
            dtestaciones = Estaciones()
            dtestaciones2 = dtestaciones.Copy
            dtestaciones3 = dtestaciones.Copy
            dtestaciones4 = dtestaciones.Copy
            dtestaciones5 = dtestaciones.Copy
            dtestaciones6 = dtestaciones.Copy

            dtestaciones_colectas = dtestaciones.Copy
            dtestaciones_creditos_facturacion = dtestaciones.Copy

            cboEstacion.DataSource = dtestaciones
            cboEstacion.DisplayMember = "NOMBRE"
            cboEstacion.ValueMember = "ID"
            cmbEstacionesCM.DataSource = dtestaciones2
            cmbEstacionesCM.DisplayMember = "NOMBRE"
            cmbEstacionesCM.ValueMember = "ID"

            CtrPoliza1.cboEstacionesPoliza.DataSource = dtestaciones3
            CtrPoliza1.cboEstacionesPoliza.DisplayMember = "NOMBRE"
            CtrPoliza1.cboEstacionesPoliza.ValueMember = "ID"

            CtrCapturaNotas1.cboEstaciones.DataSource = dtestaciones4
            CtrCapturaNotas1.cboEstaciones.DisplayMember = "NOMBRE"
            CtrCapturaNotas1.cboEstaciones.ValueMember = "ID"

            ' The manual-entry permission is passed to the vouchers control before its station
            ' list is bound.
            UsrCapturaVales1.PermisoManual = PermisoManualVales
            UsrCapturaVales1.cboEstaciones.DataSource = dtestaciones5
            UsrCapturaVales1.cboEstaciones.DisplayMember = "NOMBRE"
            UsrCapturaVales1.cboEstaciones.ValueMember = "ID"

            CtrDatos1.DatosEstaciones = dtestaciones6
            ' Adding invoices is switched on here for every user, with no permission check.
            CtrDatos1.PermisoAgregarFactura = True

            CtrFacturacionCreditos2.cboEstacion.DataSource = dtestaciones_creditos_facturacion
            CtrFacturacionCreditos2.cboEstacion.DisplayMember = "NOMBRE"
            CtrFacturacionCreditos2.cboEstacion.ValueMember = "ID"

            UsrColectas1.PermisoDesgloseColecta = PermisoDesgloseColectas
            UsrColectas1.cboEstacionesColectas.DataSource = dtestaciones_colectas
            UsrColectas1.cboEstacionesColectas.DisplayMember = "NOMBRE"
            UsrColectas1.cboEstacionesColectas.ValueMember = "ID"

            ' The menu is built from the same Pantalla flags that choose the first screen below.
            CreaBotonesMenuD()

            ' The first permitted screen in this order wins: Envios, Rentas, Castores, Polizas,
            ' Notas, Reportes, Colectas, Vales. Credit invoicing is never a start screen, and if
            ' no flag is set the tabs are hidden.
            If PantallaEnvios Then
                EstadoInicioEnvios()
            ElseIf PantallaRentas Then
                EstadoInicio3()
            ElseIf PantallaCastores Then
                EstadoInicio1()
            ElseIf PantallaPolizas Then
                EstadoInicioPolizas()
            ElseIf PantallaNotas Then
                EstadoInicioNotas()
            ElseIf PantallaReportes Then
                EstadoInicioReportes()
            ElseIf PantallaColectas Then
                EstadoInicioColectas()
            ElseIf PantallaCapturaVales Then
                EstadoInicioCapturaVales()
            Else
                TabControl1.Visible = False
            End If
        Else

            MsgBox("Usted no cuenta con la version minima requerida para el funcionamiento correcto de este modulo, espere a que se actualize el sistema y vuelva a intentarlo o contacte a sistemas para que le expliquen por que aparece este anuncio", MsgBoxStyle.Information, "Creditos")
            ' Closing from inside Load ends the form before it is first shown.
            Me.Close()
        End If
    End Sub

    Private Sub form_BotonPresionado(ByVal Nombre As String) Handles Me.BotonPresionado
        ' Lugar is the tab index, so the same caption can do different things: "Procesar" searches
        ' invoices on tab 0, processes policies on tab 3, notes on tab 4 and credits on tab 8. Tab
        ' 6 (reports) has no buttons, so it has no case here.
        Select Case Lugar
            Case 0
                Select Case Nombre
                    Case "Procesar"
                        ' Invoices are searched only after the start data passes validation.
                        If ValidaDatosInicio() Then
                            buscar_facturas()
                        End If
                    Case "Limpiar"
                        EstadoInicioEnvios()
                    Case "Enviar"
                        enviar_facturascredito()
                    Case "Extractor"
                        Dim ext As New frmExtractorFacturas
                        ext.ShowDialog()
                End Select

            Case 1
                Select Case Nombre
                    Case "Nuevo"
                        EstadoNuevo1()
                    Case "Guardar"
                        ' Transactions are gathered before Guardar; if the save fails the screen
                        ' keeps its data so it can be corrected.
                        ObtenerTransaccionesM()
                        If Guardar() Then
                            Limpiar1()
                            EstadoInicio1()
                        End If
                    Case "Guardar e Imprimir"
                        ObtenerTransaccionesM()
                        If Guardar() Then
                            ' Printing happens only after a successful save, and the screen is
                            ' cleared only after printing.
                            ImprimirDirecto()
                            Limpiar1()
                            EstadoInicio1()
                        End If
                    Case "Cancelar"
                        EstadoInicio1()
                    Case Else
                End Select
            Case 2
                Select Case Nombre
                    Case "Guardar"
                        ObtenerTransacciones_Rentas()
                        If Guardar() Then
                            Limpiar3()
                            EstadoInicio3()
                        End If

                    Case "Guardar e Imprimir"
                        ObtenerTransacciones_Rentas()
                        ' The current client values are copied into form fields before the save
                        ' and print run.
                        cliente_actual = CtrDatos1.Cliente
                        clientecredito_actual = CtrDatos1.ClienteCredito
                        If Guardar() Then
                            ImprimirDirecto()
                            Limpiar3()
                            EstadoInicio3()
                        End If

                    Case "Cancelar"
                        EstadoInicio3()
                    Case Else
                End Select
            Case 3
                ' Both flags are set on every button press in the policies tab, before the chosen
                ' action runs.
                Pantalla_Poliza = True
                Pantalla_Cargada = "Polizas"
                Select Case Nombre
                    Case "Venta $"
                        Dim FrmColectas As New DalmeVel.frmCapturaCombustible
                        ' The selected station and day go into shared fields before the capture
                        ' form opens as a modal dialog.
                        intEstacion = CInt(CtrPoliza1.cboEstacionesPoliza.SelectedValue)
                        ' Formatting as a short date and converting back drops the time of day, so
                        ' a value at 14:35 becomes the same day at midnight.
                        fechaPoliza = CDate(FormatDateTime(CtrPoliza1.dtFecha.Value, DateFormat.ShortDate))
                        FrmColectas.ShowDialog()
                    Case "Procesar"
                        CtrPoliza1.procesar()
                    Case "Guardar"
                        CtrPoliza1.guardar()
                    Case "Imprimir"
                        CtrPoliza1.Imprimir()
                    Case "Eliminar"
                        CtrPoliza1.Eliminar()
                    Case "Depositos"
                        CtrPoliza1.Depositos()
                    Case "Calendario"
                        CtrPoliza1.Calendario()
                    Case "Transacciones"
                        CtrPoliza1.Transacciones()
                    Case "A30"
                        CtrPoliza1.A30()
                    Case "Transmitir"
                        CtrPoliza1.Transmitir()
                    Case Else
                End Select
            Case 4
                Select Case Nombre
                    Case "Procesar"
                        CtrCapturaNotas1.procesar()

                    Case "Buscar Cliente"
                        CtrCapturaNotas1.busca_cliente_nombre()

                    Case Else
                End Select
            Case 5
                Select Case Nombre
                    Case "Consumir"
                        UsrCapturaVales1.ConsumirVales_nueva_version()
                    Case "Mostrar Devengados"
                        UsrCapturaVales1.Reporte()
                End Select
            Case 7
                Select Case Nombre
                    Case "Efectivo"
                        ' The three buttons differ only in this value, which is set before the
                        ' collections are loaded again.
                        tipo_colecta = "Dinero"
                        UsrColectas1.cargar_colectas()
                    Case "Propios"
                        tipo_colecta = "Propios"
                        UsrColectas1.cargar_colectas()
                    Case "Filiales"
                        tipo_colecta = "Filiales"
                        UsrColectas1.cargar_colectas()
                    Case Else
                End Select
            Case 8
                Select Case Nombre
                    Case "Procesar"
                        ' The form is disabled while the call runs on the UI thread, so no other
                        ' input gets in, and enabled again after it returns.
                        Me.Enabled = False
                        CtrFacturacionCreditos2.procesar()
                        Me.Enabled = True
                    Case "Facturar"
                        Me.Enabled = False
                        CtrFacturacionCreditos2.guardar()
                        Me.Enabled = True
                    Case "Calendario"
                        CtrFacturacionCreditos2.Calendario()
                    Case "Migrar a Cartera"
                        CtrFacturacionCreditos2.Migrar_a_cartera()
                    Case Else

                End Select
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Builds nine fixed menu buttons that share colours and border width, then adds only those the
    ''' user may use. The order of the AgregarBoton calls is the order in the menu. Any error is
    ''' shown in a message box, and the buttons added before it stay in place.
    ''' </summary>
    Private Sub CreaBotonesMenuD()
        Try


            ' The button colour comes from the form's background setting; borders and text use a
            ' fixed silver.
            Dim ColorBoton As Color = RG.Controls.ModGeneral.ColorFondo(ColorFondo)
            Dim ColorBorde As Color = Color.Silver
            Dim ColorLetra As Color = Color.Silver

            Dim btnEnvios As New RG.Controls.ctrBotonFijo
            With btnEnvios
                .Texto = "Envios"
                .ColorBoton = ColorBoton
                .ColorBorde = ColorBorde
                .ColorLetra = ColorLetra
                .Imagen = My.Resources.facturas
                .ImagenSeleccionada = My.Resources.facturas1
                ' Only Envios starts marked as selected, matching the first choice in the
                ' start-screen order.
                .Seleccionado = True
                .TamañoBorde = 2
            End With

            Dim btnCastores As New RG.Controls.ctrBotonFijo
            With btnCastores
                .Texto = "Castores Manual"
                .ColorBoton = ColorBoton
                .ColorBorde = ColorBorde
                .ColorLetra = ColorLetra
                .Imagen = My.Resources.invoice_add1
                .ImagenSeleccionada = My.Resources.invoice_add
                .Seleccionado = False
                .TamañoBorde = 2
            End With
            Dim btnRentas As New RG.Controls.ctrBotonFijo
            With btnRentas
                .Texto = "Rentas"
                .ColorBoton = ColorBoton
                .ColorBorde = ColorBorde
                .ColorLetra = ColorLetra
                .Imagen = My.Resources.aim1
                .ImagenSeleccionada = My.Resources.aim
                .Seleccionado = False
                .TamañoBorde = 2
            End With
            Dim btnPolizas As New RG.Controls.ctrBotonFijo
            With btnPolizas
                .Texto = "Polizas"
                .ColorBoton = ColorBoton
                .ColorBorde = ColorBorde
                .ColorLetra = ColorLetra
                .Imagen = My.Resources.poliza
                .ImagenSeleccionada = My.Resources.poliza1
                .Seleccionado = False
                .TamañoBorde = 2
            End With
            Dim btnNotas As New RG.Controls.ctrBotonFijo
            With btnNotas
                .Texto = "Captura Notas"
                .ColorBoton = ColorBoton
                .ColorBorde = ColorBorde
                .ColorLetra = ColorLetra
                .Imagen = My.Resources.notas

                .ImagenSeleccionada = My.Resources.notas1
                .Seleccionado = False
                .TamañoBorde = 2
            End With

            Dim btnCapturavales As New RG.Controls.ctrBotonFijo
            With btnCapturavales
                .Texto = "Captura Vales"
                .ColorBoton = ColorBoton
                .ColorBorde = ColorBorde
                .ColorLetra = ColorLetra
                .Imagen = My.Resources.vales
                .ImagenSeleccionada = My.Resources.vales1
                .Seleccionado = False
                .TamañoBorde = 2
            End With

            Dim btnReportes As New RG.Controls.ctrBotonFijo
            With btnReportes
                .Texto = "Reportes"
                .ColorBoton = ColorBoton
                .ColorBorde = ColorBorde
                .ColorLetra = ColorLetra
                .Imagen = My.Resources.reporte
                .ImagenSeleccionada = My.Resources.reporte1
                .Seleccionado = False
                .TamañoBorde = 2
            End With

            Dim btnColectas As New RG.Controls.ctrBotonFijo
            With btnColectas
                .Texto = "Colectas"
                .ColorBoton = ColorBoton
                .ColorBorde = ColorBorde
                .ColorLetra = ColorLetra
                .Imagen = My.Resources.colecta
                .ImagenSeleccionada = My.Resources.colecta1
                .Seleccionado = False
                .TamañoBorde = 2
            End With

            Dim btnFacCreditos As New RG.Controls.ctrBotonFijo
            With btnFacCreditos
                .Texto = "Fac Creditos"
                .ColorBoton = ColorBoton
                .ColorBorde = ColorBorde
                .ColorLetra = ColorLetra
                ' Credit invoicing reuses the collections images.
                .Imagen = My.Resources.colecta
                .ImagenSeleccionada = My.Resources.colecta1
                .Seleccionado = False
                .TamañoBorde = 2
            End With


            If PantallaEnvios Then MenuD.AgregarBoton(btnEnvios)
            If PantallaCastores Then MenuD.AgregarBoton(btnCastores)
            If PantallaRentas Then MenuD.AgregarBoton(btnRentas)
            If PantallaPolizas Then MenuD.AgregarBoton(btnPolizas)
            If PantallaNotas Then MenuD.AgregarBoton(btnNotas)
            If PantallaCapturaVales Then MenuD.AgregarBoton(btnCapturavales)
            If PantallaReportes Then MenuD.AgregarBoton(btnReportes)
            If PantallaColectas Then MenuD.AgregarBoton(btnColectas)

            ' This button depends on a permission flag, not on a Pantalla flag like the others.
            If PermisoFacturacionCreditos Then MenuD.AgregarBoton(btnFacCreditos)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub



    ''' <summary>
    ''' Runs whenever the selected tab changes, whether from code or the user. When an EstadoInicio
    ''' method changes the index, it runs again through this handler, setting Lugar and the title;
    ''' its own assignment to SelectedIndex then matches, so the event does not fire a second time.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The form title follows the selected page's text.
        Titulo = TabControl1.TabPages(TabControl1.SelectedIndex).Text
        ' Lugar must be set here, because form_BotonPresionado reads it to route every button
        ' press.
        Lugar = TabControl1.SelectedIndex
        Select Case Lugar
            Case 0
                EstadoInicioEnvios()
            Case 1
                EstadoInicio1()
            Case 2
                EstadoInicio3()
            Case 3
                EstadoInicioPolizas()
            Case 4
                EstadoInicioNotas()
            Case 5
                EstadoInicioCapturaVales()
            Case 6
                EstadoInicioReportes()
            Case 7
                EstadoInicioColectas()
            Case 8
                EstadoInicioFacturacionCreditos()
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Sets up the policies toolbar, selects tab 3 and resets the policy control; the buttons
    ''' appear in the order they are added.
    ''' </summary>
    Private Sub EstadoInicioPolizas()
        QuitarBotones()
        AgregarBoton("Depositos")
        AgregarBoton("Procesar")
        AgregarBoton("Transmitir")
        AgregarBoton("Guardar")
        AgregarBoton("Imprimir")
        AgregarBoton("Eliminar")
        AgregarBoton("Calendario")
        AgregarBoton("Transacciones")
        AgregarBoton("Venta $")
        ' UCase on both sides makes this match case-insensitive; only two named accounts get the
        ' A30 button.
        If UCase(Usuario) = UCase("SDusuarioA") Or UCase(Usuario) = UCase("usuarioB") Then
            AgregarBoton("A30")
        End If
        TabControl1.SelectedIndex = 3
        CtrPoliza1.EstadoInicio4()

    End Sub
    Private Sub EstadoInicioNotas()
        QuitarBotones()
        AgregarBoton("Procesar")
        AgregarBoton("Buscar Cliente")
        TabControl1.SelectedIndex = 4
        CtrCapturaNotas1.EstadoInicio4()
    End Sub
    Private Sub EstadoInicioCapturaVales()
        QuitarBotones()
        AgregarBoton("Consumir")
        AgregarBoton("Mostrar Devengados")
        TabControl1.SelectedIndex = 5
        UsrCapturaVales1.EstadoInicio4()
    End Sub
    ''' <summary>
    ''' Reports has no toolbar buttons, so it only clears the toolbar and selects tab 6.
    ''' </summary>
    Private Sub EstadoInicioReportes()
        QuitarBotones()
        TabControl1.SelectedIndex = 6

    End Sub

    Private Sub EstadoInicioColectas()
        QuitarBotones()
        AgregarBoton("Efectivo")
        AgregarBoton("Propios")
        AgregarBoton("Filiales")
        ' The collection type goes back to "Dinero", the same value the Efectivo button sets.
        tipo_colecta = "Dinero"
        TabControl1.SelectedIndex = 7
        UsrColectas1.limpiar()
    End Sub

    Private Sub EstadoInicioFacturacionCreditos()
        QuitarBotones()
        AgregarBoton("Procesar")
        AgregarBoton("Facturar")
        AgregarBoton("Calendario")
        ' This match is case-sensitive, unlike the UCase match in the policies setup, so only this
        ' exact session user gets the migrate button.
        If usuario_session = "ES0001" Then
            AgregarBoton("Migrar a Cartera")
        End If
        TabControl1.SelectedIndex = 8
        CtrFacturacionCreditos2.inicio_general()
    End Sub


    ''' <summary>
    ''' Routes side-menu clicks by caption, so each Case must match a Texto value set in
    ''' CreaBotonesMenuD exactly; any other caption does nothing.
    ''' </summary>
    Private Sub MenuD_Click_Boton(ByVal Nombre As String) Handles MenuD.Click_Boton
        Select Case Nombre
            Case "Envios"
                EstadoInicioEnvios()
            Case "Castores Manual"
                EstadoInicio1()
            Case "Rentas"
                EstadoInicio3()
            Case "Polizas"
                EstadoInicioPolizas()
            Case "Captura Notas"
                EstadoInicioNotas()
            Case "Captura Vales"
                EstadoInicioCapturaVales()
            Case "Reportes"
                EstadoInicioReportes()
            Case "Colectas"
                EstadoInicioColectas()
            Case "Fac Creditos"
                EstadoInicioFacturacionCreditos()
            Case Else

        End Select
    End Sub

End Class
