Imports System.Drawing
Imports System.Reflection

''' <summary>
''' The Colectas page (usrColectas and its dialogs) from the main window, against the stand-in
''' server's collections (datos\colectas.xml): station 578 on 2024-03-15, turn 1 (cut 12, 5,100.00
''' collected by three attendants, the 06:00 window broken down, ROSA MENDEZ without collection)
''' and turn 2 (cut 15, fully broken down, end of shift included).
''' </summary>
Public Class ColectasTests

    ''' <summary>
    ''' The day every test lists. Two days before it is used as a day with no collections.
    ''' </summary>
    Private Shared ReadOnly Dia As New Date(2024, 3, 15)

    ''' <summary>The main window of ADMIN on the Colectas page, a station (578), the day, a turn, "Efectivo" pressed.</summary>
    Private Shared Function Abrir(ByVal turno As String, Optional ByVal estacion As String = "578") As DalmeVel.frmFacturasE
        ' Station, date and turn are all set before Efectivo is pressed, because the listing reads
        ' them at that moment.
        Dim f = Entorno.Principal("ADMIN")
        CType(Entorno.Boton(f.MenuD, "Colectas"), IButtonControl).PerformClick()
        Application.DoEvents()
        With f.UsrColectas1
            .cboEstacionesColectas.SelectedValue = estacion
            .dtFecha.Value = Dia
            .cboTurno.SelectedItem = turno
        End With
        Entorno.Pulsar(f, "Efectivo")
        Return f
    End Function

    Private Shared Function Fila(ByVal dg As DataGridView, ByVal columna As String, ByVal valor As String) As DataGridViewRow
        ' FirstOrDefault gives Nothing when no row matches. Celda then throws on .Cells, so an
        ' attendant missing from the grid fails the test there.
        Return dg.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells(columna).Value) = valor)
    End Function

    Private Shared Function Celda(ByVal f As DalmeVel.frmFacturasE, ByVal despachador As String, ByVal columna As String) As DataGridViewCell
        Return Fila(f.UsrColectas1.dgcolectas, "Despachador", despachador).Cells(columna)
    End Function

    ''' <summary>Clicks a cell's content, as the user does.</summary>
    Private Shared Sub Clic(ByVal dg As DataGridView, ByVal c As DataGridViewCell)
        ' The cell is made current before the Protected OnCellContentClick is raised through
        ' reflection, so handlers that read CurrentCell see the clicked cell.
        dg.CurrentCell = c
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dg, {New DataGridViewCellEventArgs(c.ColumnIndex, c.RowIndex)})
        Application.DoEvents()
    End Sub

    ''' <summary>Types a quantity in the Cantidad cell of a denomination and leaves the cell.</summary>
    Private Shared Sub Contar(ByVal dg As DataGridView, ByVal denominacion As Double, ByVal cantidad As String)
        ' The denomination row is matched as a Double, and First throws if that denomination is
        ' absent.
        Dim c = dg.Rows.Cast(Of DataGridViewRow)().First(Function(r) CDbl(r.Cells("Denominacion").Value) = denominacion).Cells("Cantidad")
        dg.CurrentCell = c
        ' BeginEdit(True) selects the cell's text, so the typed quantity replaces it. EndEdit
        ' commits the value so the dialog can recompute its sums, which the tests read right
        ' after.
        dg.BeginEdit(True)
        dg.EditingControl.Text = cantidad
        dg.EndEdit()
    End Sub

    ''' <summary>
    ''' Runs accion on the dialog from its own message loop, once the watcher's tick that found it
    ''' is over, so that the message boxes accion brings up are closed by the watcher too.
    ''' </summary>
    Private Shared Sub AlAbrir(Of T As Form)(ByVal accion As Action(Of T))
        Entorno.AlAbrir(Of T)(Sub(d) d.BeginInvoke(New Action(Sub() accion(d))))
    End Sub

    ''' <summary>The last report viewer open on that report.</summary>
    Private Shared Function Visor(ByVal reporte As String) As RG.Reports.frmViewer
        ' The path is the ReportesPoliza setting followed by the report file name. LastOrDefault
        ' picks the newest matching viewer, or Nothing when none is open.
        Return Application.OpenForms.OfType(Of RG.Reports.frmViewer)().LastOrDefault(Function(v) v.PathReporte = DalmeVel.My.Settings.ReportesPoliza & reporte)
    End Function

    Private Shared Sub Cerrar(ByVal f As Form)
        ' OpenForms is copied with ToArray first, because closing a form changes that collection
        ' while it is being walked.
        For Each v In Application.OpenForms.OfType(Of RG.Reports.frmViewer)().ToArray()
            v.Close()
        Next
        f.Close()
    End Sub

    Private Shared Function Tabla(ByVal nombre As String, ByVal filtro As String) As DataRow()
        ' Reads are made under the same Candado lock that the tests take when they edit these
        ' tables. An empty filter returns every row of the table.
        SyncLock Servicios.Datos.Candado
            Return Servicios.Datos.Tabla(nombre).Select(filtro, "")
        End SyncLock
    End Function

    <Fact>
    Public Sub Efectivo_TurnoPorDespachadorConTotalFoliosYColores()
        Dim f = Abrir("TURNO 1")
        Try
            Dim dg = f.UsrColectas1.dgcolectas
            ' Turn 1 gives one column per collection window, then FIN_TURNO_1 and a row TOTAL
            ' column.
            Assert.Equal({"Fecha", "Despachador", "TPV", "Colecta_0600_0929", "Colecta_0930_1029", "Colecta_1030_1129", "Colecta_1130_1229", "Colecta_1230_1329", "Colecta_1330_1359", "FIN_TURNO_1", "TOTAL"},
                         dg.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Name).ToArray())
            ' The TOTAL row comes last, after the attendants sorted by name.
            Assert.Equal({"JUAN PEREZ", "MARIA LOPEZ", "PEDRO RAMIREZ", "TOTAL"}, dg.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Despachador").Value)).ToArray())
            ' The replaced 750.00 of the 10:00 window does not count.
            Assert.Equal("800.00", Celda(f, "JUAN PEREZ", "Colecta_0930_1029").Value)
            Assert.Equal("1800.00", Celda(f, "JUAN PEREZ", "TOTAL").Value)
            ' The sum over all attendants and windows of turn 1 is 5,100.00, the amount in the
            ' class summary.
            Assert.Equal("5100.00", Celda(f, "TOTAL", "TOTAL").Value)
            Assert.Equal("DINERO", f.UsrColectas1.lblConsulta.Text)
            ' The label lists both cuts of the day, 12 and 15, even though only turn 1 is chosen.
            Assert.Equal("Folios Liquidación:  (12)  (15) ", f.UsrColectas1.lblFolios.Text)
            ' DarkBlue marks a TOTAL cell whose window has an active breakdown. Here that is the
            ' 06:00 window.
            Assert.Equal(Color.DarkBlue, Celda(f, "TOTAL", "Colecta_0600_0929").Style.ForeColor)
            ' 12:00 had a breakdown that was deleted.
            Assert.Equal(Color.DarkRed, Celda(f, "TOTAL", "Colecta_1130_1229").Style.ForeColor)

            ' Propios and Filiales relist the same grid with other amounts and change the title
            ' label.
            Entorno.Pulsar(f, "Propios")
            Assert.Equal("PROPIOS", f.UsrColectas1.lblConsulta.Text)
            Assert.Equal("300.00", Celda(f, "JUAN PEREZ", "TOTAL").Value)
            Entorno.Pulsar(f, "Filiales")
            Assert.Equal("170.00", Celda(f, "TOTAL", "TOTAL").Value)

            f.UsrColectas1.dtFecha.Value = Dia.AddDays(-2)
            Entorno.Pulsar(f, "Efectivo")
            ' A day with no collections clears DataSource to Nothing instead of leaving the old
            ' rows.
            Assert.Null(dg.DataSource)
            Assert.Equal("Folios Liquidación:  (No hay folios liquidados) ", f.UsrColectas1.lblFolios.Text)
            Assert.Empty(Entorno.Mensajes)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Efectivo_577AbiertaPrimero_MuestraSusFolios()
        ' No Polizas nor Fac Creditos page has set Noes yet.
        DalmeVel.Variables.Noes = ""
        Dim f = Abrir("TURNO 1", "577")
        Try
            Assert.Equal("Folios Liquidación:  (21) ", f.UsrColectas1.lblFolios.Text)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Efectivo_EstacionSinServidorTrasOtra_NoMuestraFolios()
        Dim f = Abrir("TURNO 1")
        Try
            f.UsrColectas1.cboEstacionesColectas.SelectedValue = "640"
            Entorno.Pulsar(f, "Efectivo")
            ' With 640 chosen after 578, only the label prefix remains. No folios are carried over
            ' from 578.
            Assert.Equal("Folios Liquidación: ", f.UsrColectas1.lblFolios.Text)
        Finally
            Cerrar(f)
        End Try
    End Sub

    ''' <summary>578 listed, its grid scrolled sideways with the arrow, then an empty listing (640): the page stays up.</summary>
    <Fact>
    Public Sub Efectivo_VacioTrasDesplazarLaRejilla_SiguePintando()
        Dim f = Abrir("TURNO 1")
        Dim errores As New List(Of Exception)
        ' Exceptions thrown inside the message loop, such as painting errors, go to
        ' Application.ThreadException. They are collected here so the test can assert there were
        ' none.
        Dim manejador As Threading.ThreadExceptionEventHandler = Sub(s, e) errores.Add(e.Exception)
        AddHandler Application.ThreadException, manejador
        Try
            Dim dg = f.UsrColectas1.dgcolectas
            ' HorizontalScrollBar is not public, so it is read through reflection.
            Dim barra = CType(GetType(DataGridView).GetProperty("HorizontalScrollBar", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dg), ScrollBar)
            ' A point 5 pixels inside the right end, at half height, falls on the right arrow.
            ' Pressing and releasing it there scrolls the grid sideways.
            Dim flecha As New MouseEventArgs(MouseButtons.Left, 1, barra.Width - 5, barra.Height \ 2, 0)
            GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(barra, {flecha})
            GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(barra, {flecha})
            Assert.NotEqual(0, dg.HorizontalScrollingOffset)

            f.UsrColectas1.cboEstacionesColectas.SelectedValue = "640"
            Entorno.Pulsar(f, "Efectivo")
            ' Refresh forces a synchronous repaint of the grid, now scrolled and empty, and
            ' DoEvents flushes any messages left pending.
            dg.Refresh()
            Application.DoEvents()
            Assert.Empty(errores)
            Assert.Null(dg.DataSource)
        Finally
            ' The handler is removed in Finally so later tests do not collect into this list.
            RemoveHandler Application.ThreadException, manejador
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Desglose_NuevoSeGuardaEImprime()
        Dim f = Abrir("TURNO 1")
        Try
            Dim encabezado As String = ""
            Dim diferencia As String = ""
            AlAbrir(Of DalmeVel.frmDesgloseColecta)(
                Sub(d)
                    ' 11 is the row count of both grids together. The rest are cut 12, collection
                    ' 2 and turn 1.
                    encabezado = String.Join("|", d.dgBilletes.RowCount + d.dgMonedas.RowCount, d.lblFolioCorte.Text, d.lblNoColecta.Text, d.lblTurno.Text)
                    d.txtNoBolsa.Text = "B-103"
                    Contar(d.dgBilletes, 1000, "1")
                    Contar(d.dgBilletes, 200, "1")
                    Contar(d.dgMonedas, 10, "9")
                    Contar(d.dgMonedas, 5, "2")
                    ' At this point bills are 1000 + 200 = 1200 and coins 9 × 10 + 2 × 5 = 100.
                    ' The difference is 1500 − 1300 = 200.
                    diferencia = d.lblsumabilletes.Text & "|" & d.lblsumamorralla.Text & "|" & d.lblDiferencia.Text
                    ' Two 100 bills bring the bills to 1400. With coins at 100 the count matches
                    ' 1500, so the save can go through.
                    Contar(d.dgBilletes, 100, "2")
                    ' The button caption carries the window's amount, so it is built with
                    ' FormatNumber to match the dialog's culture formatting.
                    Entorno.Pulsar(d, "Desglosar $ " & FormatNumber(1500, 2))
                    d.Close()
                End Sub)
            ' The TOTAL cell of a window with no breakdown opens an empty breakdown dialog.
            Clic(f.UsrColectas1.dgcolectas, Celda(f, "TOTAL", "Colecta_0930_1029"))

            Assert.Equal("11|12|2|1", encabezado)
            Assert.Equal("1200|100|" & FormatNumber(200, 2), diferencia)
            Assert.Empty(Entorno.Mensajes)
            Dim nuevo = Tabla("DesgloseColecta", "intActivo = 1 AND strHorario = 'Colecta_0930_1029'").Single()
            Assert.Equal("B-103", nuevo("strNoBolsa"))
            Assert.Equal(1500D, CDec(nuevo("dblMonto")))
            Assert.Equal(1, CInt(nuevo("intTurno")))
            ' The detail rows link to the new header through intIDDesgloce. Their totals must add
            ' up to the 1500 saved.
            Assert.Equal(1500D, Tabla("DesgloseColectaDetalle", "intIDDesgloce = " & CInt(nuevo("intID"))).Sum(Function(r) CDec(r("dblTotal"))))
            Dim v = Visor("rptReporteDesgloceDeposito.rdlc")
            Assert.NotNull(v)
            ' Printing happens on save: the deposit viewer receives the same 1400 in bills and 100
            ' in coins.
            Assert.Equal(1400D, CDec(v.Datos.Rows(0)("suma_billetes")))
            Assert.Equal(100D, CDec(v.Datos.Rows(0)("suma_monedas")))
            Assert.Equal(Color.DarkBlue, Celda(f, "TOTAL", "Colecta_0930_1029").Style.ForeColor)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Desglose_SinBolsaOSinCuadrar_AvisaYNoGuarda()
        Dim f = Abrir("TURNO 1")
        Try
            AlAbrir(Of DalmeVel.frmDesgloseColecta)(
                Sub(d)
                    ' 1000 + 500 matches 1500, but the bag number is still empty, so the first
                    ' press only warns.
                    Contar(d.dgBilletes, 1000, "1")
                    Contar(d.dgBilletes, 500, "1")
                    Entorno.Pulsar(d, "Desglosar $ " & FormatNumber(1500, 2))
                    d.txtNoBolsa.Text = "B-103"
                    ' With the bag set and the 500 removed, only 1000 of 1500 is counted, so the
                    ' second press warns about the mismatch. Neither press saves or prints.
                    Contar(d.dgBilletes, 500, "0")
                    Entorno.Pulsar(d, "Desglosar $ " & FormatNumber(1500, 2))
                    d.Close()
                End Sub)
            Clic(f.UsrColectas1.dgcolectas, Celda(f, "TOTAL", "Colecta_0930_1029"))

            Assert.Equal({"Proporcione el dato No. Bolsa", "No cuadra el monto contra el desgloce de las denominaciones"}, Entorno.Mensajes)
            Assert.Empty(Tabla("DesgloseColecta", "strHorario = 'Colecta_0930_1029'"))
            Assert.Null(Visor("rptReporteDesgloceDeposito.rdlc"))
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Desglose_Existente_ImprimeYEliminar()
        Dim f = Abrir("TURNO 1")
        Try
            Dim cargado As String = ""
            AlAbrir(Of DalmeVel.frmDesgloseColecta)(
                Sub(d)
                    ' The existing breakdown loads its bag number and its sums, 1400 in bills and
                    ' 100 in coins.
                    cargado = d.txtNoBolsa.Text & "|" & d.lblsumabilletes.Text & "|" & d.lblsumamorralla.Text
                    Entorno.Pulsar(d, "Imprimir")
                    Entorno.Pulsar(d, "Eliminar")
                End Sub)
            Clic(f.UsrColectas1.dgcolectas, Celda(f, "TOTAL", "Colecta_0600_0929"))

            Assert.Equal("B-101|1400|100", cargado)
            Assert.Equal(4, Visor("rptReporteDesgloceDeposito.rdlc").Datos.Rows.Count)
            Assert.Equal({"Desgloce eliminado"}, Entorno.Mensajes)
            ' Eliminar only sets intActivo to 0; the row stays in the table. The TOTAL cell then
            ' turns DarkRed.
            Assert.Equal(0, CInt(Tabla("DesgloseColecta", "intID = 1").Single()("intActivo")))
            Assert.Equal(Color.DarkRed, Celda(f, "TOTAL", "Colecta_0600_0929").Style.ForeColor)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Desglose_ConFinDeTurnoDesglosado_PideEliminarlo()
        Dim f = Abrir("TURNO 2")
        Try
            ' The handler closes the dialog should one open, so the click can return.
            AlAbrir(Of DalmeVel.frmDesgloseColecta)(Sub(d) d.Close())
            Clic(f.UsrColectas1.dgcolectas, Celda(f, "TOTAL", "Colecta_1500_1559"))
            Assert.Equal({"Para modificar hay que eliminar el desgloce de FIN DE TURNO"}, Entorno.Mensajes)
            Assert.Equal(Color.DarkBlue, Celda(f, "TOTAL", "FIN_TURNO_2").Style.ForeColor)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Correccion_FilaAnteriorInactivaYNuevaActiva()
        Dim f = Abrir("TURNO 1")
        Try
            Dim filas As Integer = 0
            Dim reemplazada As Color
            AlAbrir(Of DalmeVel.frmColecta_Despachador)(
                Sub(d)
                    filas = d.dgColectas.RowCount
                    ' The replaced collection is kept as an inactive row, shaded LightYellow.
                    reemplazada = Fila(d.dgColectas, "ACTIVO", "0").DefaultCellStyle.BackColor
                    Clic(d.dgColectas, Fila(d.dgColectas, "ACTIVO", "1").Cells("MONTO"))
                    d.txtMonto.Text = "850"
                    d.txtPropios.Text = "120"
                    d.txtFiliales.Text = "0"
                    d.txtCancelacion.Text = "RECONTEO DE LA CAJA"
                    Entorno.Pulsar(d, "Editar")
                    ' The row count before and after is packed into one number. 23 means 2 rows
                    ' before Editar and 3 after.
                    filas = filas * 10 + d.dgColectas.RowCount
                    d.Close()
                End Sub)
            Clic(f.UsrColectas1.dgcolectas, Celda(f, "JUAN PEREZ", "Colecta_0930_1029"))

            Assert.Equal(23, filas)
            Assert.Equal(Color.LightYellow, reemplazada)
            Assert.Equal({"Colecta modificada, folio 13"}, Entorno.Mensajes)
            ' The correction comment is written on the old row, intID 4. A new active row carries
            ' the new amounts.
            Assert.Equal("RECONTEO DE LA CAJA", Tabla("Colectas", "intID = 4").Single()("strComentario"))
            Dim nueva = Tabla("Colectas", "intActivo = 1 AND strHorario = 'Colecta_0930_1029' AND intTPV = 1").Single()
            Assert.Equal(850D, CDec(nueva("dblMonto")))
            Assert.Equal(120D, CDec(nueva("dblPropios")))
            Assert.Equal("850.00", Celda(f, "JUAN PEREZ", "Colecta_0930_1029").Value)

            ' A window already broken down opens nothing.
            Clic(f.UsrColectas1.dgcolectas, Celda(f, "JUAN PEREZ", "Colecta_0600_0929"))
            Assert.False(Application.OpenForms.OfType(Of DalmeVel.frmColecta_Despachador)().Any())
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Correccion_DatosNoNumericosOComentarioCorto_Avisa()
        Dim f = Abrir("TURNO 1")
        Try
            AlAbrir(Of DalmeVel.frmColecta_Despachador)(
                Sub(d)
                    ' Each press below fixes the previous error and leaves one field bad. The
                    ' checks run in order: Monto, Propios, Filiales, then the comment length.
                    ' "ERROR" has 5 characters, fewer than 10.
                    Clic(d.dgColectas, Fila(d.dgColectas, "ACTIVO", "1").Cells("MONTO"))
                    d.txtMonto.Text = "mil"
                    Entorno.Pulsar(d, "Editar")
                    d.txtMonto.Text = "900"
                    d.txtPropios.Text = ""
                    Entorno.Pulsar(d, "Editar")
                    d.txtPropios.Text = "0"
                    d.txtFiliales.Text = "x"
                    Entorno.Pulsar(d, "Editar")
                    d.txtFiliales.Text = "0"
                    d.txtCancelacion.Text = "ERROR"
                    Entorno.Pulsar(d, "Editar")
                    d.Close()
                End Sub)
            Clic(f.UsrColectas1.dgcolectas, Celda(f, "PEDRO RAMIREZ", "Colecta_1130_1229"))

            Assert.Equal({"Debe indicar dato numerico en Monto", "Debe indicar dato numerico en Propios", "Debe indicar dato numerico en Filiales", "Debe indicar al menos 10 posiciones en el comentario!"}, Entorno.Mensajes)
            ' After four rejected presses, row 7 is still active and the table still has 12 rows,
            ' so nothing was saved.
            Assert.Equal(1, CInt(Tabla("Colectas", "intID = 7").Single()("intActivo")))
            Assert.Equal(12, Tabla("Colectas", "").Length)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub FinDeTurno_CorteContraColectasYMontoEnFinTurno()
        Dim f = Abrir("TURNO 1")
        Try
            Dim pantalla As String = ""
            AlAbrir(Of DalmeVel.frmCapturaColectaFinTurno)(
                Sub(d)
                    ' The dialog shows the cut amount 9,900.00 against 5,100.00 collected, and
                    ' their difference 9900 − 5100 = 4,800.00.
                    pantalla = String.Join("|", d.lblDespachador.Text, d.lblHorario.Text, d.lblFolios.Text, d.lblMontoCorte.Text, d.lblSumaColectas.Text, d.lblDiferencia.Text)
                    d.txtMonto.Text = "trescientos"
                    Entorno.Pulsar(d, "Guardar")
                    d.txtMonto.Text = "350.50"
                    Entorno.Pulsar(d, "Guardar")
                End Sub)
            Clic(f.UsrColectas1.dgcolectas, Celda(f, "PEDRO RAMIREZ", "FIN_TURNO_1"))

            Assert.Equal(String.Join("|", "PEDRO RAMIREZ", "FIN_TURNO_1", "12,15", FormatNumber(9900, 2), FormatNumber(5100, 2), FormatNumber(4800, 2)), pantalla)
            Assert.Equal({"Debe indicar dato numerico en Monto", "Colecta de fin de turno registrada, folio 13"}, Entorno.Mensajes)
            ' The dialog closes itself after a valid save.
            Assert.False(Application.OpenForms.OfType(Of DalmeVel.frmCapturaColectaFinTurno)().Any())
            Assert.Equal("350.50", Celda(f, "PEDRO RAMIREZ", "FIN_TURNO_1").Value)
            ' The new end-of-turn amount adds to the turn total: 5100 + 350.50 = 5450.50.
            Assert.Equal("5450.50", Celda(f, "TOTAL", "TOTAL").Value)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub ObtenerDespachadores_FaltantesQuedanEnElTurno()
        Dim f = Abrir("TURNO 1")
        Try
            ' The button is pressed twice, yet Single below finds one row. The missing attendant
            ' is not stored a second time.
            f.UsrColectas1.btnDespachadores.PerformClick()
            f.UsrColectas1.btnDespachadores.PerformClick()
            Dim faltante = Tabla("Colectas", "strDespachador = 'ROSA MENDEZ'").Single()
            ' A missing attendant is stored with amount 0.01, TPV 50 and cut 12, marked by
            ' strVersion.
            Assert.Equal(0.01D, CDec(faltante("dblMonto")))
            Assert.Equal(50, CInt(faltante("intTPV")))
            Assert.Equal(12, CInt(faltante("intFoliocorte")))
            Assert.Equal("DESPACHADORES FALTANTES", faltante("strVersion"))

            ' Efectivo must be pressed again for the grid to show the stored row.
            Entorno.Pulsar(f, "Efectivo")
            Assert.Equal("0.01", Celda(f, "ROSA MENDEZ", "Colecta_0600_0929").Value)
            Assert.Equal("50", Celda(f, "ROSA MENDEZ", "TPV").Value)
            Assert.Empty(Entorno.Mensajes)
        Finally
            Cerrar(f)
        End Try
    End Sub

    ''' <summary>577 (saved as "0577"): the missing attendant is stored once and its grid shows it at 0.01, also after a second click.</summary>
    <Fact>
    Public Sub ObtenerDespachadores_577_FaltanteUnaVezEnSuRejilla()
        Dim f = Abrir("TURNO 1", "577")
        Try
            f.UsrColectas1.btnDespachadores.PerformClick()
            Entorno.Pulsar(f, "Efectivo")
            Assert.Equal("0.01", Celda(f, "JORGE SANCHEZ", "Colecta_0600_0929").Value)
            f.UsrColectas1.btnDespachadores.PerformClick()
            Entorno.Pulsar(f, "Efectivo")
            Assert.Single(Tabla("Colectas", "strDespachador = 'JORGE SANCHEZ'"))
            Assert.Equal("0.01", Celda(f, "JORGE SANCHEZ", "Colecta_0600_0929").Value)
            Assert.Empty(Entorno.Mensajes)
        Finally
            Cerrar(f)
        End Try
    End Sub

    ''' <summary>578 listed, then 640 (no station server) chosen: Obtener Despachadores saves none of 578's missing attendants under 640.</summary>
    <Fact>
    Public Sub ObtenerDespachadores_EstacionSinServidorTrasOtra_NoGuardaFaltantes()
        Dim f = Abrir("TURNO 1")
        Try
            ' The station changes without a new listing. The button must then use 640 and store
            ' nothing left over from 578's listing.
            f.UsrColectas1.cboEstacionesColectas.SelectedValue = "640"
            f.UsrColectas1.btnDespachadores.PerformClick()
            Assert.Empty(Tabla("Colectas", "strDespachador = 'ROSA MENDEZ'"))
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub HojaDeTraslado_GuardaRemisionYDosHojas()
        Dim f = Abrir("TURNO 1")
        Try
            Dim resumen As String = ""
            Dim protege As DataTable = Nothing
            AlAbrir(Of DalmeVel.frmTraslado)(
                Sub(d)
                    ' Turn 1 lacks breakdowns, so its box is disabled. Turns 2 and 3 can be
                    ' checked. Turn 2's cut is 15, its amount 4,800.00 and the difference 4.50.
                    resumen = String.Join("|", d.lblturno1.Text, d.chkturno1.Enabled, d.lblturno2.Text, d.chkturno2.Enabled, d.chkturno3.Enabled, d.lblFoliosLIQ2.Text, d.lblMontoLIQACT2.Text, d.lblSumaDiferencia.Text)
                    d.chkturno2.Checked = True
                    d.chkturno3.Checked = True
                    d.txtNoRemision.Text = "5501"
                    d.txtSellos.Text = "S-77"
                    Entorno.Pulsar(d, "Traslado")
                    ' The protege data is captured right after the first press, which opens the
                    ' viewers.
                    protege = Visor("rptProtege.rdlc").Datos
                    Entorno.Pulsar(d, "Traslado")
                    ' After saving, turn 2 shows remission 5501 and its box is disabled.
                    resumen &= "|" & d.lblRemisionT2.Text & "|" & d.chkturno2.Enabled
                    d.Close()
                End Sub)
            f.UsrColectas1.btnHoja.PerformClick()
            Application.DoEvents()

            Assert.Equal(String.Join("|", "1-2024-03-15 Faltan desgloce(s)", False, "2-2024-03-15", True, True, "15", FormatNumber(4800, 2), FormatNumber(4.5, 2), "5501", False), resumen)
            Assert.Empty(Entorno.Mensajes)
            Assert.Equal(7, protege.Rows.Count)
            Assert.Equal(4790D, CDec(protege.Rows(0)("totalbilletes")))
            Assert.Equal("CUATRO MIL SETECIENTOS NOVENTA Y CINCO PESOS 50/100 M.N.", protege.Rows(0)("importe_en_letra"))
            ' Both viewers are given the same DataTable instance.
            Assert.Same(protege, Visor("rptReporteTraslaso.rdlc").Datos)
            ' Turns 2 and 3 are stored once each, even though Traslado was pressed twice.
            Assert.Equal({2, 3}, Tabla("TrasladosColecta", "NoRemision = '5501' AND strSellos = 'S-77'").Select(Function(r) CInt(r("intTurno"))).OrderBy(Function(n) n).ToArray())
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub HojaDeTraslado_SinRemisionTurnosInvalidosODiferencia_Avisa()
        Dim f = Abrir("TURNO 1")
        Try
            AlAbrir(Of DalmeVel.frmTraslado)(
                Sub(d)
                    d.chkturno2.Checked = True
                    ' With no remission, the first press warns. The second has turn 2 alone
                    ' checked, which is neither turn 1 alone nor a 2-3-4 group, so it warns too.
                    Entorno.Pulsar(d, "Traslado")
                    d.txtNoRemision.Text = "5501"
                    Entorno.Pulsar(d, "Traslado")
                    d.Close()
                End Sub)
            f.UsrColectas1.btnHoja.PerformClick()
            Application.DoEvents()

            ' The cut of turn 2 grows 100.00 over what was collected.
            SyncLock Servicios.Datos.Candado
                ' The seeded table is edited under the same lock Tabla uses.
                Servicios.Datos.Tabla("FoliosLiquidacion").Select("intFoliocorte = 15")(0)("dblMonto") = 4900D
            End SyncLock
            AlAbrir(Of DalmeVel.frmTraslado)(
                Sub(d)
                    d.chkturno2.Checked = True
                    d.chkturno3.Checked = True
                    d.txtNoRemision.Text = "5501"
                    Entorno.Pulsar(d, "Traslado")
                    d.Close()
                End Sub)
            f.UsrColectas1.btnHoja.PerformClick()
            ' Raising cut 15 to 4900 makes the difference exceed 10.00, so the third warning
            ' appears and nothing is stored. Only the pre-existing row remains.
            Application.DoEvents()

            Assert.Equal({"Proprcione el numero de remisión!", "Debe seleccionar el menos un turno, o solo 1 o 2-3-4", "La diferencia no debe ser mayor a $ 10.00 pesos"}, Entorno.Mensajes)
            Assert.Single(Tabla("TrasladosColecta", ""))
            Assert.Null(Visor("rptProtege.rdlc"))
        Finally
            Cerrar(f)
        End Try
    End Sub

    ''' <summary>578 listed, then 577 chosen and its sheet made at once: the remission is stored and summarised for 577.</summary>
    <Fact>
    Public Sub HojaDeTraslado_577TrasListar578_GuardaEn577()
        Dim f = Abrir("TURNO 1")
        Try
            ' 577's cut 21 is nil, so its difference is nil whichever server answers.
            SyncLock Servicios.Datos.Candado
                Servicios.Datos.Tabla("FoliosLiquidacion").Select("intFoliocorte = 21")(0)("dblMonto") = 0D
            End SyncLock
            Dim resumen As String = ""
            AlAbrir(Of DalmeVel.frmTraslado)(
                Sub(d)
                    d.chkturno1.Checked = True
                    d.txtNoRemision.Text = "5601"
                    Entorno.Pulsar(d, "Traslado")
                    Entorno.Pulsar(d, "Traslado")
                    resumen = String.Join("|", d.lblturno1.Text, d.lblRemisionT1.Text, d.lblturno2.Text)
                    d.Close()
                End Sub)
            ' Station 577 is chosen after the handler is registered but before the button is
            ' pressed. The dialog and the saved remission must both follow 577.
            f.UsrColectas1.cboEstacionesColectas.SelectedValue = "577"
            f.UsrColectas1.btnHoja.PerformClick()
            Application.DoEvents()

            Assert.Empty(Entorno.Mensajes)
            Assert.Equal(577, CInt(Tabla("TrasladosColecta", "NoRemision = '5601'").Single()("strEstacion")))
            Assert.Equal("1-2024-03-15|5601|", resumen)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Resumen_ClicEnElTituloMandaElDiaAlVisor()
        Dim f = Abrir("TURNO 2")
        Try
            ' The title label's Click is raised through reflection, as Clic does in the catalogue
            ' tests.
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.UsrColectas1.lblConsulta, {EventArgs.Empty})
            Application.DoEvents()

            Dim v = Visor("rptResumenColectas.rdlc")
            Assert.NotNull(v)
            Assert.Equal(RG.Reports.frmViewer.TipoConsulta.Datos, v.Tipo_Consulta)
            Assert.Equal("DataSet1", v.Datos.TableName)
            Dim esquema As New DalmeVel.DataSet1
            ' The viewer's table must have the columns of DataTable1 in the typed DataSet1, in the
            ' same order.
            Assert.Equal(esquema.Tables("DataTable1").Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray(),
                         v.Datos.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray())
            ' Turn 2 lists five attendants followed by the TOTAL row. Index 3 is LUIS GARCIA and
            ' index 5 is TOTAL.
            Assert.Equal({"JUAN PEREZ", "MARIA LOPEZ", "PEDRO RAMIREZ", "LUIS GARCIA", "ANA TORRES", "TOTAL"}, v.Datos.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Despachador"))).ToArray())
            Assert.Equal("1795.50", v.Datos.Rows(3)("FIN_TURNO"))
            Assert.Equal("9895.50", v.Datos.Rows(5)("TOTAL"))
        Finally
            Cerrar(f)
        End Try
    End Sub

End Class
