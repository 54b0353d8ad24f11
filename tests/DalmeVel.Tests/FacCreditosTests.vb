Imports System.Reflection

''' <summary>
''' The Fac Creditos page (ctrFacturacionCreditos) and the dialogs it opens, from the main window
''' against the stand-in server (datos\creditos.xml; clients, branches and products of
''' datos\catalogos.xml, credit notes of datos\notas.xml). Station 577, cut 2024-03-05.
''' </summary>
Public Class FacCreditosTests

    ''' <summary>
    ''' Every date in these tests is derived from this cut day.
    ''' </summary>
    Private Shared ReadOnly Dia5 As New Date(2024, 3, 5)

    ''' <summary>The main window on the Fac Creditos page, station 577, inner tab pestana.</summary>
    Private Shared Function Pagina(ByVal pestana As Integer, Optional ByVal usuario As String = "ADMIN") As DalmeVel.frmFacturasE
        ' Principal reloads the seed data, so invoices made by an earlier test are gone. usuario
        ' decides permissions, and the permission tests use "ES0001".
        Dim f = Entorno.Principal(usuario)
        CType(Entorno.Boton(f.MenuD, "Fac Creditos"), IButtonControl).PerformClick()
        Application.DoEvents()
        With f.CtrFacturacionCreditos2
            .cboEstacion.SelectedValue = "577"
            ' The inner tabs these tests use are 0 Filiales, 1 Tradicional, 2 Otros, 3 Vales a
            ' credito and 4 Marino; DoEvents lets the selected tab load its data.
            .TabControl1.SelectedIndex = pestana
        End With
        Application.DoEvents()
        Return f
    End Function

    Private Shared Sub Invocar(ByVal c As Control, ByVal metodo As String, ByVal e As EventArgs)
        ' The protected handler is found by its exact parameter type, e.GetType(), so a
        ' KeyEventArgs reaches OnKeyDown(KeyEventArgs). Raising the event this way runs the
        ' control's handlers as user input would, and DoEvents then runs whatever they posted.
        c.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a label or a radio as the user does.</summary>
    Private Shared Sub Clic(ByVal c As Control)
        ' Labels have no PerformClick, so OnClick raises Click directly.
        Invocar(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Clicks the content of a grid's cell.</summary>
    Private Shared Sub ClicCelda(ByVal dg As DataGridView, ByVal fila As Integer, ByVal columna As String)
        ' CurrentCell is set first, so that handlers reading the current cell or row see the
        ' clicked one; the event arguments carry the column index and the row.
        dg.CurrentCell = dg.Rows(fila).Cells(columna)
        Invocar(dg, "OnCellContentClick", New DataGridViewCellEventArgs(dg.Columns(columna).Index, fila))
    End Sub

    ''' <summary>Enter in a box that has the focus, as the user types it.</summary>
    Private Shared Sub Enter(ByVal c As Control)
        ' Focus takes effect only in an active window, and key handlers may depend on which
        ' control has the focus.
        c.FindForm().Activate()
        c.Focus()
        Invocar(c, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>"col|col|..." of each row of the grid.</summary>
    Private Shared Function Filas(ByVal dg As DataGridView, ParamArray columnas As String()) As String()
        ' CStr of an empty cell gives "". For example, CTE 2001 and TOTAL FormatCurrency(469.8, 2)
        ' join into "2001|" followed by that formatted total.
        Return dg.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", columnas.Select(Function(c) CStr(r.Cells(c).Value)))).ToArray()
    End Function

    ''' <summary>The modal forms the tests handled, disposed before the window closes.</summary>
    Private Shared ReadOnly Abiertos As New List(Of Form)

    ''' <summary>
    ''' Entorno.AlAbrir, keeping the form: the program never disposes its dialogs, and under mono the
    ''' finalizer of one whose owner window is gone brings the test runner down.
    ''' </summary>
    Private Shared Sub AlAbrir(Of T As Form)(ByVal accion As Action(Of T))
        ' The form is added before accion runs, so Cerrar disposes it even if accion throws.
        Entorno.AlAbrir(Of T)(Sub(d)
                                  Abiertos.Add(d)
                                  accion(d)
                              End Sub)
    End Sub

    ''' <summary>Picks the client of that number in the catalogue dialog when it opens.</summary>
    Private Shared Sub ElegirCliente(ByVal cliente As String)
        ' First throws if the catalogue has no row for that client, which fails the test in the
        ' watcher.
        AlAbrir(Of DalmeVel.frmCatalogo)(Sub(d)
                                                    Dim fila = d.dgCatalogo.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("lngCliente").Value) = cliente)
                                                    ' Setting CurrentCell selects the row that Aceptar
                                                    ' returns.
                                                    d.dgCatalogo.CurrentCell = fila.Cells("lngCliente")
                                                    Entorno.Pulsar(d, "Aceptar")
                                                End Sub)
    End Sub

    ''' <summary>
    ''' Runs accion on a modal form of type T once it is on screen, outside the watcher (and not
    ''' while the form still loads), so that its own message boxes are watched too.
    ''' </summary>
    Private Shared Sub Dialogo(Of T As Form)(ByVal accion As Action(Of T))
        AlAbrir(Of T)(Sub(d)
                                  ' The watcher has already removed this handler, so during OnLoad
                                  ' it is registered again and the next tick retries once loading
                                  ' is over.
                                  If New Diagnostics.StackTrace().GetFrames().Any(Function(m) m.GetMethod().Name = "OnLoad") Then
                                      Dialogo(accion)
                                  Else
                                      ' Posted with BeginInvoke, accion runs after the watcher's
                                      ' tick returns, so the watcher can close the boxes that
                                      ' accion triggers.
                                      d.BeginInvoke(New Action(Sub() accion(d)))
                                  End If
                              End Sub)
    End Sub

    ''' <summary>The invoice of that series and folio (server data).</summary>
    Private Shared Function Factura(ByVal serie As String, ByVal folio As Integer) As DataRow
        SyncLock Servicios.Datos.Candado
            ' Single throws unless exactly one invoice matches. The lock keeps the server threads
            ' from changing the table while it is read.
            Return Servicios.Datos.Tabla("FacturaEnc").Select("LetraFolio = '" & serie & "' AND NoFactura = " & folio).Single()
        End SyncLock
    End Function

    Private Shared Function Partidas(ByVal serie As String, ByVal folio As Integer, ByVal columna As String) As String()
        SyncLock Servicios.Datos.Candado
            ' The "Partida" sort returns the lines in line order; the folio column of the lines is
            ' named Factura, not NoFactura.
            Return Servicios.Datos.Tabla("FacturaDet").Select("LetraFolio = '" & serie & "' AND Factura = " & folio, "Partida").Select(Function(r) CStr(r(columna))).ToArray()
        End SyncLock
    End Function

    ''' <summary>Series and folio of "Factura registrada:X-n", the last such message.</summary>
    Private Shared Function Registrada() As String()
        ' "Factura registrada:" is 19 characters, so "Factura registrada:GK-1" gives {"GK", "1"}.
        ' Last throws if no such message was recorded.
        Return Entorno.Mensajes.Last(Function(m) m.StartsWith("Factura registrada:")).Substring(19).Split("-"c)
    End Function

    ''' <summary>The report viewer opened for the invoice (its Datos: one row per line).</summary>
    Private Shared Function Impresa(ByVal serie As String, ByVal folio As Integer) As RG.Reports.frmViewer
        ' Single requires exactly one open viewer whose first row matches the invoice. Both sides
        ' are compared as text, so the numeric type of NoFactura does not matter.
        Return Application.OpenForms.OfType(Of RG.Reports.frmViewer)().Single(Function(v) v.Datos.Rows.Count > 0 AndAlso CStr(v.Datos.Rows(0)("LetraFolio")) = serie AndAlso CStr(v.Datos.Rows(0)("NoFactura")) = CStr(folio))
    End Function

    Private Shared Sub Cerrar(ByVal f As Form)
        ' The viewers are closed before the dialogs are disposed and the window is closed.
        ' Abiertos is shared by all tests, so it is cleared here.
        For Each v In Application.OpenForms.OfType(Of RG.Reports.frmViewer)().ToArray()
            v.Close()
        Next
        For Each d In Abiertos
            d.Dispose()
        Next
        Abiertos.Clear()
        f.Close()
    End Sub

    <Fact>
    Public Sub Filiales_ProcesarListaPorClienteYFacturarLosSacaDeLaLista()
        Dim f = Pagina(0)
        Try
            With f.CtrFacturacionCreditos2
                ' The cut is set before Procesar, since the list depends on it.
                .datCorte.Value = Dia5
                Entorno.Pulsar(f, "Procesar")
                ' The cut on the 5th lists one client with its area, department and total.
                Assert.Equal({"2001|TRANSPORTES FILIAL CENTRO SA DE CV|MATRIZ|FLOTILLA|" & FormatCurrency(3518.6, 2)}, Filas(.dgResultadosFacturas, "CTE", "NOMBRE CLIENTE", "NOMBRE AREA", "NOMBRE DEPTO", "TOTAL"))
                ' Clicking the client fills the detail by product: 939.60 + 2579.00 = 3518.60, the
                ' client's total.
                ClicCelda(.dgResultadosFacturas, 0, "NOMBRE CLIENTE")
                Assert.Equal({"32011|MAGNA|" & FormatCurrency(939.6, 2), "34006|DIESEL|" & FormatCurrency(2579, 2)}, Filas(.dgResultadosDetalle, "PRODUCTO", "NOMPRODUCTO", "TOTAL"))
                ' The Notas radio lists the filial notes instead of the vouchers.
                .rdNotas.Checked = True
                ' Setting Checked alone does not list anything; the radio's click handler does the
                ' listing.
                Clic(.rdNotas)
                Assert.Equal({"2001|" & FormatCurrency(758.7, 2)}, Filas(.dgResultadosFacturas, "CTE", "TOTAL"))

                .rdVales.Checked = True
                Clic(.rdVales)
                ' The invoice date, one day after the cut, becomes the stored emission date.
                .datFechaFactura.Value = Dia5.AddDays(1)
                Entorno.Pulsar(f, "Facturar")
                Dim folio = Registrada()
                Dim enc = Factura(folio(0), CInt(folio(1)))
                Assert.Equal(2001, CInt(enc("ClienteUnico")))
                ' The invoice total equals the listed total, and its lines are the two
                ' transactions behind it.
                Assert.Equal(3518.6D, CDec(enc("Total")))
                Assert.Equal(11, CInt(enc("Tipo")))
                Assert.StartsWith("2024-03-06", CStr(enc("FechaEmision")))
                Assert.Equal({"7001", "7002"}, Partidas(folio(0), CInt(folio(1)), "Transaccion"))

                ' Invoiced, they leave the list; the movement after the cut stays.
                .datCorte.Value = Dia5.AddDays(3)
                ' With the cut on the 8th, only 469.80 is left: the movement dated after the 5th.
                Entorno.Pulsar(f, "Procesar")
                Assert.Equal({"2001|" & FormatCurrency(469.8, 2)}, Filas(.dgResultadosFacturas, "CTE", "TOTAL"))
                ' That remainder is invoiced too, so returning to the 5th lists nothing and
                ' Facturar reports no movements.
                Entorno.Pulsar(f, "Facturar")
                .datCorte.Value = Dia5
                Entorno.Pulsar(f, "Procesar")
                Entorno.Pulsar(f, "Facturar")
                Assert.Equal("No hay movimientos por facturar", Entorno.Mensajes.Last())
                ' The first invoice's viewer is still open, with one row per line.
                Assert.Equal(2, Impresa(folio(0), CInt(folio(1))).Datos.Rows.Count)
            End With
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Tradicional_TodosOClienteDelCatalogo_DetalleDeLaFilaYFacturar()
        Dim f = Pagina(1)
        Try
            With f.CtrFacturacionCreditos2
                .dtTradicionalFechaCorte.Value = Dia5
                ' Month-end on: 1001 shows 3472.60 and 1002 shows 3868.50.
                .chkTradicionalFinDeMes.Checked = True
                Entorno.Pulsar(f, "Procesar")
                Assert.Equal({"1001|MATRIZ|" & FormatCurrency(3472.6, 2), "1002|MATRIZ|" & FormatCurrency(3868.5, 2)}, Filas(.dgTradicionalFacturas, "CTE", "NOMBRE AREA", "TOTAL"))
                ' Row 1 is client 1002, whose breakdown is a single product with the whole total.
                ClicCelda(.dgTradicionalFacturas, 1, "NOMBRE CLIENTE")
                Assert.Equal({"34006|" & FormatCurrency(3868.5, 2)}, Filas(.dgTradicionalDesgloce, "PRODUCTO", "TOTAL"))
                ' Without month-end only the cut day counts.
                .chkTradicionalFinDeMes.Checked = False
                Entorno.Pulsar(f, "Procesar")
                ' Without month-end, 1001 drops to 2063.20, so 1409.40 of its movements count only
                ' with month-end; 1002 is unchanged.
                Assert.Equal({"1001|" & FormatCurrency(2063.2, 2), "1002|" & FormatCurrency(3868.5, 2)}, Filas(.dgTradicionalFacturas, "CTE", "TOTAL"))

                .chkTradicionalFinDeMes.Checked = True
                ' The catalogue handler is registered before the label click that opens the
                ' catalogue.
                ElegirCliente("1001")
                Clic(.lblTradicionalCliente)
                Assert.Equal("TRANSPORTES DEL NORTE SA DE CV", .txtTradicionalCliente.Text)
                ' Choosing a client fills its name and limits the list to that client.
                Assert.Equal({"1001|" & FormatCurrency(3472.6, 2)}, Filas(.dgTradicionalFacturas, "CTE", "TOTAL"))
                .txtTradicionalObservaciones.Text = "CONSUMOS MARZO"
                Entorno.Pulsar(f, "Facturar")
                Dim folio = Registrada()
                Dim enc = Factura(folio(0), CInt(folio(1)))
                Assert.Equal(1001, CInt(enc("ClienteUnico")))
                Assert.Equal(3472.6D, CDec(enc("Total")))
                ' The observations text is stored on the invoice header.
                Assert.Equal("CONSUMOS MARZO", enc("Observaciones"))
                Assert.Equal({"7011", "7012"}, Partidas(folio(0), CInt(folio(1)), "Transaccion"))

                ' All clients again: only 1002 is left; the Credito radio lists the credit notes.
                .dtTradicionalFechaCorte.Value = Dia5
                .chkTradicionalFinDeMes.Checked = True
                Entorno.Pulsar(f, "Procesar")
                Assert.Equal({"1002|" & FormatCurrency(3868.5, 2)}, Filas(.dgTradicionalFacturas, "CTE", "TOTAL"))
                .rdTradicionalCredito.Checked = True
                Clic(.rdTradicionalCredito)
                Assert.Equal({"1001|" & FormatCurrency(500, 2), "1002|" & FormatCurrency(1000, 2)}, Filas(.dgTradicionalFacturas, "CTE", "TOTAL"))
                ' Impresa throws unless the invoice's viewer is open, so this checks that Facturar
                ' printed it.
                Impresa(folio(0), CInt(folio(1)))
            End With
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Otros_ClienteSucursalYConceptos_FacturaUnaConSusLineasYElTotalDePantalla()
        Dim f = Pagina(2)
        Try
            With f.CtrFacturacionCreditos2
                ' Facturar without a client stops with a warning.
                Entorno.Pulsar(f, "Facturar")
                Assert.Equal({"Seleccione el cliente"}, Entorno.Mensajes)
                ElegirCliente("1001")
                Clic(.lblOtrosCliente)
                ' The branch is chosen by its value.
                .cboOtrosSucursal.SelectedValue = 2
                ' Each pass types a quantity, registers the catalogue pick and clicks the product
                ' label, which adds one line.
                For Each concepto In {New With {.Cantidad = "2.5", .Producto = "32011"}, New With {.Cantidad = "3", .Producto = "50001"}}
                    .txtOtrosCantidad.Text = concepto.Cantidad
                    Dim producto As String = concepto.Producto
                    ' The handler runs later, when Clic opens the catalogue, and reads producto
                    ' then.
                    AlAbrir(Of DalmeVel.frmCatalogo)(Sub(d)
                                                                d.dgCatalogo.CurrentCell = d.dgCatalogo.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("intProducto").Value) = producto).Cells("intProducto")
                                                                Entorno.Pulsar(d, "Aceptar")
                                                            End Sub)
                    Clic(.lblOtrosProducto)
                Next
                ' The catalogue closed with its X picks nothing and adds no line.
                .txtOtrosCantidad.Text = "1"
                AlAbrir(Of DalmeVel.frmCatalogo)(Sub(d) d.Close())
                Clic(.lblOtrosProducto)
                Assert.Equal("SELECCIONE PRODUCTO", .txtOtrosProducto.Text)
                Assert.Equal(2, .dgOtrosConceptos.RowCount)
                ' 2.5 L of MAGNA at 23.49 is 58.725: the screen and the stored invoice round it to 58.73.
                Entorno.Pulsar(f, "Procesar")
                ' 58.73 for the MAGNA line plus 285.00 for the three oils, at 95.00 each, gives
                ' 343.73.
                Assert.Equal(FormatCurrency(343.73, 2), .txtOtrosTotalFactura.Text)
                .txtOtrosObservaciones.Text = "ACEITE Y COMBUSTIBLE"
                Entorno.Pulsar(f, "Facturar")
                Dim folio = Registrada()
                Dim enc = Factura(folio(0), CInt(folio(1)))
                Assert.Equal(1001, CInt(enc("ClienteUnico")))
                Assert.Equal(5, CInt(enc("Tipo")))
                Assert.Equal(343.73D, CDec(enc("Total")))
                ' The invoice is stored with type 5 and payment method "Transferencia".
                Assert.Equal("Transferencia", enc("TipoPago"))
                Assert.Equal({"MAGNA", "ACEITE MULTIGRADO 1 LT"}, Partidas(folio(0), CInt(folio(1)), "Descripcion"))
                ' The lines are numbered 1 and 2, in the order the concepts were added.
                Assert.Equal({"1", "2"}, Partidas(folio(0), CInt(folio(1)), "Partida"))
                ' Invoicing empties the concept grid.
                Assert.Equal(0, .dgOtrosConceptos.RowCount)
                Assert.Equal(2, Impresa(folio(0), CInt(folio(1))).Datos.Rows.Count)
            End With
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub OtrosPrecioUnitario_SinPermisoSeNiega_ConPermisoCambiaElPrecioDelProducto()
        ' ES0001 lacks the price permission, so the label only shows the refusal.
        Dim f = Pagina(2, "ES0001")
        Try
            Clic(f.CtrFacturacionCreditos2.lblOtrosPreciosProductos)
            Assert.Equal({"No cuenta con permiso para cambiar los precios, reviselo con el coodinador de ventas de su zona!"}, Entorno.Mensajes)
        Finally
            Cerrar(f)
        End Try

        ' Pagina reloads the data and clears Mensajes, so only this run's box is counted below.
        f = Pagina(2)
        Try
            Dim familias As String() = Nothing
            ' Dialogo runs the edit outside the watcher, so the watcher can close the box that
            ' Guardar shows.
            Dialogo(Of DalmeVel.frmProductos)(Sub(d)
                                                  ' The families are read from the combo's DataTable
                                                  ' while the dialog is open.
                                                  familias = CType(d.cboFamilia.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("NombreFamilia"))).ToArray()
                                                  d.cboProducto.SelectedValue = 32011
                                                  d.txtPrecio.Text = "24.10"
                                                  Entorno.Pulsar(d, "Guardar")
                                                  d.Close()
                                              End Sub)
            Clic(f.CtrFacturacionCreditos2.lblOtrosPreciosProductos)
            Assert.Equal({"COMBUSTIBLES", "LUBRICANTES", "ADITIVOS"}, familias)
            Assert.Equal({"Producto guardado correctamente"}, Entorno.Mensajes)
            ' The product catalogue now gives the new price.
            f.CtrFacturacionCreditos2.txtOtrosCantidad.Text = "1"
            AlAbrir(Of DalmeVel.frmCatalogo)(Sub(d)
                                                        d.dgCatalogo.CurrentCell = d.dgCatalogo.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("intProducto").Value) = "32011").Cells("intProducto")
                                                        Entorno.Pulsar(d, "Aceptar")
                                                    End Sub)
            Clic(f.CtrFacturacionCreditos2.lblOtrosProducto)
            ' One unit at the saved price gives an amount of 24.10 on the new line.
            Assert.Equal(24.1D, CDec(CType(f.CtrFacturacionCreditos2.dgOtrosConceptos.DataSource, DataTable).Rows(0)("IMPORTE")))
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub ValesACredito_FacturaDelPeriodoPasaAlCreditoDeUnCliente()
        Dim f = Pagina(3)
        Try
            With f.CtrFacturacionCreditos2
                ' Setting the dates lists the period's invoices without any button: VA-31 and
                ' VA-32, with a combined sale of 6500.
                .dtVCInicial.Value = Dia5.AddDays(-4)
                .dtVCFinal.Value = Dia5.AddDays(5)
                Assert.Equal({"VA|31|TRANSPORTES DEL NORTE SA DE CV", "VA|32|PUBLICO EN GENERAL"}, Filas(.dgVCFacturas, "LETRAFOLIO", "NOFACTURA", "CLIENTE"))
                Assert.Equal("Venta:" & FormatCurrency(6500, 2), .lblVCtotal.Text)
                ' Facturar with no row chosen stops with a warning.
                Entorno.Pulsar(f, "Facturar")
                Assert.Equal({"Seleccione la factura"}, Entorno.Mensajes)

                ' Clicking row 1 chooses VA-32, as its number label shows.
                ClicCelda(.dgVCFacturas, 1, "CLIENTE")
                Assert.Equal("32", .LBLVCNOFACTURA.Text)
                ElegirCliente("1003")
                ' Label22 opens the client catalogue; picking 1003 fills its RFC.
                Clic(.Label22)
                Assert.Equal("DPA951120EF3", .txtVCRFC.Text)
                Entorno.Pulsar(f, "Facturar")
                Assert.Equal("Factura VA-32 migrada a credito del cliente 1003", Entorno.Mensajes.Last())
                SyncLock Servicios.Datos.Candado
                    ' The voucher invoice now belongs to client 1003, area 1.
                    Dim vales = Servicios.Datos.Tabla("FacturasVales").Select("LetraFolio = 'VA' AND Factura = 32").Single()
                    Assert.Equal(1003, CInt(vales("lngcliente")))
                    Assert.Equal(1, CInt(vales("intarea")))
                End SyncLock
                ' The dates are set again to list the period anew; VA-32 has left the list.
                .dtVCInicial.Value = Dia5.AddDays(-4)
                .dtVCFinal.Value = Dia5.AddDays(5)
                Assert.Equal({"31"}, Filas(.dgVCFacturas, "NOFACTURA"))
            End With
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Marino_ClientePorNumero_EliminaNotaYFacturaLaOtraImpresa()
        Dim f = Pagina(4)
        Try
            With f.CtrFacturacionCreditos2
                .txtIDCliente_Marino.Text = "9999"
                ' An unknown client number gives a warning.
                Enter(.txtIDCliente_Marino)
                Assert.Equal({"Cliente No existe"}, Entorno.Mensajes)
                .txtIDCliente_Marino.Text = "3001"
                Enter(.txtIDCliente_Marino)
                Assert.Equal("NAVIERA DEL GOLFO SA DE CV", .txtNombreClienteMarino.Text)
                Assert.Equal({"801|Delfin", "802|Gaviota"}, Filas(.dgResultadosMarino, "FOLIO", "NOMBREBARCO"))
                ' The total of both notes is shown with four decimals.
                Assert.Equal(FormatNumber(20632, 4), .lblTotalMarino.Text)

                Entorno.Mensajes.Clear()
                ' Clicking a folio asks whether to delete the note. The watcher answers Yes, the
                ' default of Respuesta, and the note is deleted and leaves the list.
                ClicCelda(.dgResultadosMarino, 1, "FOLIO")
                Assert.Equal({"DESEA ELIMINAR LA NOTA 802?", "Nota 802 eliminada"}, Entorno.Mensajes)
                Assert.Equal({"801"}, Filas(.dgResultadosMarino, "FOLIO"))

                ' A comment is required before invoicing.
                Entorno.Pulsar(f, "Facturar")
                Assert.Equal("Proporcione un comentario", Entorno.Mensajes.Last())
                .txtComentariosMarino.Text = "Marzo"
                Entorno.Pulsar(f, "Facturar")
                ' This is the first marine invoice of the reloaded data, so it is GK-1.
                Assert.Equal({"GK", "1"}, Registrada())

                .txtIDCliente_Marino.Text = "3001"
                Enter(.txtIDCliente_Marino)
                ' Note 801 is invoiced and 802 deleted, so the client has no notes left.
                Assert.Equal(0, .dgResultadosMarino.RowCount)
                Dim visor = Impresa("GK", 1)
                ' The line text combines the boat name in upper case, the note number and the
                ' comment.
                Assert.Equal("Embarcación: DELFIN, Nota de Consumo # 801, Marzo", visor.Datos.Rows(0)("DetDescripcion"))
                Assert.Equal("NAVIERA DEL GOLFO SA DE CV", visor.Datos.Rows(0)("NomCliente"))
            End With
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Calendario_DiasSinPolizaDePisoDeLaEstacion()
        Dim f = Pagina(0)
        Try
            ' ADMIN's page has no Migrar a Cartera button; ES0001's does.
            Assert.Null(Entorno.Boton(f, "Migrar a Cartera"))
            Dim titulo As String = ""
            Dialogo(Of DalmeVel.frmCalendario)(Sub(d)
                                                   titulo = d.lbltitulo.Text
                                                   d.Close()
                                               End Sub)
            Entorno.Pulsar(f, "Calendario")
            ' The calendar's title names the station, on separate lines.
            Assert.Equal("Polizas  DE PISO NO Capturadas" & vbNewLine & "GASOLINERA CENTRO" & vbNewLine & "!Pulse ESC para cerrar ventana!", titulo)
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub MigrarACartera_SoloSeriesMarinasYNumeroValido_TransmiteUnaVez()
        Dim f = Pagina(4, "ES0001")
        Try
            ' GK-1 is created on the server directly, so that the dialog has an invoice to
            ' transmit.
            Dim folio As String = New Servicios.wsCreditos().qrySIO8_Factura_Marino(30, 35, 0, "GK", 3001, 1, 35, "RFC", 0.16D, Dia5, 11116.38D, 1778.62D, 12895D, "", "ES0001", "PC", Dia5, 801D, "Nota 801")
            Assert.Equal("GK-1", folio)
            ' Four presses: the series is rejected, the number is rejected, GK-1 is transmitted,
            ' and a repeat of GK-1 is refused.
            Dialogo(Of DalmeVel.frmMigrarACartera)(Sub(d)
                                                       d.txtLetraFolio.Text = "GX"
                                                       d.Button1.PerformClick()
                                                       d.txtLetraFolio.Text = "GK"
                                                       d.txtFactura.Text = "uno"
                                                       d.Button1.PerformClick()
                                                       d.txtFactura.Text = "1"
                                                       d.chkEfectivo.Checked = True
                                                       d.Button1.PerformClick()
                                                       d.Button1.PerformClick()
                                                       d.Close()
                                                   End Sub)
            Entorno.Pulsar(f, "Migrar a Cartera")
            Assert.Equal({"Solo Letras Folios GK y EGJ", "Numero de factura, invalido!", "Factura GK-1 transmitida a cartera (navieros)", "La factura GK-1 ya fue transmitida a cartera"}, Entorno.Mensajes)
            SyncLock Servicios.Datos.Candado
                ' The repeat added no second row: exactly one transmission, marked navieros.
                Assert.True(CBool(Servicios.Datos.Tabla("TransmisionesMarino").Select("strLetraFolio = 'GK' AND intFactura = 1").Single()("navieros")))
            End SyncLock
        Finally
            Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub MigrarACartera_NumeroConDecimales_NoTransmiteOtraFactura()
        Dim f = Pagina(4, "ES0001")
        Try
            Assert.Equal("GK-1", New Servicios.wsCreditos().qrySIO8_Factura_Marino(30, 35, 0, "GK", 3001, 1, 35, "RFC", 0.16D, Dia5, 11116.38D, 1778.62D, 12895D, "", "ES0001", "PC", Dia5, 801D, "Nota 801"))
            Dialogo(Of DalmeVel.frmMigrarACartera)(Sub(d)
                                                       d.txtLetraFolio.Text = "GK"
                                                       ' A decimal number is rejected outright; no
                                                       ' transmission row exists afterwards, so neither
                                                       ' GK-1 nor any other invoice was transmitted.
                                                       d.txtFactura.Text = "1.4"
                                                       d.Button1.PerformClick()
                                                       d.Close()
                                                   End Sub)
            Entorno.Pulsar(f, "Migrar a Cartera")
            Assert.Equal({"Numero de factura, invalido!"}, Entorno.Mensajes)
            SyncLock Servicios.Datos.Candado
                Assert.Equal(0, Servicios.Datos.Tabla("TransmisionesMarino").Rows.Count)
            End SyncLock
        Finally
            Cerrar(f)
        End Try
    End Sub

End Class
