Imports System.Reflection

''' <summary>
''' The Polizas page (ctrPoliza) and the dialogs it opens, from the main window against the
''' stand-in server (datos\polizas.xml; accounts of datos\catalogos.xml, vouchers of datos\vales.xml).
''' Station 577: fuel sales condensado on 2024-03-04, station database only on 2024-03-05,
''' nothing on 2024-03-06.
''' </summary>
Public Class PolizasTests

    ''' <summary>
    ''' Day 4 of March 2024 is the day of the condensado. Most tests open the page on it, and its
    ''' poliza is saved under the key "03 PI4".
    ''' </summary>
    Private Shared ReadOnly Dia4 As New Date(2024, 3, 4)

    ''' <summary>The poliza computed for 577 on the day 4 (CUENTA|DEBE|HABER).</summary>
    Private Shared ReadOnly Calculada As String() = {"4101-002-0577|0.00|20,258.62", "4101-002-0577|0.00|10,258.62", "4101-001-0577|0.00|37,381.03",
                                                     "4101-003-0577|0.00|16,620.69", "2108-001-0577|0.00|13,523.04", "1101-001-0577|98,042.00|0.00"}

    ''' <summary>The main window on the Polizas page, station 577, day fecha, Venta Piso.</summary>
    Private Shared Function Polizas(ByVal fecha As Date, Optional ByVal usuario As String = "ADMIN") As DalmeVel.frmFacturasE
        ' Only ADMIN presses the Polizas menu button. For any other user, such as SDusuarioA in
        ' the A30 tests, the click is skipped and the page is used as the window opens.
        Dim f = Entorno.Principal(usuario)
        If usuario = "ADMIN" Then CType(Entorno.Boton(f.MenuD, "Polizas"), IButtonControl).PerformClick()
        ' Pumps the messages raised by the page switch before the station and date are set on the
        ' page's controls.
        Application.DoEvents()
        f.CtrPoliza1.cboEstacionesPoliza.SelectedValue = "577"
        f.CtrPoliza1.dtFecha.Value = fecha
        Return f
    End Function

    ''' <summary>
    ''' Closes the window and forgets the page's shared flags, so that the next test's window does
    ''' not process a poliza while it loads.
    ''' </summary>
    Private Shared Sub Cerrar(ByVal f As Form)
        f.Close()
        DalmeVel.Variables.Pantalla_Cargada = ""
        DalmeVel.Variables.Pantalla_Poliza = False
    End Sub

    Private Shared Function Lineas(ByVal f As DalmeVel.frmFacturasE) As String()
        ' Reads the grid's cells as displayed text, so amounts come out formatted ("0.00",
        ' "98,042.00"). Values read from the server tables print unformatted ("100", "0") unless
        ' passed through FormatNumber.
        Return f.CtrPoliza1.dgResultados.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("CUENTA").Value) & "|" & CStr(r.Cells("DEBE").Value) & "|" & CStr(r.Cells("HABER").Value)).ToArray()
    End Function

    ''' <summary>
    ''' Calls a protected handler such as OnKeyDown or OnCellContentClick by reflection, so the
    ''' control's own event code runs as if Windows had raised it.
    ''' </summary>
    Private Shared Sub Invocar(ByVal c As Control, ByVal metodo As String, ByVal e As EventArgs)
        ' The method is looked up by the exact runtime type of e, so e must be of the type the
        ' handler declares. For example, KeyEventArgs matches OnKeyDown, and EventArgs.Empty
        ' matches OnClick and OnLostFocus.
        c.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
        ' Lets any messages posted by the handler, such as focus changes or BeginInvoke calls, run
        ' before the test goes on.
        Application.DoEvents()
    End Sub

    ''' <summary>Enter in a box that has the focus, as the user types it.</summary>
    Private Shared Sub Enter(ByVal c As Control)
        ' Activating the form and focusing the box first makes it the focused control when the key
        ' handler runs, as when the user presses Enter while typing in it.
        c.FindForm().Activate()
        c.Focus()
        Invocar(c, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>Clicks the content of a grid's cell.</summary>
    Private Shared Sub ClicCelda(ByVal dg As DataGridView, ByVal fila As Integer, ByVal columna As String)
        ' The current cell is moved before the click is raised, so a handler that reads the
        ' current row sees the clicked row.
        dg.CurrentCell = dg.Rows(fila).Cells(columna)
        Invocar(dg, "OnCellContentClick", New DataGridViewCellEventArgs(dg.Columns(columna).Index, fila))
    End Sub

    ''' <summary>A manual line: account number + Enter, amounts, Agregar.</summary>
    Private Shared Sub Linea(ByVal f As DalmeVel.frmFacturasE, ByVal cuenta As String, ByVal debe As String, ByVal haber As String)
        With f.CtrPoliza1
            ' The number typed here is the account's short id, such as "6" or "8". Enter then
            ' looks the account up and fills the account boxes.
            .txtIDCuenta.Text = cuenta
            Enter(.txtIDCuenta)
            ' Every line added this way carries the reference MANUAL. Tests that check the
            ' reference type their own instead.
            .txtReferencia.Text = "MANUAL"
            .txtDebe.Text = debe
            .txtHaber.Text = haber
            ' Agregar validates the boxes. On bad input it raises its message and adds nothing,
            ' which is what the error tests count on.
            .cmdAgregar.PerformClick()
        End With
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' When a dialog of type T opens, accion runs on it from the dialog's own message loop once its
    ''' Load is over (not inside the watcher, which would not close the message boxes it raises; not
    ''' inside a Load that lets messages through with DoEvents).
    ''' </summary>
    Private Shared Sub Dialogo(Of T As Form)(ByVal accion As Action(Of T))
        Entorno.AlAbrir(Of T)(Sub(d)
                                  ' If the watcher fires while a Load handler is on the stack,
                                  ' because that Load pumps messages with DoEvents, nothing runs
                                  ' now. Dialogo registers the same action again so that it is
                                  ' tried at the next firing for T.
                                  If New Diagnostics.StackTrace().GetFrames().Any(Function(m) m.GetMethod().Name = "OnLoad") Then
                                      Dialogo(accion)
                                  Else
                                      ' BeginInvoke posts the action to the dialog's message
                                      ' queue. It therefore runs on the dialog's loop after the
                                      ' current handlers return, and message boxes it raises
                                      ' belong to that loop.
                                      d.BeginInvoke(New Action(Sub() accion(d)))
                                  End If
                              End Sub)
    End Sub

    ''' <summary>The saved lines of station 577's poliza of that key (server data).</summary>
    Private Shared Function Guardadas(ByVal poliza As String) As DataRow()
        ' The lock is taken so that this read does not overlap other code holding the same lock
        ' while it changes the table.
        SyncLock Servicios.Datos.Candado
            ' Rows are sorted by intPartida, so they come back in the poliza's line order. Callers
            ' can therefore Skip past the computed lines or index a line by position.
            Return Servicios.Datos.Tabla("Poliza").Select("intEstacion = 577 AND intPeriodo = 2024 AND strPoliza = '" & poliza & "'", "intPartida")
        End SyncLock
    End Function

    Private Shared Function Encabezado(ByVal poliza As String) As DataRow()
        SyncLock Servicios.Datos.Candado
            ' Returns the poliza's header rows. Zero rows means the poliza is not registered; the
            ' tests call Single when exactly one is expected.
            Return Servicios.Datos.Tabla("PolizasEncabezado").Select("intEstacion = 577 AND intPeriodo = 2024 AND strFolioPoliza = '" & poliza & "'")
        End SyncLock
    End Function

    <Fact>
    Public Sub Procesar_VentaPiso_PolizaDelCondensadoPorProductoYPrecio()
        Dim f = Polizas(Dia4)
        Try
            ' Processing only computes the poliza. The label says it is neither registered nor
            ' transmitted, and nothing is written under "03 PI4" until Guardar.
            Entorno.Pulsar(f, "Procesar")
            With f.CtrPoliza1
                Assert.Equal(Calculada, Lineas(f))
                ' 98,042.00 on both sides, the sums worked out at Calculada.
                Assert.Equal("98,042.00", .txtSumaDebe.Text)
                Assert.Equal("98,042.00", .txtSumaHaber.Text)
                Assert.Equal("0.00", .txtDiferencia.Text)
                Assert.Equal("Poliza NO Registrada Ni transmitida!", .lblPolizaTransmitida.Text)
            End With
            ' "03 PI4" is the key of day 4's Venta Piso poliza, the same key Guardar uses in the
            ' tests below.
            Assert.Empty(Guardadas("03 PI4"))
            Assert.Empty(Entorno.Mensajes)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Procesar_SinCondensado_LoLeeDeLaEstacionOAvisaQueNoEstaListo()
        Dim f = Polizas(New Date(2024, 3, 5))
        Try
            ' Day 5 has no condensado, so Procesar reads the sales from the station database. It
            ' stores them as three VentaCombustible rows of that day and then builds a poliza of
            ' 77,710.00 on each side.
            Entorno.Pulsar(f, "Procesar")
            SyncLock Servicios.Datos.Candado
                Assert.Equal(3, Servicios.Datos.Tabla("VentaCombustible").Select("intEstacion = 577 AND datfecha = #2024-03-05#").Length)
            End SyncLock
            Assert.Equal("77,710.00", f.CtrPoliza1.txtSumaDebe.Text)
            Assert.Equal("77,710.00", f.CtrPoliza1.txtSumaHaber.Text)
            Assert.Empty(Entorno.Mensajes)

            ' Day 6 has neither source, so Procesar raises a single message and leaves the grid
            ' empty.
            f.CtrPoliza1.dtFecha.Value = New Date(2024, 3, 6)
            Entorno.Pulsar(f, "Procesar")
            Assert.Equal({"El condensado aun no esta listo."}, Entorno.Mensajes)
            Assert.Equal(0, f.CtrPoliza1.dgResultados.RowCount)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Procesar_VentaVales_PolizaDeLosValesDelDiaGuardadaAlMomento()
        Dim f = Polizas(New Date(2024, 3, 5))
        Try
            ' With Venta Vales chosen, Procesar also saves at once: the success message comes
            ' without pressing Guardar.
            f.CtrPoliza1.rdVentaVales.Checked = True
            Entorno.Pulsar(f, "Procesar")
            Assert.Equal({"Poliza Capturada Exitosamente!"}, Entorno.Mensajes)
            ' Three voucher debits, 100 + 200 + 500 = 800, are balanced by two credits, 689.66 +
            ' 110.34 = 800. The header's Cargos holds that 800.
            Assert.Equal({"1106-001-0577|100|0", "1106-001-0577|200|0", "1106-001-0577|500|0", "4102-001-0577|0|689.66", "2108-002-0577|0|110.34"},
                         Guardadas("03 PV5").Select(Function(r) CStr(r("strCuenta")) & "|" & CStr(r("dblDebe")) & "|" & CStr(r("dblHaber"))).ToArray())
            Assert.Equal(800D, CDec(Encabezado("03 PV5").Single()("Cargos")))
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub CapturaManual_CuentaPorNumeroAgregarEditarDeVueltaYGuardar()
        Dim f = Polizas(Dia4)
        Try
            Entorno.Pulsar(f, "Procesar")
            With f.CtrPoliza1
                ' Account id 6 resolves to 1102-001-0577, BANCOS, and enables the Debe box.
                .txtIDCuenta.Text = "6"
                Enter(.txtIDCuenta)
                Assert.Equal("1102-001-0577", .txtCuenta.Text)
                Assert.Equal("BANCOS", .txtDescripcion.Text)
                Assert.True(.txtDebe.Enabled)
                .txtReferencia.Text = "FICHA 123"
                .txtDebe.Text = "250"
                .cmdAgregar.PerformClick()
                ' The new line is appended after the six computed ones. Sums become 98,042 + 250 =
                ' 98,292.00, and Diferencia shows haber minus debe, 98,042 − 98,292 = −250.00. The
                ' id box is cleared for the next line.
                Assert.Equal(7, .dgResultados.RowCount)
                Assert.Equal("98,292.00", .txtSumaDebe.Text)
                Assert.Equal("-250.00", .txtDiferencia.Text)
                Assert.Equal("", .txtIDCuenta.Text)

                ' Clicking the content of a manual line's cell takes the line back: its id,
                ' reference and amount return to the boxes, the row leaves the grid, and the sums
                ' drop back to 98,042.00.
                ClicCelda(.dgResultados, 6, "CUENTA")
                Assert.Equal("6", .txtIDCuenta.Text)
                Assert.Equal("FICHA 123", .txtReferencia.Text)
                Assert.Equal("250.00", .txtDebe.Text)
                Assert.Equal(6, .dgResultados.RowCount)
                Assert.Equal("98,042.00", .txtSumaDebe.Text)

                ' Edited and added again: the new amount once, then a further line after it.
                Enter(.txtIDCuenta)
                .txtDebe.Text = "400"
                .cmdAgregar.PerformClick()
                ' Account id 8 is used here as the balancing credit of 400.
                Linea(f, "8", "", "400")
                Assert.Equal(Calculada.Concat({"1102-001-0577|400.00|0.00", "4201-001-0577|0.00|400.00"}), Lineas(f))
            End With
            Entorno.Pulsar(f, "Guardar")
            Assert.Equal({"Poliza Capturada Exitosamente!"}, Entorno.Mensajes)
            ' Lines are saved in grid order, so after the six computed lines the two manual ones
            ' follow as rows 7 and 8. Stored amounts compare without formatting ("400", not
            ' "400.00").
            Assert.Equal({"1102-001-0577|400|0", "4201-001-0577|0|400"}, Guardadas("03 PI4").Skip(6).Select(Function(r) CStr(r("strCuenta")) & "|" & CStr(r("dblDebe")) & "|" & CStr(r("dblHaber"))))
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub CapturaManual_Errores_MensajesDelCodigo()
        Dim f = Polizas(Dia4)
        Try
            With f.CtrPoliza1
                ' Capturing before Procesar is refused with the first message. Each later step
                ' raises one message, in the order listed at the end.
                Linea(f, "6", "100", "")
                Entorno.Pulsar(f, "Procesar")
                ' A non-numeric id is rejected as an invalid number. An id that is numeric but not
                ' in the catalog, 99, is rejected as not existing.
                .txtIDCuenta.Text = "abc"
                Enter(.txtIDCuenta)
                .txtIDCuenta.Text = "99"
                Enter(.txtIDCuenta)
                ' Account id 2 is a valid account that may not be captured by hand.
                Linea(f, "2", "", "100")
                Linea(f, "6", "abc", "")
                Linea(f, "6", "0", "")
                ' Both amounts negative raises the negative-amount message. Zero on both sides,
                ' the line before, raises its own message.
                Linea(f, "6", "-5", "-5")
                ' Row 0 is a computed line; clicking it gives "No puede editar" and leaves it in
                ' the grid.
                ClicCelda(.dgResultados, 0, "CUENTA")
                ' A date after today is refused with a message and the picker returns to today.
                .dtFecha.Value = Today.AddDays(1)
                Assert.Equal(Today, .dtFecha.Value.Date)
                ' After all the refused steps, the grid still holds only the computed poliza.
                Assert.Equal(Calculada, Lineas(f))
            End With
            Assert.Equal({"Favor de Procesar antes de Capturar información", "Numero de Cuenta Invalido!", "Cuenta no existe!", "No puede Capturar estos rubros!",
                          "La Cantidad Debe no es numerica!", "No pueden ser (0) el Haber y Debe!", "No pueden ser negatos el Haber y/o Debe!",
                          "No puede editar estos rubros!", "La fecha de poliza no puede ser mayor al dia de hoy!"}, Entorno.Mensajes)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub CapturaManual_CatalogoCerradoSinElegir_NoAvisaNiBorraLaCaptura()
        Dim f = Polizas(Dia4)
        Try
            f.CtrPoliza1.txtReferencia.Text = "FICHA 123"
            ' The catalog opened by the help button is closed without a choice.
            Entorno.AlAbrir(Of DalmeVel.frmCatalogo)(Sub(d) d.Close())
            f.CtrPoliza1.cmdAyuda.PerformClick()
            ' A closed catalog leaves the capture boxes as they were and raises no message.
            Assert.Equal("FICHA 123", f.CtrPoliza1.txtReferencia.Text)
            Assert.Empty(Entorno.Mensajes)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Guardar_RegistraLaPolizaYAlGuardarDeNuevoLaReemplaza()
        Dim f = Polizas(Dia4)
        Try
            Entorno.Pulsar(f, "Procesar")
            Entorno.Pulsar(f, "Guardar")
            Assert.Equal({"Poliza Capturada Exitosamente!"}, Entorno.Mensajes)
            ' FormatNumber turns the stored doubles into the grid's "0.00" text, so the saved
            ' lines can be compared with Calculada.
            Assert.Equal(Calculada, Guardadas("03 PI4").Select(Function(r) CStr(r("strCuenta")) & "|" & FormatNumber(r("dblDebe"), 2) & "|" & FormatNumber(r("dblHaber"), 2)).ToArray())
            Assert.Equal("1", CStr(Encabezado("03 PI4").Single()("strEnlace")))

            ' Processing a saved poliza again reports it as registered but not transmitted and
            ' shows the same six lines.
            Entorno.Pulsar(f, "Procesar")
            Assert.Equal("Poliza Registrada y NO transmitida!", f.CtrPoliza1.lblPolizaTransmitida.Text)
            Assert.Equal(Calculada, Lineas(f))
            Linea(f, "6", "100", "")
            Linea(f, "8", "", "100")
            Entorno.Pulsar(f, "Guardar")
            Assert.Equal(8, Guardadas("03 PI4").Length)
            Assert.Equal(98142D, CDec(Encabezado("03 PI4").Single()("Cargos")))
            Assert.Equal(100.0, CDbl(Guardadas("03 PI4")(7)("dblHaber")))
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Guardar_SinProcesarDescuadradaOEnCero_MensajesDelCodigo()
        Dim f = Polizas(Dia4)
        Try
            ' Guardar before Procesar raises the "Favor de Procesar" message and saves nothing.
            Entorno.Pulsar(f, "Guardar")
            Entorno.Pulsar(f, "Procesar")
            Linea(f, "6", "100", "")
            ' The 100 debit leaves the poliza out of balance by 100, so Guardar is refused.
            Entorno.Pulsar(f, "Guardar")
            ' A negative amount on either side is refused, so the lines cannot bring the poliza to zero.
            Linea(f, "6", "-98142", "")
            Linea(f, "6", "", "-98042")
            Entorno.Pulsar(f, "Guardar")
            ' A saved poliza whose lines are at zero.
            SyncLock Servicios.Datos.Candado
                ' A line with zero amounts is put under station 577, period 2024, key "03 PI4".
                ' Processing then loads it, and Guardar refuses a poliza whose total is zero.
                Servicios.Datos.Tabla("Poliza").Rows.Add(577, 2024, "03 PI4", Dia4, 1, "1101-001-0577", 1, "CAJA", "", 0.0, 0.0)
            End SyncLock
            Entorno.Pulsar(f, "Procesar")
            Entorno.Pulsar(f, "Guardar")
            Assert.Equal({"Favor de Procesar antes de Capturar información", "Existe Diferencia entre el Haber y Debe!", "No pueden ser negatos el Haber y/o Debe!",
                          "No pueden ser negatos el Haber y/o Debe!", "Existe Diferencia entre el Haber y Debe!", "La poliza debe ser mayor que cero (0)!"}, Entorno.Mensajes)
            ' None of the refused saves wrote a header.
            Assert.Empty(Encabezado("03 PI4"))
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Imprimir_LaPolizaTransmitidaAlVisor()
        Dim f = Polizas(Dia4)
        Try
            Entorno.Pulsar(f, "Procesar")
            Entorno.Pulsar(f, "Guardar")
            ' Printing a poliza that is saved but not transmitted is refused, and no viewer opens.
            Entorno.Pulsar(f, "Imprimir")
            Assert.Equal("Solo puede imprimir Polizas Procesadas", Entorno.Mensajes.Last())
            Assert.False(Application.OpenForms.OfType(Of RG.Reports.frmViewer)().Any())

            Entorno.Pulsar(f, "Transmitir")
            Entorno.Pulsar(f, "Imprimir")
            ' After Transmitir, Imprimir opens exactly one report viewer. The inner Try closes it
            ' even if a check fails, before the window is closed.
            Dim visor = Application.OpenForms.OfType(Of RG.Reports.frmViewer)().Single()
            Try
                Assert.EndsWith("rptPolizaDiaria.rdlc", visor.PathReporte)
                Assert.Equal(6, visor.Datos.Rows.Count)
                ' Row 5 is the last of the six lines, the one debit of 98,042.
                Assert.Equal(98042.0, CDbl(visor.Datos.Rows(5)("dblCargo")))
                Assert.Equal("POLIZA DE INGRESOS, VENTA DE PISO", CStr(visor.Datos.Rows(0)("NombreReporte")))
                Assert.Equal("GASOLINERA CENTRO", CStr(visor.Datos.Rows(0)("Estacion")))
            Finally
                visor.Close()
            End Try
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Eliminar_BorraLaPolizaGuardadaYReprocesa()
        Dim f = Polizas(Dia4)
        Try
            ' Deleting before processing raises the first message. After saving, the delete
            ' removes both the lines and the header and computes the poliza again into the grid.
            Entorno.Pulsar(f, "Eliminar")
            Entorno.Pulsar(f, "Procesar")
            Entorno.Pulsar(f, "Guardar")
            Entorno.Pulsar(f, "Eliminar")
            Assert.Empty(Guardadas("03 PI4"))
            Assert.Empty(Encabezado("03 PI4"))
            Assert.Equal("Poliza NO Registrada Ni transmitida!", f.CtrPoliza1.lblPolizaTransmitida.Text)
            Assert.Equal(Calculada, Lineas(f))
            ' A second delete finds no saved poliza and names its key in the message.
            Entorno.Pulsar(f, "Eliminar")
            Assert.Equal({"Debe procesar la poliza!", "Poliza Capturada Exitosamente!", "Poliza eliminada Existosamente!", "No existe la poliza 03 PI4 capturada"}, Entorno.Mensajes)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Transmitir_YaNoSeEditaGuardaNiElimina()
        Dim f = Polizas(Dia4)
        Try
            Entorno.Pulsar(f, "Procesar")
            Entorno.Pulsar(f, "Guardar")
            Entorno.Pulsar(f, "Transmitir")
            ' Transmitir sets the header's Transmitida flag. The page then disables capture, and
            ' clicking a line no longer takes it back.
            Assert.True(CBool(Encabezado("03 PI4").Single()("Transmitida")))
            With f.CtrPoliza1
                Assert.Equal("Poliza ya transmitida!", .lblPolizaTransmitida.Text)
                Assert.False(.txtIDCuenta.Enabled)
                ClicCelda(.dgResultados, 5, "CUENTA")
                Assert.Equal(6, .dgResultados.RowCount)
            End With
            ' Across both the Guardar and Eliminar presses only one message is raised. The six
            ' saved lines stay as they were.
            Entorno.Pulsar(f, "Guardar")
            Entorno.Pulsar(f, "Eliminar")
            Assert.Equal(6, Guardadas("03 PI4").Length)
            Assert.Equal({"Poliza Capturada Exitosamente!", "La poliza ya esta transmitida, no se puede editar!"}, Entorno.Mensajes)
        Finally
            Cerrar(f)
        End Try
    End Sub

    ''' <summary>The count label of a day of the calendar shown in d.</summary>
    Private Shared Function Pendientes(ByVal d As DalmeVel.frmCalendario, ByVal dia As Integer) As Control
        Dim cal As DalmeVel.UCalendar = d.TableLayoutPanel1.Controls.OfType(Of DalmeVel.UCalendar)().Single()
        ' The day's panel is searched for by name through all nested controls, and it must be
        ' found exactly once. Its lblPendientes label holds the day's count.
        Return cal.Controls.Find("dia" & dia, True).Single().Controls("lblPendientes")
    End Function

    ''' <summary>"day:count" of each marked day of the calendar shown in d.</summary>
    Private Shared Function Marcas(ByVal d As DalmeVel.frmCalendario) As String()
        ' Covers each day of the current month, so calendar tests depend on today's date. Days
        ' whose count label is hidden are left out.
        Return Enumerable.Range(1, Date.DaysInMonth(Today.Year, Today.Month)).Where(Function(n) Pendientes(d, n).Visible).Select(Function(n) n & ":" & Pendientes(d, n).Text).ToArray()
    End Function

    <Fact>
    Public Sub Calendario_MarcaLosDiasDelMesSinPolizaCapturada()
        ' Processing is not done here, so no poliza exists for any day of the month up to today.
        Dim f = Polizas(Today)
        Try
            Dim titulo As String = ""
            Dim marcadas As String() = Nothing
            Dim calendario As DalmeVel.frmCalendario = Nothing
            Dialogo(Of DalmeVel.frmCalendario)(Sub(d)
                                                          calendario = d
                                                          titulo = d.lbltitulo.Text
                                                          marcadas = Marcas(d)
                                                          d.Close()
                                                      End Sub)
            Entorno.Pulsar(f, "Calendario")
            Assert.Equal("Polizas  DE PISO NO Capturadas" & vbNewLine & "GASOLINERA CENTRO" & vbNewLine & "!Pulse ESC para cerrar ventana!", titulo)
            ' Every day from the 1st to today is marked with a count of 1.
            Assert.Equal(Enumerable.Range(1, Today.Day).Select(Function(n) n & ":1").ToArray(), marcadas)
            ' Clicking a day's count label reports its number of pending polizas.
            Invocar(Pendientes(calendario, Today.Day), "OnClick", EventArgs.Empty)
            Assert.Equal({"Tiene 1 Pendientes"}, Entorno.Mensajes)

            ' Today's poliza captured: its day is no longer marked.
            SyncLock Servicios.Datos.Candado
                ' A fuel sale of station 577 is added for today, so Procesar has sales to build
                ' today's poliza from.
                Servicios.Datos.Tabla("VentaCombustible").Rows.Add(577, Today, 2, 22.0, 100.0, 2200.0, 0.0, 1)
            End SyncLock
            Entorno.Pulsar(f, "Procesar")
            Entorno.Pulsar(f, "Guardar")
            Dialogo(Of DalmeVel.frmCalendario)(Sub(d)
                                                          marcadas = Marcas(d)
                                                          d.Close()
                                                      End Sub)
            Entorno.Pulsar(f, "Calendario")
            ' Only days before today remain marked. On the 1st of a month the expected list is
            ' empty.
            Assert.Equal(Enumerable.Range(1, Today.Day - 1).Select(Function(n) n & ":1").ToArray(), marcadas)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Calendario_ServicioCaido_AvisaYAbreSinMarcas()
        Dim f = Polizas(Today)
        Try
            Dim marcadas As String() = Nothing
            Dialogo(Of DalmeVel.frmCalendario)(Sub(d)
                                                          marcadas = Marcas(d)
                                                          d.Close()
                                                      End Sub)
            ' The service is stopped before the calendar opens. The dialog still opens, with no
            ' day marked, after a single message.
            Entorno.Detener()
            Entorno.Pulsar(f, "Calendario")
            Assert.Empty(marcadas)
            Assert.Single(Entorno.Mensajes)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Depositos_ListaLosDelDiaYCapturaUnoNuevo()
        Dim f = Polizas(Dia4)
        Try
            Dim titulo As String = ""
            Dim antes As String() = Nothing, despues As String() = Nothing
            Dialogo(Of DalmeVel.frmDepositos)(Sub(d)
                                                         titulo = d.lblEstacion.Text
                                                         ' The day's deposits listed as displayed amounts,
                                                         ' before any capture.
                                                         antes = d.dgDepositos.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("IMPORTE").Value)).ToArray()
                                                         d.cboTipo.SelectedItem = "TRANSFERENCIA"
                                                         d.txtConcepto.Text = "PAGO CLIENTE"
                                                         ' A non-numeric amount is refused with one message,
                                                         ' and nothing is added.
                                                         d.txtImporte.Text = "mil"
                                                         d.btnAgregar.PerformClick()
                                                         ' The second attempt keeps the type and concept
                                                         ' already entered. It adds the amount, shown as
                                                         ' 1,500.50, and stores folio TR-77.
                                                         d.txtImporte.Text = "1500.50"
                                                         d.txtFolio.Text = "TR-77"
                                                         d.btnAgregar.PerformClick()
                                                         despues = d.dgDepositos.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("IMPORTE").Value)).ToArray()
                                                         d.Close()
                                                     End Sub)
            Entorno.Pulsar(f, "Depositos")
            Assert.Equal("GASOLINERA CENTRO   04/03/2024", titulo)
            Assert.Equal({"50,000.00", "12,000.00"}, antes)
            Assert.Equal({"50,000.00", "12,000.00", "1,500.50"}, despues)
            Assert.Equal({"El Importe no es numerico!"}, Entorno.Mensajes)
            SyncLock Servicios.Datos.Candado
                Dim r As DataRow = Servicios.Datos.Tabla("Depositos").Select("strFoliotransferencia = 'TR-77'").Single()
                ' The new deposit is stored with the chosen type, the page's station 577 and the
                ' user who opened the window.
                Assert.Equal("TRANSFERENCIA|577|ADMIN", CStr(r("strtipoDeposito")) & "|" & CStr(r("strEstacion")) & "|" & CStr(r("usuario")))
            End SyncLock
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Transacciones_BuscaUnTicketYActualizaClienteClaveYTarjeta()
        Dim f = Polizas(Dia4)
        Try
            Dim encontrada As String = "", actualizada As String = ""
            Dialogo(Of DalmeVel.frmTransacciones)(Sub(d)
                                                             d.txtTransaccion.Text = "1002"
                                                             d.btnBuscar.PerformClick()
                                                             ' The cells after the first three of the found row
                                                             ' are joined: amount, customer, key and card, in
                                                             ' that order as the database check below shows.
                                                             encontrada = String.Join("|", d.dgTransacciones.Rows(0).Cells.Cast(Of DataGridViewCell)().Skip(3).Select(Function(c) CStr(c.Value)))
                                                             d.txtNoCliente.Text = "20"
                                                             d.txtTarjeta.Text = "9999"
                                                             ' Actualizar writes the new customer and card to the
                                                             ' server row and refreshes the grid; the key stays
                                                             ' 2.
                                                             d.btnActualizar.PerformClick()
                                                             actualizada = String.Join("|", d.dgTransacciones.Rows(0).Cells.Cast(Of DataGridViewCell)().Skip(3).Select(Function(c) CStr(c.Value)))
                                                             ' Searching for ticket 2001 raises the not-found
                                                             ' message. The non-numeric card then raises the
                                                             ' second message, and neither changes data.
                                                             d.txtTransaccion.Text = "2001"
                                                             d.btnBuscar.PerformClick()
                                                             d.txtTarjeta.Text = "x"
                                                             d.btnActualizar.PerformClick()
                                                             d.Close()
                                                         End Sub)
            Entorno.Pulsar(f, "Transacciones")
            Assert.Equal("750.50|15|2|4455", encontrada)
            Assert.Equal("750.50|20|2|9999", actualizada)
            Assert.Equal({"No existe la transaccion!", "Cliente, Clave y Tarjeta deben ser numericos!"}, Entorno.Mensajes)
            SyncLock Servicios.Datos.Candado
                Dim r As DataRow = Servicios.Datos.Tabla("Transacciones").Select("strEstacion = '577' AND transaccion = 1002").Single()
                Assert.Equal("20|2|9999", r("NoCliente") & "|" & r("Clave") & "|" & r("NoTarjeta"))
            End SyncLock
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub A30_ListaAgregaYCancelaLasVentasDelDia()
        ' A30 is opened as SDusuarioA, for whom the Polizas menu click is skipped.
        Dim f = Polizas(Dia4, "SDusuarioA")
        Try
            Dim antes As String() = Nothing, despues As String() = Nothing
            Dialogo(Of DalmeVel.frmA30)(Sub(d)
                                                   antes = d.dgResultados.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Poliza").Value)).ToArray()
                                                   d.txtTelefono.Text = "5599998888"
                                                   ' "A30" does not meet the poliza format. A300000001
                                                   ' is already registered, so its message names the
                                                   ' station. A300000009 is new and is added to the
                                                   ' list.
                                                   d.txtPoliza.Text = "A30"
                                                   d.btnAgregar.PerformClick()
                                                   d.txtPoliza.Text = "A300000001"
                                                   d.btnAgregar.PerformClick()
                                                   d.txtPoliza.Text = "A300000009"
                                                   d.btnAgregar.PerformClick()
                                                   despues = d.dgResultados.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Poliza").Value)).ToArray()
                                                   ' Clicking the Venta cell of the third row, the new
                                                   ' sale, asks for confirmation; the question is
                                                   ' recorded among the messages.
                                                   ClicCelda(d.dgResultados, 2, "Venta")
                                                   d.Close()
                                               End Sub)
            Entorno.Pulsar(f, "A30")
            Assert.Equal({"A300000001", "A300000002"}, antes)
            Assert.Equal({"A300000001", "A300000002", "A300000009"}, despues)
            Assert.Equal("No cumple el formato de Poliza", Entorno.Mensajes(0))
            Assert.StartsWith("Poliza ya registrada:A300000001" & vbLf & "Estación:GASOLINERA CENTRO", Entorno.Mensajes(1))
            Assert.Equal("¿Esta Seguro que Quiere Eliminar la Nota 4?.", Entorno.Mensajes(2))
            SyncLock Servicios.Datos.Candado
                Dim r As DataRow = Servicios.Datos.Tabla("VentasA30").Select("Poliza = 'A300000009'").Single()
                ' The new sale is stored with the page's station, the phone typed and status 0.
                Assert.Equal("577|5599998888|0", r("strEstacion") & "|" & r("Celular") & "|" & r("intEstatus"))
            End SyncLock
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub A30_ServicioCaidoAlAgregar_AvisaSinQueElErrorEscape()
        Dim f = Polizas(Dia4, "SDusuarioA")
        Try
            Dim escapo As Exception = Nothing
            Dialogo(Of DalmeVel.frmA30)(Sub(d)
                                                   ' The service is stopped inside the dialog so that
                                                   ' it is the add, not the opening, that fails.
                                                   Entorno.Detener()
                                                   d.txtTelefono.Text = "5599998888"
                                                   d.txtPoliza.Text = "A300000009"
                                                   Try
                                                       ' Any exception that leaves the click is caught and
                                                       ' kept, so the test can check that the failure
                                                       ' became one message instead.
                                                       d.btnAgregar.PerformClick()
                                                   Catch ex As Exception
                                                       escapo = ex
                                                   End Try
                                                   d.Close()
                                               End Sub)
            Entorno.Pulsar(f, "A30")
            Assert.Null(escapo)
            Assert.Single(Entorno.Mensajes)
        Finally
            Cerrar(f)
        End Try
    End Sub

    ''' <summary>The fuel sales of 577 on the day 4 (server data): "price number:product:total".</summary>
    Private Shared Function Ventas() As String()
        SyncLock Servicios.Datos.Candado
            ' Sorted by price number, then product, so the order of the checked strings is fixed.
            Return Servicios.Datos.Tabla("VentaCombustible").Select("intEstacion = 577 AND datfecha = #2024-03-04#", "intNoPrecio, intProducto").Select(Function(r) CStr(r("intNoPrecio")) & ":" & CStr(r("intProducto")) & ":" & CStr(r("Total"))).ToArray()
        End SyncLock
    End Function

    ''' <summary>Types a value in a box of frmCapturaCombustible and leaves it.</summary>
    Private Shared Sub Teclear(ByVal txt As TextBox, ByVal valor As String)
        txt.Text = valor
        ' Raising OnLostFocus runs the box's leave validation, which is where an invalid entry
        ' raises its "Dato invalido" message.
        Invocar(txt, "OnLostFocus", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub VentaCombustible_CargaGuardaUnPrecioNuevoYEliminaOtro()
        Dim f = Polizas(Dia4)
        Try
            Dim precios As Object() = Nothing
            Dim premium As String = ""
            Dialogo(Of DalmeVel.frmCapturaCombustible)(Sub(d)
                                                                  ' The day's price numbers, 1 and 2, as listed when
                                                                  ' the dialog opens.
                                                                  precios = d.cmbPrecio.Items.Cast(Of Object)().ToArray()
                                                                  premium = d.txtPrecioPremium.Text & "|" & d.txtLitrosPremium.Text & "|" & d.txtDevMagna.Text
                                                                  ' Nuevo starts a new price. The four values typed
                                                                  ' after it are saved by Guardar as price number 3.
                                                                  Entorno.Pulsar(d, "Nuevo")
                                                                  Teclear(d.txtPrecioPremium, "24")
                                                                  Teclear(d.txtLitrosPremium, "100")
                                                                  Teclear(d.txtPrecioMagna, "22")
                                                                  Teclear(d.txtLitrosMagna, "200")
                                                                  Entorno.Pulsar(d, "Guardar")
                                                                  ' Selecting price 2 and pressing Eliminar deletes
                                                                  ' its sales rows.
                                                                  d.cmbPrecio.SelectedItem = 2
                                                                  Entorno.Pulsar(d, "Eliminar")
                                                                  d.Close()
                                                              End Sub)
            Entorno.Pulsar(f, "Venta $")
            Assert.Equal({CObj(1), CObj(2)}, precios)
            Assert.Equal("23.50|1,000.00|20.00", premium)
            Assert.Equal({"Operación correcta. Se guardaron los precios en la Base de Datos.", "Precio eliminado."}, Entorno.Mensajes)
            ' Price 1 is unchanged: 23.50 × 1,000 litres gives 23500 for product 1. Price 2 is
            ' gone. Price 3 holds 24 × 100 = 2400 and 22 × 200 = 4400.
            Assert.Equal({"1:1:23500", "1:2:43800", "1:3:19280", "3:1:2400", "3:2:4400"}, Ventas())
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub VentaCombustible_ConPolizaDelDiaOSinVentas_MensajesDelCodigo()
        Dim f = Polizas(Dia4)
        Try
            Entorno.Pulsar(f, "Procesar")
            Entorno.Pulsar(f, "Guardar")
            Dialogo(Of DalmeVel.frmCapturaCombustible)(Sub(d)
                                                                  ' With the day's poliza saved, deleting a price is
                                                                  ' refused, and the day keeps its four sales rows.
                                                                  Entorno.Pulsar(d, "Eliminar")
                                                                  d.Close()
                                                              End Sub)
            Entorno.Pulsar(f, "Venta $")
            Assert.Equal(4, Ventas().Length)

            ' Day 6 has no sales, so the dialog has nothing to edit or delete.
            f.CtrPoliza1.dtFecha.Value = New Date(2024, 3, 6)
            Dialogo(Of DalmeVel.frmCapturaCombustible)(Sub(d)
                                                                  Entorno.Pulsar(d, "Editar")
                                                                  ' "mucho" fails the leave validation with the
                                                                  ' LitrosMagna message. The valid values typed after
                                                                  ' it are not saved, because Nuevo was never pressed,
                                                                  ' and Eliminar then finds nothing selected.
                                                                  Teclear(d.txtLitrosMagna, "mucho")
                                                                  Teclear(d.txtPrecioPremium, "24")
                                                                  Teclear(d.txtLitrosPremium, "100")
                                                                  Teclear(d.txtPrecioMagna, "22")
                                                                  Teclear(d.txtLitrosMagna, "200")
                                                                  Entorno.Pulsar(d, "Guardar")
                                                                  Entorno.Pulsar(d, "Eliminar")
                                                                  d.Close()
                                                              End Sub)
            Entorno.Pulsar(f, "Venta $")
            ' The first message is from Guardar on the page, the second from the refused delete.
            ' "No se ha registrado la Venta" comes before the LitrosMagna message, from opening
            ' the dialog or from Editar on a day with no sales.
            Assert.Equal({"Poliza Capturada Exitosamente!", "Eliminar poliza antes de modificar!", "No se ha registrado la Venta este dia!",
                          "Dato invalido, Revise nuevamente:LitrosMagna", "Debe de Oprimir el botón de Nuevo para agregar las ventas de combustible.",
                          "Debe seleccionar un elemento antes de eliminarlo."}, Entorno.Mensajes)
        Finally
            Cerrar(f)
        End Try
    End Sub

End Class
