Imports System.IO
Imports System.Reflection

''' <summary>
''' The Envios page (frmFacturasE.4.vb) and the invoice extractor (frmExtractorFacturas) from the
''' main window, against the stand-in server's invoices (datos\facturas.xml): station 577 has
''' A-101 (Emitida, CFDI, 2 lines), A-102 (Emitida, CFD), A-103 (Cancelada), A-104 (En Revision)
''' from 2024-03-04 to 2024-03-06, B-7 (Emitida) on 2024-03-10; station 640 has S-20 on 2024-03-05.
''' </summary>
Public Class EnviosTests

    ''' <summary>The main window of ADMIN on the Envios page, station 577, 2024-03-04 to 06, folios 1 to 999.</summary>
    Private Shared Function Abrir() As DalmeVel.frmFacturasE
        ' Principal calls Iniciar, which reloads the seed data and clears Mensajes and the dialog
        ' handlers, so every test starts from the same invoices. Boton searches MenuD recursively
        ' for the IButtonControl captioned "Envios", and DoEvents lets the page switch finish
        ' before the filters are set.
        Dim f = Entorno.Principal("ADMIN")
        CType(Entorno.Boton(f.MenuD, "Envios"), IButtonControl).PerformClick()
        Application.DoEvents()
        ' These filters frame every search in the tests below unless a test changes them: station
        ' 577, 4 to 6 March and folios 1 to 999 cover A-101 to A-104 but leave out B-7, dated the
        ' 10th.
        f.cboEstacion.SelectedValue = "577"
        f.dtFecha_inicial.Value = New Date(2024, 3, 4)
        f.dtFecha_final.Value = New Date(2024, 3, 6)
        f.txtFolio_inicial.Text = "1"
        f.txtFolio_final.Text = "999"
        Return f
    End Function

    ''' <summary>The value of columna in each listed row (without one: "L-Folio").</summary>
    Private Shared Function Listadas(ByVal f As DalmeVel.frmFacturasE, Optional ByVal columna As String = Nothing) As String()
        ' Rows are read in grid order, so the assertions check order as well as content. Without
        ' columna, a row with L "A" and Folio 101 gives "A-101"; with columna, CStr gives the raw
        ' cell text.
        Return f.dgListaFacturaCreditos.Rows.Cast(Of DataGridViewRow)().
            Select(Function(r) If(columna Is Nothing, CStr(r.Cells("L").Value & "-" & r.Cells("Folio").Value), CStr(r.Cells(columna).Value))).ToArray()
    End Function

    Private Shared Function Campo(ByVal f As DalmeVel.frmFacturasE, ByVal nombre As String) As Object
        ' Reads a non-public instance field by reflection; a wrong name makes GetField return
        ' Nothing, and the GetValue call then throws.
        Return GetType(DalmeVel.frmFacturasE).GetField(nombre, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    <Fact>
    Public Sub Procesar_ListaLasFacturasDeLaEstacionFechasFoliosSerieYRFC()
        Dim f = Abrir()
        Try
            ' Pulsar clicks Procesar and pumps messages once, so the grid is already filled when
            ' the assertions run.
            Entorno.Pulsar(f, "Procesar")
            ' With the default filters, all four invoices of station 577 in the date range are
            ' listed in folio order, whatever their status.
            Assert.Equal({"A-101", "A-102", "A-103", "A-104"}, Listadas(f))
            Assert.Equal({"Emitida", "Emitida", "Cancelada", "En Revision"}, Listadas(f, "Estatus"))
            ' The client addresses are checked only for the first two rows, A-101 and A-102.
            Assert.Equal({"pagos@transportes.example", "facturas@constructora.example"}, Listadas(f, "Correo").Take(2).ToArray())
            Assert.Equal({"1501", "No Aplica"}, Listadas(f, "Cliente_UG").Take(2).ToArray())
            ' The expected text uses FormatNumber with two decimals, so it follows the current
            ' culture's separators in the same way the grid's text is compared.
            Assert.Equal(FormatNumber(1160, 2), Listadas(f, "Total")(0))
            Assert.False(f.dgListaFacturaCreditos.Columns("Emisor").Visible)
            ' A non-empty result enables both buttons; the no-results test checks that they go
            ' disabled again.
            Assert.True(f.btnSeleccionaTodos.Enabled AndAlso f.btnPrintAll.Enabled)

            ' The folio range is inclusive at both ends: 102 to 103 keeps A-102 and A-103 and
            ' drops A-101 and A-104.
            f.txtFolio_inicial.Text = "102"
            f.txtFolio_final.Text = "103"
            Entorno.Pulsar(f, "Procesar")
            Assert.Equal({"A-102", "A-103"}, Listadas(f))

            f.txtFolio_inicial.Text = "1"
            ' The final folio is still 103 from the step above, so the range is 1 to 103, which
            ' still includes folio 7. Moving the end date to 31 March brings B-7 into range, and
            ' the series and RFC filters then leave only B-7.
            f.dtFecha_final.Value = New Date(2024, 3, 31)
            f.txtSerie.Text = "B"
            f.txtEnviosRFC.Text = "XYZ010101AB1"
            Entorno.Pulsar(f, "Procesar")
            Assert.Equal({"B-7"}, Listadas(f))
            ' Three searches with valid input raised no message box at all.
            Assert.Empty(Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Procesar_DatosInvalidosOSinResultados_AvisoSinBuscar()
        Dim f = Abrir()
        Try
            ' Each press below breaks one check, and the watcher closes the resulting box and
            ' records its text; the folio texts are restored afterwards so that the next press
            ' fails only on its own check.
            f.txtFolio_inicial.Text = "abc"
            Entorno.Pulsar(f, "Procesar")
            f.txtFolio_inicial.Text = "1"
            ' An empty final folio is reported as not numeric.
            f.txtFolio_final.Text = ""
            Entorno.Pulsar(f, "Procesar")
            f.txtFolio_inicial.Text = "200"
            f.txtFolio_final.Text = "100"
            Entorno.Pulsar(f, "Procesar")
            f.txtFolio_inicial.Text = "1"
            f.txtFolio_final.Text = "999"
            ' A start date of 7 March against an end date of 6 March is the inverted-date case.
            f.dtFecha_inicial.Value = New Date(2024, 3, 7)
            Entorno.Pulsar(f, "Procesar")
            f.dtFecha_inicial.Value = New Date(2024, 3, 4)
            ' SelectedIndex -1 leaves no station chosen.
            f.cboEstacion.SelectedIndex = -1
            Entorno.Pulsar(f, "Procesar")
            ' Exactly five messages in press order, and an empty grid, show that each invalid
            ' press stopped with one warning and listed nothing.
            Assert.Equal({"Folio inicial no es numerico", "Folio final no es numerico", "Folio inicial no puede ser superior al folio final",
                          "Fecha inicial no puede ser mayor a la fecha final", "Seleccione una estacion de la lista"}, Entorno.Mensajes)
            Assert.Empty(Listadas(f))

            Entorno.Mensajes.Clear()
            ' Station 578 has no invoices in the data, so a valid search yields the single
            ' no-results box and leaves both buttons disabled.
            f.cboEstacion.SelectedValue = "578"
            Entorno.Pulsar(f, "Procesar")
            Assert.Equal({"No se encontraron resultado(s)"}, Entorno.Mensajes)
            Assert.False(f.btnSeleccionaTodos.Enabled OrElse f.btnPrintAll.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SeleccionaTodos_MarcaTodasYLuegoLasDesmarca()
        Dim f = Abrir()
        Try
            Entorno.Pulsar(f, "Procesar")
            ' The first click sets the checkbox in column 0 of all four rows and changes the
            ' caption; the second click clears every box and restores the caption.
            f.btnSeleccionaTodos.PerformClick()
            Assert.Equal({True, True, True, True}, f.dgListaFacturaCreditos.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CBool(r.Cells(0).Value)).ToArray())
            Assert.Equal("Quitar Seleccion", f.btnSeleccionaTodos.Text)
            f.btnSeleccionaTodos.PerformClick()
            Assert.Equal({False, False, False, False}, f.dgListaFacturaCreditos.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CBool(r.Cells(0).Value)).ToArray())
            Assert.Equal("Seleccionar Todos", f.btnSeleccionaTodos.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Enviar_EncolaElCorreoDelClienteYLaCopiaDeLasEmitidasMarcadas()
        Dim f = Abrir()
        Try
            Entorno.Pulsar(f, "Procesar")
            ' With nothing marked, Enviar first asks for confirmation. The watcher answers Yes,
            ' the default of Respuesta, and the program then reports that nothing is selected;
            ' both texts are recorded in that order.
            Entorno.Pulsar(f, "Enviar")
            Assert.Equal({"¿Desea enviar las facturas a los clientes?", "No hay facturas seleccionadas!"}, Entorno.Mensajes)

            Entorno.Mensajes.Clear()
            ' All four rows are marked, but only the Emitida ones are sent: A-101 and A-102 give
            ' "2 Facturas", while the cancelled and in-review invoices are skipped.
            f.btnSeleccionaTodos.PerformClick()
            f.txtCC.Text = "cobranza@empresa.example"
            Entorno.Pulsar(f, "Enviar")
            Assert.Contains("2 Facturas en proceso de envió", Entorno.Mensajes.Last())
            Assert.Contains("Correo enviados a Clientes", Entorno.Mensajes.Last())
            ' The server works on other threads, so its tables are read under Candado.
            SyncLock Servicios.Datos.Candado
                ' Each sent invoice is queued twice, once to the client's address and once to the
                ' CC address: 2 invoices × 2 addresses = 4 rows. The rows are sorted so that
                ' insertion order does not matter.
                Dim cola = Servicios.Datos.Tabla("EnviosCorreo").Rows.Cast(Of DataRow)().
                    Select(Function(r) r("strLetraFolio") & "-" & r("intFactura") & " " & r("strcorreo") & " " & r("strRFCEmpresa")).OrderBy(Function(t) t).ToArray()
                Assert.Equal({"A-101 cobranza@empresa.example XEE010101EE5", "A-101 pagos@transportes.example XEE010101EE5",
                              "A-102 cobranza@empresa.example XEE010101EE5", "A-102 facturas@constructora.example XEE010101EE5"}, cola)
            End SyncLock
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ImprimirSeleccion_CadaEmitidaEnElVisorConSuPlantilla()
        Dim f = Abrir()
        Try
            ' Extending the end date to the 10th lists B-7 as well, giving five rows.
            f.dtFecha_final.Value = New Date(2024, 3, 10)
            Entorno.Pulsar(f, "Procesar")
            ' With nothing marked, printing reports no selection.
            f.btnPrintAll.PerformClick()
            Assert.Equal({"No hay facturas seleccionadas! (O puede ser que la(s) factura(s) no exten Emitida(s), Revise el estatus!)"}, Entorno.Mensajes)

            Entorno.Mensajes.Clear()
            ' B-7 is cancelled on the server after it was listed as Emitida: it counts as an error.
            SyncLock Servicios.Datos.Candado
                ' The server row is changed directly, while the grid still shows B-7 as Emitida.
                Servicios.Datos.Tabla("FacturaEnc").Select("LetraFolio = 'B' AND NoFactura = 7")(0)("Estatus") = 9
            End SyncLock
            ' Select-all marks every row, but only rows shown as Emitida are processed: A-101,
            ' A-102 and B-7.
            f.btnSeleccionaTodos.PerformClick()
            f.btnPrintAll.PerformClick()
            Assert.Equal({"Se procesaron todas las facturas"}, Entorno.Mensajes)
            ' frmImp is private, so the progress popup is reached through Campo.
            Dim popup = CType(Campo(f, "frmImp"), DalmeVel.frmPopUpImpresion)
            ' Three to process and three processed: two print, and B-7, now cancelled on the
            ' server, is counted as the one error.
            Assert.Equal({3, 3, 2, 1}, {popup.Totales, popup.Procesadas, popup.Correctas, popup.Errores})
            ' The viewers are taken from Application.OpenForms after printing.
            Dim visores = Application.OpenForms.OfType(Of RG.Reports.frmViewer)().ToArray()
            Try
                ' Each viewer is a window of the thread that runs the program's windows (the test's).
                Assert.All(visores, Sub(v) Assert.False(v.InvokeRequired))
                ' Each viewer is described by its template file name followed by the NoFactura of
                ' each data row. A-101 uses the CFDI template with one row per line (two rows),
                ' and A-102 uses the plain template with one row. Backslashes are turned into
                ' slashes so that GetFileName also splits Windows-style paths.
                Assert.Equal({"rptFacturaCFDICredito.rdlc 101 101", "rptFactura.rdlc 102"},
                             visores.Select(Function(v) Path.GetFileName(v.PathReporte.Replace("\", "/")) & " " & String.Join(" ", v.Datos.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("NoFactura"))))).ToArray())
                ' The line descriptions keep the order of the invoice's lines.
                Assert.Equal({"MAGNA", "PREMIUM"}, visores(0).Datos.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("DetDescripcion"))).ToArray())
                ' The CFDI viewer's data carries the invoice's fiscal folio.
                Assert.Equal("A1B2C3D4-0000-4000-8000-000000000101", visores(0).Datos.Rows(0)("FolioFiscalSAT"))
                Assert.Equal("dsFactura", visores(1).Datos.TableName)
            Finally
                ' The viewers are closed in an inner Finally, so a failing assertion still leaves
                ' no viewer open for the next test.
                For Each v In visores
                    v.Close()
                Next
            End Try
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Limpiar_DejaLaPaginaComoAlEntrar()
        Dim f = Abrir()
        Try
            ' A series, a CC and a full selection are set before Limpiar, so that each reset below
            ' has something to undo.
            f.txtSerie.Text = "A"
            f.txtCC.Text = "cobranza@empresa.example"
            Entorno.Pulsar(f, "Procesar")
            f.btnSeleccionaTodos.PerformClick()
            Entorno.Pulsar(f, "Limpiar")
            Assert.Empty(Listadas(f))
            Assert.Equal({"", "", "", "", ""}, {f.txtFolio_inicial.Text, f.txtFolio_final.Text, f.txtSerie.Text, f.txtEnviosRFC.Text, f.txtCC.Text})
            ' Only the date part is compared, because the picker's value may carry a time of day.
            Assert.Equal({Today, Today}, {f.dtFecha_inicial.Value.Date, f.dtFecha_final.Value.Date})
            ' Clearing the list also disables both buttons and puts the select-all caption back,
            ' even though the selection had changed it.
            Assert.False(f.btnSeleccionaTodos.Enabled OrElse f.btnPrintAll.Enabled)
            Assert.Equal("Seleccionar Todos", f.btnSeleccionaTodos.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Estacion_OtraEstacionRepiteLaBusquedaYEnterPasaALaFecha()
        Dim f = Abrir()
        Try
            Entorno.Pulsar(f, "Procesar")
            ' With a list already shown, choosing another station repeats the search without
            ' pressing Procesar; DoEvents lets the change handlers run.
            f.cboEstacion.SelectedValue = "640"
            Application.DoEvents()
            Assert.Equal({"S-20"}, Listadas(f))
            Assert.Equal("compras@agricola.example", Listadas(f, "Correo")(0))

            f.cboEstacion.Focus()
            ' OnKeyDown is Protected, so it is raised by reflection, as a real Enter key would
            ' raise it.
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.cboEstacion, {New KeyEventArgs(Keys.Enter)})
            ' The focus may move only after queued messages run, so Esperar pumps them for up to
            ' five seconds.
            Assert.True(Entorno.Esperar(Function() f.dtFecha_inicial.Focused, 5))
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the extractor from the Envios page; accion fills it and presses Extraer (or closes it).
    ''' </summary>
    Private Shared Sub Extraer(ByVal accion As Action(Of DalmeVel.frmExtractorFacturas))
        ' The handler is registered before the extractor opens. The watcher removes a handler once
        ' it has used it, so each call handles a single opening.
        Dim f = Abrir()
        Try
            ' Run after the watcher's tick, so that the watcher closes the boxes the extractor shows.
            Entorno.AlAbrir(Of DalmeVel.frmExtractorFacturas)(Sub(d) d.BeginInvoke(New Action(Sub() accion(d))))
            ' The code after Pulsar runs once the click handler returns, and the main window is
            ' then closed in Finally even if the action failed.
            Entorno.Pulsar(f, "Extractor")
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Extractor_EscribeLosXMLYPDFDelClienteYAvisa()
        ' The files' paths are relative under mono: they go to a folder of the test's own.
        Dim anterior As String = Environment.CurrentDirectory
        ' A fresh GUID-named temporary folder keeps the files of this run apart from other runs.
        ' Switching CurrentDirectory makes the relative paths land there, and the previous
        ' directory is restored in Finally.
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "EnviosTests" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(carpeta)
        Environment.CurrentDirectory = carpeta
        ' The extractor is captured from inside the handler so that its label and progress bar can
        ' be read after Extraer returns.
        Dim extractor As DalmeVel.frmExtractorFacturas = Nothing
        Try
            Extraer(Sub(d)
                        extractor = d
                        d.txtRFC.Text = "XYZ010101AB1"
                        d.dtFechainicial.Value = New Date(2024, 3, 4)
                        d.dtFechaFinal.Value = New Date(2024, 3, 5)
                        d.cboRFCEmisor.SelectedItem = "XEE010101EE5"
                        d.btnExtraer.PerformClick()
                    End Sub)
            ' Two boxes in order: the end of the CFD phase, then the final notice.
            Assert.Equal({"Fin de CFD!", "Archivos creados"}, Entorno.Mensajes)
            ' 2 CFD (K-10, K-11), then 1 CFDI (F-500) and 2 SIO8 (A-101, A-103): the last phase ends at 3 of 3.
            Assert.Equal("Procesadas 3 de WS(2): 3", extractor.lblMensaje.Text)
            ' The progress bar ends full, at 3 of 3.
            Assert.Equal({3, 3}, {extractor.ProgressBar1.Value, extractor.ProgressBar1.Maximum})
            Const Konesh As String = "C:\GalnodorSystem\Temporales\XEE010101EE5\KONESH\"
            Const Sio8 As String = "C:\GalnodorSystem\Temporales\XEE010101EE5\SIO8\"
            ' The file names are matched exactly as the extractor writes them, including the
            ' leading space in the KONESH XML and PDF folders.
            Assert.StartsWith("<Comprobante version=""2.2"" serie=""K"" folio=""10""", File.ReadAllText(Konesh & "XML\ XEE010101EE5-K-10.xml"))
            ' A cancelled invoice gets " __CANCELADO" appended to its PDF name.
            Assert.Equal("%PDF-1.4 Factura XEE010101EE5-K-11 %%EOF", File.ReadAllText(Konesh & "PDF\ XEE010101EE5-K-11 __CANCELADO.pdf"))
            Assert.Contains("Folio=""500""", File.ReadAllText(Konesh & "XML\ XEE010101EE5-F-500.xml"))
            Assert.True(File.Exists(Konesh & "PDF\ XEE010101EE5-F-500.pdf"))
            ' The Sio8 files go straight into that folder, without XML or PDF subfolders.
            Assert.Contains("Folio=""101""", File.ReadAllText(Sio8 & "XEE010101EE5-A-101.xml"))
            Assert.True(File.Exists(Sio8 & "XEE010101EE5-A-103 __CANCELADO.pdf"))
            ' Another client's (K-12, A-102) and another issuer's (F-900) are left out.
            Assert.False(File.Exists(Konesh & "PDF\ XEE010101EE5-K-12.pdf") OrElse File.Exists(Sio8 & "XEE010101EE5-A-102.xml") OrElse File.Exists(Konesh & "XML\ XAA010101AA1-F-900.xml"))
        Finally
            Environment.CurrentDirectory = anterior
            Try
                ' The folder and its contents are deleted recursively.
                Directory.Delete(carpeta, True)
            Catch ex As IOException
                ' Under MONO_IOMAP=all (mono 6) a folder made with a backslash path can't be emptied.
            End Try
        End Try
    End Sub

    <Fact>
    Public Sub Extractor_RFCInvalidoSinRFCNiSerieOFoliosInvertidos_AvisoSinExtraer()
        ' Three presses, each failing a different check: an RFC that is too short; no RFC and no
        ' series; and a final folio of 10 below an initial folio of 20. Close then ends the
        ' dialog, since no extraction ran.
        Extraer(Sub(d)
                    d.txtRFC.Text = "XYZ"
                    d.btnExtraer.PerformClick()
                    d.txtRFC.Text = ""
                    d.txtSerie.Text = ""
                    d.btnExtraer.PerformClick()
                    d.txtSerie.Text = "K"
                    d.txtFolioInicial.Text = "20"
                    d.txtFolioFinal.Text = "10"
                    d.btnExtraer.PerformClick()
                    d.Close()
                End Sub)
        ' Exactly three warnings show that no press got past validation.
        Assert.Equal({"RFC Cliente invalido!", "Debe proporcionar al menos RFC o Serie!", "El Folio Final no puede ser menor al Folio Inicial"}, Entorno.Mensajes)
    End Sub

    <Fact>
    Public Sub Extractor_FolioNoNumerico_AvisoSinExtraer()
        Extraer(Sub(d)
                    ' Close is in Finally so that, if the assertion inside fails, the dialog still
                    ' ends and Pulsar can return.
                    Try
                        d.txtSerie.Text = "K"
                        ' "1O" ends in a letter O, so the folio is not numeric.
                        d.txtFolioInicial.Text = "1O"
                        d.btnExtraer.PerformClick()
                        Assert.True(d.btnExtraer.Visible)
                    Finally
                        d.Close()
                    End Try
                End Sub)
        ' A single warning, and the button still visible, show that the press was rejected.
        Assert.Equal({"Los folios deben ser numericos"}, Entorno.Mensajes)
    End Sub

End Class
