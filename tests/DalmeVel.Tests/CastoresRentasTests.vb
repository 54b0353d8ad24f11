Imports System.Reflection

''' <summary>
''' The Castores Manual and Rentas pages of the main window (frmFacturasE.5.vb, frmFacturasE.4.vb,
''' ctrDatos), against the stand-in server's companies and clients (datos\clientes.xml): station
''' 577 is invoiced by XEE010101EE5 (IVA 0.16, series A, whose last folio is A-105 in
''' datos\facturas.xml) and sells MAGNA at 22.50; station 612 has no company. TCN800101AB1
''' (TRANSPORTES CASTORES) is a client with credit, IRC950505XY2 (INMOBILIARIA RENTAS) a cash one.
''' </summary>
Public Class CastoresRentasTests

    ''' <summary>
    ''' Opens a page of the main window. It takes the window that Entorno.Principal returns for
    ''' "ADMIN", finds the menu button whose caption is the page name, and clicks it through
    ''' IButtonControl so any button-like control works. DoEvents lets the click's handlers and
    ''' queued messages run before the test reads the page.
    ''' </summary>
    Private Shared Function Abrir(ByVal pagina As String) As DalmeVel.frmFacturasE
        Dim f = Entorno.Principal("ADMIN")
        CType(Entorno.Boton(f.MenuD, pagina), IButtonControl).PerformClick()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>A key pressed in the control (its KeyDown event).</summary>
    Private Shared Sub Tecla(ByVal control As Control, ByVal tecla As Keys)
        ' OnKeyDown is protected, so it is reached by reflection with NonPublic and Instance.
        ' Invoke dispatches virtually, so an override in the control's class still runs. The
        ' KeyDown handlers run as they would on a real key press, without the control needing
        ' focus.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {New KeyEventArgs(tecla)})
        Application.DoEvents()
    End Sub

    ''' <summary>A control's event raised as the user's click raises it (its protected On... method).</summary>
    Private Shared Sub Evento(ByVal control As Control, ByVal metodo As String, ByVal args As EventArgs)
        ' Unlike Tecla, the method is looked up on the control's runtime type, so metodo must name
        ' a protected instance method there or in a base class. If the name matches nothing,
        ' GetMethod returns Nothing and the Invoke call fails.
        control.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {args})
        Application.DoEvents()
    End Sub

    ''' <summary>A cell typed in as the user does: edit, text, leave.</summary>
    Private Shared Sub Capturar(ByVal grid As DataGridView, ByVal fila As Integer, ByVal columna As String, ByVal texto As String)
        ' The target cell must become current before BeginEdit, so that the editor opens on it. If
        ' the cell cannot be edited, EditingControl stays Nothing and the next lines fail.
        grid.CurrentCell = grid.Rows(fila).Cells(columna)
        grid.BeginEdit(True)
        ' A combo box cell only takes a value equal to one of its items. Text that matches none
        ' leaves the selection unchanged.
        If TypeOf grid.EditingControl Is ComboBox Then
            CType(grid.EditingControl, ComboBox).SelectedItem = texto
        Else
            grid.EditingControl.Text = texto
        End If
        ' EndEdit commits the value, which runs the grid's edit handlers. The tests depend on
        ' this: they read derived cells such as price and totals right after each Capturar.
        grid.EndEdit()
        Application.DoEvents()
    End Sub

    ''' <summary>Answers frmPopUpGuardaFactura: Observaciones (and the voucher where it is asked), then Aceptar.</summary>
    Private Shared Sub AlGuardar(ByVal observaciones As String, Optional ByVal vale As String = "")
        ' The answer is registered for the next frmPopUpGuardaFactura that opens, so AlGuardar
        ' must run before the button that opens that dialog is pressed. The voucher box is filled
        ' even when it is empty or not asked for.
        Entorno.AlAbrir(Of DalmeVel.frmPopUpGuardaFactura)(Sub(d)
                                                             d.txtDescripcion.Text = observaciones
                                                             d.txtNoVale.Text = vale
                                                             Entorno.Pulsar(d, "Aceptar")
                                                         End Sub)
    End Sub

    ''' <summary>
    ''' The read takes Datos.Candado, the same lock the services take, so it never sees a table
    ''' half-changed by a service call. The filter uses DataTable.Select expression syntax, and ""
    ''' returns every row.
    ''' </summary>
    Private Shared Function Filas(ByVal tabla As String, ByVal filtro As String) As DataRow()
        SyncLock Servicios.Datos.Candado
            Return Servicios.Datos.Tabla(tabla).Select(filtro)
        End SyncLock
    End Function

    ''' <summary>The captions of the window's button bar (the top panel of frmPlantilla).</summary>
    Private Shared Function Botones(ByVal f As DalmeVel.frmFacturasE) As String()
        ' The bar is the first FlowLayoutPanel inside any Panel of the form; First throws if there
        ' is none. The captions come back in the order of the panel's Controls collection, and the
        ' tests compare them as ordered arrays.
        Dim barra = f.Controls.OfType(Of Panel)().SelectMany(Function(p) p.Controls.OfType(Of FlowLayoutPanel)()).First()
        Return barra.Controls.OfType(Of Button)().Select(Function(b) b.Text).ToArray()
    End Function

    ''' <summary>
    ''' Returns the viewer opened last, or Nothing when none is open; the tests check that with
    ''' Assert.NotNull.
    ''' </summary>
    Private Shared Function Visor() As RG.Reports.frmViewer
        Return Application.OpenForms.OfType(Of RG.Reports.frmViewer)().LastOrDefault()
    End Function

    ''' <summary>Castores Manual: Nuevo at station 577 and the client TCN800101AB1 by RFC (Enter).</summary>
    Private Shared Function NuevaCastores() As DalmeVel.frmFacturasE
        ' The station is chosen before Nuevo, because Nuevo checks it: station 612 gets a warning
        ' instead, as Castores_RFCDesconocido... shows. Enter in the RFC box runs the client
        ' lookup.
        Dim f = Abrir("Castores Manual")
        f.cmbEstacionesCM.SelectedValue = "577"
        Entorno.Pulsar(f, "Nuevo")
        f.txtRFC.Text = "TCN800101AB1"
        Tecla(f.txtRFC, Keys.Enter)
        Return f
    End Function

    ''' <summary>Rentas: Nueva Factura at station 577 and the client IRC950505XY2 by RFC, one line of 11,600.00.</summary>
    Private Shared Function NuevaRentas() As DalmeVel.frmFacturasE
        ' This page uses the buttons of CtrDatos1 rather than the window's bar. The line of total
        ' 11,600.00 for quantity 2 works out to subtotal 11600 / 1.16 = 10,000.00, IVA 1,600.00
        ' and unit price 10000 / 2 = 5,000.00, which the Rentas test checks.
        Dim f = Abrir("Rentas")
        f.CtrDatos1.cboEstaciones.SelectedValue = "577"
        f.CtrDatos1.btnNuevo.PerformClick()
        Application.DoEvents()
        f.CtrDatos1.txtRFC.Text = "IRC950505XY2"
        Tecla(f.CtrDatos1.txtRFC, Keys.Enter)
        Capturar(f.dgrentas, 0, "colProducto_Rentas", "RENTA LOCAL 3 MAYO")
        Capturar(f.dgrentas, 0, "colCantidad_Rentas", "2")
        Capturar(f.dgrentas, 0, "colTotal_Rentas", "11600")
        Capturar(f.dgrentas, 0, "colPredial", "PR-123")
        Return f
    End Function

    ''' <summary>
    ''' Worked example at MAGNA 22.50 with IVA 0.16. 50 × 22.50 = 1,125.00 total, subtotal 1125 /
    ''' 1.16 = 969.83, IVA 155.17, unit price without tax 22.50 / 1.16 = 19.3966. The invoice takes
    ''' folio 106, one after the last A-105.
    ''' </summary>
    <Fact>
    Public Sub Castores_ClientePorRFC_LineaCalculada_GuardarFacturaDeCredito()
        Dim f = NuevaCastores()
        Try
            Assert.Equal({"Cancelar", "Guardar e Imprimir", "Guardar"}, Botones(f))
            Assert.Equal("TRANSPORTES CASTORES DEL NORTE SA DE CV", f.txtNombreCliente.Text)
            Assert.Equal("1001", f.txtNoCliente.Text)
            Assert.Equal("TRANSFERENCIA", f.txtTipo.Text)
            Assert.Equal("4321", f.txtNumeroCta.Text)
            Assert.Equal("facturas@castores.example, cxp@castores.example", f.lblCorreo.Text)
            Assert.Equal("MATRIZ", f.ctrDireccion.Direccion)
            Assert.True(f.dgManual.Enabled)

            Capturar(f.dgManual, 0, "colNumero1", "7788")
            Capturar(f.dgManual, 0, "colDescripcion1", "32011 - MAGNA")
            Capturar(f.dgManual, 0, "colCantidad1", "50")
            With f.dgManual.Rows(0)
                Assert.Equal("Litros", .Cells("colUnidad1").Value)
                Assert.Equal(22.5D, CDec(.Cells("colPrecio2").Value))
                Assert.Equal(1125D, CDec(.Cells("colTotal1").Value))
                Assert.Equal(969.83D, Math.Round(CDec(.Cells("colSubtotal1").Value), 2))
                Assert.Equal(155.17D, Math.Round(CDec(.Cells("colMonto1").Value), 2))
                Assert.Equal(19.3966D, Math.Round(CDec(.Cells("colPrecio1").Value), 4))
            End With
            ' Label7 is compared with FormatNumber and not a literal, so the check follows the
            ' current culture's separators.
            Assert.Equal(FormatNumber(1125, 2), f.Label7.Text)

            ' The dialog's answer is queued before Guardar is pressed; the voucher 555 given here
            ' must appear as NoVale in the ADDENDA.
            AlGuardar("Consumo de la semana", "555")
            Entorno.Pulsar(f, "Guardar")

            Dim enc = Filas("FacturaEnc", "RFC = 'TCN800101AB1'").Single()
            Assert.Equal({"XEE010101EE5", "A", "106"}, {CStr(enc("RFCEmpresa")), CStr(enc("LetraFolio")), CStr(enc("NoFactura"))})
            Assert.Equal(1125D, CDec(enc("Total")))
            Assert.Equal(969.83D, Math.Round(CDec(enc("Subtotal")), 2))
            Assert.Equal(1001, CInt(enc("ClienteUnico")))
            Assert.Equal("Consumo de la semana", enc("Observaciones"))
            Assert.Equal("TRANSFERENCIA", enc("TipoPago"))
            Assert.Contains("<NoVale>555</NoVale>", CStr(enc("ADDENDA")))
            Assert.Equal(1, CInt(enc("Estatus")))
            Dim det = Filas("FacturaDet", "RFCEmpresa = 'XEE010101EE5' AND LetraFolio = 'A' AND Factura = 106").Single()
            Assert.Equal({"32011", "50", "7788", "32011 - MAGNA"}, {CStr(det("Producto")), CStr(CInt(det("Cantidad"))), CStr(CInt(det("Transaccion"))), CStr(det("Descripcion"))})
            ' A client with credit gets a FacturaCredito row with 30 days of credit. The cash
            ' Rentas test expects that table to stay empty.
            Dim credito = Filas("FacturaCredito", "NoFactura = 106").Single()
            Assert.Equal({5001, 30}, {CInt(credito("ClienteWelridor")), CInt(credito("DiasCredito"))})
            Assert.Contains("Factura A-106 guardada", Entorno.Mensajes)

            ' After a save the page returns to its starting state: only Nuevo, grid disabled, RFC
            ' and total cleared.
            Assert.Equal({"Nuevo"}, Botones(f))
            Assert.False(f.dgManual.Enabled)
            Assert.Equal("", f.txtRFC.Text)
            Assert.Equal("0.00", f.Label7.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Castores_BusquedaAvanzadaF4_EligeElCliente()
        Dim f = Abrir("Castores Manual")
        Try
            f.cmbEstacionesCM.SelectedValue = "577"
            Entorno.Pulsar(f, "Nuevo")
            Dim listados As String() = Nothing
            ' This handler runs when the search dialog opens. It types "transportes", picks the
            ' combo's second option, and waits until the dialog's Datos is filled before reading
            ' the grid. It then selects the wanted RFC by its position in the listed rows.
            Entorno.AlAbrir(Of RG.Controls.frmBuscar)(Sub(d)
                                                         Dim controles = d.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)())
                                                         controles.OfType(Of TextBox)().First().Text = "transportes"
                                                         controles.OfType(Of ComboBox)().First().SelectedIndex = 1
                                                         Entorno.Pulsar(d, "Buscar")
                                                         Entorno.Esperar(Function() d.Datos IsNot Nothing)
                                                         Dim grid = d.Controls.OfType(Of DataGridView)().First()
                                                         listados = grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("RFC").Value)).ToArray()
                                                         grid.CurrentCell = grid.Rows(Array.IndexOf(listados, "TCS990909GH4")).Cells("RFC")
                                                         Entorno.Pulsar(d, "Aceptar")
                                                     End Sub)
            ' F4 opens the search, so the handler above runs inside this call. The listed RFCs are
            ' sorted before the comparison because the test does not rely on the grid's row order.
            Tecla(f.txtRFC, Keys.F4)
            Assert.Equal({"TCN800101AB1", "TCS990909GH4"}, listados.OrderBy(Function(x) x).ToArray())
            Assert.Equal("TCS990909GH4", f.txtRFC.Text)
            Assert.Equal("TRANSPORTES CASTILLO SUR SA DE CV", f.txtNombreCliente.Text)
            Assert.Equal("CHEQUE", f.txtTipo.Text)
            Assert.True(f.dgManual.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' 10 litres of DIESEL give a total of 239.00, a price of 23.90. Folio 106 is expected as in
    ''' the first test, so each test relies on the invoice data starting as the class summary
    ''' describes.
    ''' </summary>
    <Fact>
    Public Sub Castores_GuardarEImprimir_AbreLaFacturaEnElVisor()
        Dim f = NuevaCastores()
        Try
            Capturar(f.dgManual, 0, "colDescripcion1", "34006 - DIESEL")
            Capturar(f.dgManual, 0, "colCantidad1", "10")
            AlGuardar("", "556")
            Entorno.Pulsar(f, "Guardar e Imprimir")
            Dim v = Visor()
            Assert.NotNull(v)
            Assert.EndsWith("rptFactura.rdlc", v.PathReporte)
            Dim linea As DataRow = v.Datos.Rows.Cast(Of DataRow)().Single()
            Assert.Equal({"106", "A", "TCN800101AB1", "34006 - DIESEL"}, {CStr(linea("NoFactura")), CStr(linea("LetraFolio")), CStr(linea("RFCCliente")), CStr(linea("DetDescripcion"))})
            Assert.Equal(239D, CDec(linea("FacTotal")))
            Assert.Equal({"Nuevo"}, Botones(f))
            v.Close()
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Castores_Cancelar_VuelveAlInicioSinGuardar()
        Dim f = NuevaCastores()
        Try
            ' The count of invoice headers taken before and after Cancelar shows that nothing was
            ' written.
            Dim antes = Filas("FacturaEnc", "").Length
            Capturar(f.dgManual, 0, "colDescripcion1", "32012 - PREMIUM")
            Capturar(f.dgManual, 0, "colCantidad1", "5")
            Entorno.Pulsar(f, "Cancelar")
            Assert.Equal({"Nuevo"}, Botones(f))
            Assert.False(f.txtRFC.Enabled)
            Assert.False(f.dgManual.Enabled)
            Assert.Equal(antes, Filas("FacturaEnc", "").Length)

            ' The next invoice starts empty.
            Entorno.Pulsar(f, "Nuevo")
            ' After Cancelar the next Nuevo shows no client and a grid with only its one empty
            ' row.
            Assert.Equal("", f.txtNombreCliente.Text)
            Assert.Equal(1, f.dgManual.Rows.Count)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Castores_RFCDesconocidoSinPartidasYGuardadoCancelado_AvisosSinGuardar()
        Dim f = Abrir("Castores Manual")
        Try
            Dim antes = Filas("FacturaEnc", "").Length
            f.cmbEstacionesCM.SelectedValue = "612"
            Entorno.Pulsar(f, "Nuevo")
            ' Station 612 has no company, so Nuevo warns and the bar keeps only Nuevo.
            Assert.Equal("No Seleccionaste una Estacion Valida por favor Valida tu Seleccion", Entorno.Mensajes.Last())
            Assert.Equal({"Nuevo"}, Botones(f))

            f.cmbEstacionesCM.SelectedValue = "577"
            Entorno.Pulsar(f, "Nuevo")
            f.txtRFC.Text = "XXX010101XX1"
            Tecla(f.txtRFC, Keys.Enter)
            ' An unknown RFC leaves the grid disabled. Guardar with no lines then warns instead of
            ' opening the save dialog.
            Assert.Equal("No existe un cliente con el RFC XXX010101XX1", Entorno.Mensajes.Last())
            Assert.False(f.dgManual.Enabled)
            Entorno.Pulsar(f, "Guardar")
            Assert.Equal("No hay partidas por facturar", Entorno.Mensajes.Last())

            f.txtRFC.Text = "TCN800101AB1"
            Tecla(f.txtRFC, Keys.Enter)
            Capturar(f.dgManual, 0, "colDescripcion1", "32011 - MAGNA")
            Capturar(f.dgManual, 0, "colCantidad1", "20")
            ' Cancelling the save dialog writes nothing and leaves the invoice editable with its
            ' buttons. The total is 20 × 22.50 = 450.00.
            Entorno.AlAbrir(Of DalmeVel.frmPopUpGuardaFactura)(Sub(d) Entorno.Pulsar(d, "Cancelar"))
            Entorno.Pulsar(f, "Guardar")
            Assert.Equal(antes, Filas("FacturaEnc", "").Length)
            Assert.Equal({"Cancelar", "Guardar e Imprimir", "Guardar"}, Botones(f))
            Assert.Equal(FormatNumber(450, 2), f.Label7.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Rentas_EstacionClienteLineas_GuardarFacturaDeContado()
        Dim f = NuevaRentas()
        Try
            Assert.Equal("EFECTIVO", f.txtTipo_Rentas.Text)
            Assert.Equal("NO IDENTIFICADO", f.txtCuenta_Renta.Text)
            Assert.Equal("INMOBILIARIA RENTAS DEL CENTRO SA DE CV", f.CtrDatos1.txtNombreFiscal.Text)
            Assert.Equal(1, f.CtrDatos1.flpDirecciones.Controls.Count)
            With f.dgrentas.Rows(0)
                ' The new line's date is now, with the hour of the 24-hour clock.
                Assert.InRange(Date.ParseExact(CStr(.Cells("colFecha_Rentas").Value), "yyyy-MM-dd HH:mm:ss", Nothing), Now.AddMinutes(-2), Now)
                Assert.Equal("Servicio", .Cells("colUnidad_Rentas").Value)
                Assert.Equal(10000D, Math.Round(CDec(.Cells("colSubtotal_Rentas").Value), 2))
                Assert.Equal(1600D, Math.Round(CDec(.Cells("colMontoIVA_Rentas").Value), 2))
                Assert.Equal(5000D, Math.Round(CDec(.Cells("colPrecio_Rentas").Value), 2))
            End With

            AlGuardar("Renta de mayo")
            Entorno.Pulsar(f, "Guardar")

            Dim enc = Filas("FacturaEnc", "RFC = 'IRC950505XY2'").Single()
            Assert.Equal({"XEE010101EE5", "A", "106"}, {CStr(enc("RFCEmpresa")), CStr(enc("LetraFolio")), CStr(enc("NoFactura"))})
            Assert.Equal(11600D, CDec(enc("Total")))
            Assert.Equal(10000D, Math.Round(CDec(enc("Subtotal")), 2))
            Assert.Equal({"Renta de mayo", "EFECTIVO", "PR-123"}, {CStr(enc("Observaciones")), CStr(enc("TipoPago")), CStr(enc("Predial"))})
            Assert.Equal(1002, CInt(enc("ClienteUnico")))
            Dim det = Filas("FacturaDet", "RFCEmpresa = 'XEE010101EE5' AND LetraFolio = 'A' AND Factura = 106").Single()
            Assert.Equal({"RENTA LOCAL 3 MAYO", "3", "999"}, {CStr(det("Descripcion")), CStr(det("Unidad")), CStr(CInt(det("Transaccion")))})
            ' Assert.Empty runs over the whole FacturaCredito table, so a cash sale must create no
            ' credit row.
            Assert.Empty(Filas("FacturaCredito", ""))

            ' After saving, the Rentas page shows no bar buttons at all, and the grid is left
            ' disabled with a single row.
            Assert.Empty(Botones(f))
            Assert.False(f.dgrentas.Enabled)
            Assert.Equal(1, f.dgrentas.Rows.Count)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Rentas_GuardarEImprimir_AbreLaFacturaEnElVisor()
        Dim f = NuevaRentas()
        Try
            AlGuardar("")
            Entorno.Pulsar(f, "Guardar e Imprimir")
            Dim v = Visor()
            Assert.NotNull(v)
            Assert.EndsWith("rptFactura.rdlc", v.PathReporte)
            Dim linea As DataRow = v.Datos.Rows.Cast(Of DataRow)().Single()
            ' The viewer's row carries the client number 1002 as lngCliente, matching ClienteUnico
            ' in the saved header.
            Assert.Equal({"106", "IRC950505XY2", "1002", "RENTA LOCAL 3 MAYO"}, {CStr(linea("NoFactura")), CStr(linea("RFCCliente")), CStr(linea("lngCliente")), CStr(linea("DetDescripcion"))})
            v.Close()
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Rentas_ClicEnFecha_ElCalendarioCambiaLaFechaDeLaLinea()
        Dim f = NuevaRentas()
        Try
            Dim columna = f.dgrentas.Columns("colFecha_Rentas").Index
            ' Clicking the date cell's content opens a calendar as a Form placed among the
            ' window's own controls, which the next line finds.
            Evento(f.dgrentas, "OnCellContentClick", New DataGridViewCellEventArgs(columna, 0))
            Dim calendario = f.Controls.OfType(Of Form)().Single().Controls.OfType(Of MonthCalendar)().Single()
            ' SetDate only moves the selection. DateSelected, raised next as a user's pick raises
            ' it, is what must write the cell and close the calendar.
            calendario.SetDate(#5/15/2024#)
            Evento(calendario, "OnDateSelected", New DateRangeEventArgs(#5/15/2024#, #5/15/2024#))
            ' The picked date is stored as "yyyy-MM-dd" text without a time, unlike the time stamp
            ' a new line gets. The calendar form must be gone afterwards.
            Assert.Equal("2024-05-15", f.dgrentas.Rows(0).Cells(columna).Value)
            Assert.Empty(f.Controls.OfType(Of Form)())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Rentas_SinEstacionOEstacionSinEmpresa_Aviso()
        Dim f = Abrir("Rentas")
        Try
            Assert.False(f.CtrDatos1.gbCliente.Enabled)
            ' SelectedIndex -1 leaves no station chosen. Mensajes.Single checks that this is the
            ' first and only warning so far, and station 612 then adds a second one.
            f.CtrDatos1.cboEstaciones.SelectedIndex = -1
            f.CtrDatos1.btnNuevo.PerformClick()
            Application.DoEvents()
            Assert.Equal("No Seleccionaste una Estacion Valida por favor Valida tu Seleccion", Entorno.Mensajes.Single())
            f.CtrDatos1.cboEstaciones.SelectedValue = "612"
            f.CtrDatos1.btnNuevo.PerformClick()
            Application.DoEvents()
            Assert.Equal(2, Entorno.Mensajes.Count)
            Assert.Empty(Botones(f))
            ' The client group box stays disabled after both failed attempts, so no client can be
            ' entered without a valid station.
            Assert.False(f.CtrDatos1.gbCliente.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

End Class
