Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports DalmeVel
Imports RG.Reports

''' <summary>
''' The Reportes page: each button opens its report dialog, which asks the stand-in server and
''' opens the report viewer with the rows. The Listado de Facturas lists the seed of facturas.xml
''' (station 577, March 2024, serie C); notes, consumed vouchers and an invoice are put in the
''' other pages' tables (station 612, March 2019, where their seeds have none); the rest is the
''' seed of reportes.xml (station 577, March 2024; the voucher balance in 2019).
''' </summary>
Public Class ReportesTests

#Region "Ayudas"

    ''' <summary>ADMIN's main window on the Reportes page.</summary>
    Private Shared Function PaginaReportes() As frmFacturasE
        ' Every test starts from this window and closes it in its Finally, so no main window
        ' carries over into the next test.
        Dim f = Entorno.Principal("ADMIN")
        Entorno.Pulsar(f.MenuD, "Reportes")
        Return f
    End Function

    ''' <summary>
    ''' When a modal form T opens, accion runs on it from its own message loop (not from the
    ''' watcher's tick, so that the watcher can close the boxes it shows), then the form is closed.
    ''' Closed with Close: the bar's X of four dialogs disposes them, which under mono leaves the
    ''' main window disabled.
    ''' </summary>
    Private Shared Sub AlAbrir(Of T As Form)(ByVal accion As Action(Of T), ByVal fallo As Action(Of Exception))
        ' The dialog is shown modally, so the click that opened it is still blocked inside the
        ' dialog's own message loop. BeginInvoke posts the action onto that loop, where it runs
        ' while the dialog is live.
        Entorno.AlAbrir(Of T)(Sub(d) d.BeginInvoke(New MethodInvoker(Sub()
                                                                        Try
                                                                            accion(d)
                                                                        Catch ex As Exception
                                                                            ' An exception must not escape across the modal
                                                                            ' loop, so it is handed to fallo and rethrown later
                                                                            ' by the caller.
                                                                            fallo(ex)
                                                                        Finally
                                                                            ' Close runs even after a failure. This ends the
                                                                            ' modal loop so that the click in EnDialogo returns
                                                                            ' instead of hanging the test.
                                                                            d.Close()
                                                                        End Try
                                                                    End Sub)))
    End Sub

    ''' <summary>
    ''' Clicks the page's button; accion runs on the dialog (T) it opens, which is then closed. A
    ''' failure inside accion is thrown here.
    ''' </summary>
    Private Shared Sub EnDialogo(Of T As Form)(ByVal boton As Button, ByVal accion As Action(Of T))
        ' Both locals are set inside the lambda on the dialog's loop and read only after
        ' PerformClick returns, which happens once the dialog has closed.
        Dim fallo As Exception = Nothing
        Dim abierto As Boolean = False
        AlAbrir(Of T)(Sub(d)
                          abierto = True
                          accion(d)
                      End Sub, Sub(ex) fallo = ex)
        ' PerformClick returns only after the dialog opened by the button has been shown, acted on
        ' and closed by AlAbrir.
        boton.PerformClick()
        ' Lets any work still posted after the dialog closed run before the assertions.
        Application.DoEvents()
        ' Capture keeps the failure's original stack trace, so the report points into the lambda
        ' rather than here.
        If fallo IsNot Nothing Then ExceptionDispatchInfo.Capture(fallo).Throw()
        ' Without this check, a button that opened no dialog (or opened one of another type) would
        ' let the test pass with none of its assertions run.
        Assert.True(abierto, "No se abrio " & GetType(T).Name)
    End Sub

    ''' <summary>
    ''' Presses the dialog's bar button; answers the viewer it opened (closed after), or Nothing.
    ''' </summary>
    Private Shared Function Reporte(ByVal d As Form, Optional ByVal boton As String = "Generar") As frmViewer
        ' The viewers already open are recorded, so that only the one this press opens counts as
        ' the result.
        Dim antes = Application.OpenForms.OfType(Of frmViewer)().ToList()
        Entorno.Pulsar(d, boton)
        ' When the dialog shows a message instead of a report (bad input, or no results with no
        ' viewer), no new viewer appears and v stays Nothing.
        Dim v = Application.OpenForms.OfType(Of frmViewer)().FirstOrDefault(Function(x) Not antes.Contains(x))
        ' The viewer is closed right away, but its Datos table is still read through the returned
        ' reference.
        If v IsNot Nothing Then v.Close()
        Return v
    End Function

    Private Shared Function Columna(ByVal v As frmViewer, ByVal nombre As String) As String()
        ' A DBNull becomes "" and everything else goes through CStr, so every column can be
        ' compared as a string array. Numeric columns are converted back with CDec where exact
        ' amounts are checked.
        Return v.Datos.Rows.Cast(Of DataRow)().Select(Function(r) If(IsDBNull(r(nombre)), "", CStr(r(nombre)))).ToArray()
    End Function

    ''' <summary>The report file name, without the settings' folder.</summary>
    Private Shared Function Archivo(ByVal v As frmViewer) As String
        ' Backslashes are turned into slashes first, so GetFileName strips the folder whether the
        ' stored path uses Windows separators or not, also under mono.
        Return IO.Path.GetFileName(v.PathReporte.Replace("\", "/"))
    End Function

    ''' <summary>A row in a table of the server's data: column, value, column, value...</summary>
    Private Shared Sub Agregar(ByVal tabla As String, ByVal ParamArray campos() As Object)
        ' The lock is held while the row is built and added, so other code that locks Candado
        ' never sees the table half changed.
        SyncLock Servicios.Datos.Candado
            Dim t As DataTable = Servicios.Datos.Tabla(tabla)
            Dim r As DataRow = t.NewRow()
            ' campos alternates column name and value. An odd count would make campos(i + 1) go
            ' out of range on the last name.
            For i As Integer = 0 To campos.Length - 1 Step 2
                r(CStr(campos(i))) = campos(i + 1)
            Next
            t.Rows.Add(r)
        End SyncLock
    End Sub

    ''' <summary>A key press in a control, as the user's key raises it.</summary>
    Private Shared Sub Tecla(ByVal c As Control, ByVal k As Keys)
        ' OnKeyDown is protected, so it is reached through reflection. This raises the control's
        ' KeyDown handlers exactly as typing the key would.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
        Application.DoEvents()
    End Sub

    Private Shared Sub Clic(ByVal c As Control)
        ' Labels have no PerformClick, so the protected OnClick is invoked to fire the Click
        ' handlers that the dialog hangs on them.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Private Shared Sub Periodo(ByVal inicial As DateTimePicker, ByVal final As DateTimePicker, ByVal desde As Date, ByVal hasta As Date)
        ' The start is set before the end, so callers can give an inverted range, with the start
        ' later than the end, on purpose.
        inicial.Value = desde
        final.Value = hasta
    End Sub

#End Region

    <Fact>
    Public Sub ListadoDeFacturas_GenerarPorTipoYGrupoYOtros()
        Dim f = PaginaReportes()
        Try
            EnDialogo(Of frmReporteListadodeFacturas)(f.UsrReportes1.btnListadodeFacturas,
                Sub(d)
                    ' Only the Efectivo type is checked, so the listing holds just the cash
                    ' invoice, C301.
                    d.cboEstacion.SelectedValue = "577"
                    Periodo(d.dtFechaInicial, d.dtFechaFinal, #3/1/2024#, #3/31/2024#)
                    d.chkEfectivo.Checked = True
                    Dim v = Reporte(d)
                    Assert.Equal("qrySIO8EXVT4120_Sel_Rep_Facturas03.rdlc", Archivo(v))
                    ' Letter and number are joined per row, so the check covers both the serie and
                    ' the folio.
                    Assert.Equal({"C301"}, v.Datos.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("LetraFolio")) & CStr(r("Factura"))).ToArray())
                    Assert.Equal({"EFECTIVO"}, Columna(v, "strTipoConsumo"))
                    Assert.Equal({"Pagada"}, Columna(v, "intEstatus"))

                    Entorno.Pulsar(d, "Credito")
                    d.chkCredito.Checked = True
                    d.chkOtros.Checked = True
                    v = Reporte(d)
                    ' With Credito and Otros checked, two invoices come back: 302 still owes 870
                    ' and 303 owes nothing.
                    Assert.Equal({"302", "303"}, Columna(v, "Factura"))
                    Assert.Equal({870D, 0D}, Columna(v, "SaldoPendiente").Select(Function(s) CDec(s)).ToArray())

                    d.cboEstatus.SelectedItem = "Pagadas"
                    ' Pagadas keeps only the invoice whose pending balance is zero, 303.
                    Assert.Equal({"303"}, Columna(Reporte(d), "Factura"))

                    ' The Otros bar button uses the same filters but another report file, which
                    ' lists the products of invoice C303.
                    v = Reporte(d, "Otros")
                    Assert.Equal("qrySIO8ReporteOTROS.rdlc", Archivo(v))
                    Assert.Equal({"C303"}, Columna(v, "LETRA"))
                    Assert.Equal({"ACEITE MULTIGRADO 1 LT"}, Columna(v, "PRODUCTO"))
                End Sub)
            Assert.Empty(Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ListadoDeFacturas_SinTipoFechasInvertidasYSinResultados_AvisaSinVisor()
        Dim f = PaginaReportes()
        Try
            EnDialogo(Of frmReporteListadodeFacturas)(f.UsrReportes1.btnListadodeFacturas,
                Sub(d)
                    ' The first press has no invoice type checked and the dates reversed. Only the
                    ' type message is shown, so the type is checked before the dates.
                    d.cboEstacion.SelectedValue = "612"
                    Periodo(d.dtFechaInicial, d.dtFechaFinal, #3/31/2019#, #3/1/2019#)
                    Assert.Null(Reporte(d))
                    ' With a type now checked, the reversed dates produce the second message.
                    d.chkDebito.Checked = True
                    Assert.Null(Reporte(d))
                    ' A valid range in a year with no invoices: both Generar and Otros show "No
                    ' hay resultados" and open no viewer.
                    Periodo(d.dtFechaInicial, d.dtFechaFinal, #3/1/2018#, #3/31/2018#)
                    Assert.Null(Reporte(d))
                    Assert.Null(Reporte(d, "Otros"))
                End Sub)
            ' Four messages for four presses, in press order; every press returned Nothing.
            Assert.Equal({"Seleccione un Tipo de Factura!", "Fecha inicial no puede ser mayor a Final!", "No hay resultados", "No hay resultados"}, Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub BalanzaDeVales_AnualMensualYDetallado()
        Dim f = PaginaReportes()
        Try
            ' ADMIN can use this button, so the dialog below opens.
            Assert.True(f.UsrReportes1.btnBalancedeVales.Enabled)
            ' Vouchers of 577 redeemed at 577, at 578 (own) and at a station that is not one of ours.
            Agregar("BajaVales", "strEstacion", "577", "EstacionOrigen", "GASOLINERA CENTRO", "intValor", 100, "fecha", #3/4/2019#, "dblFolio", 9001)
            ' The vouchers are redeemed at 578 (Sucursal, 200) and at 901 (Filial, 50). The one at
            ' 577 itself (100) is counted as Local.
            Agregar("BajaVales", "strEstacion", "578", "EstacionOrigen", "GASOLINERA CENTRO", "intValor", 200, "fecha", #3/20/2019#, "dblFolio", 9002)
            Agregar("BajaVales", "strEstacion", "901", "EstacionOrigen", "GASOLINERA CENTRO", "intValor", 50, "fecha", #3/20/2019#, "dblFolio", 9003)
            EnDialogo(Of frmBalanzaDeVales)(f.UsrReportes1.btnBalancedeVales,
                Sub(d)
                    d.cboEstacion.SelectedValue = "577"
                    ' cboAño holds its years as strings, unlike cboAnio in the other dialogs,
                    ' which holds Integers.
                    d.cboAño.SelectedItem = "2019"
                    Dim v = Reporte(d)
                    Assert.Equal("qryBalanzaValesAnual_SIO8.rdlc", Archivo(v))
                    ' The annual report has one row per month, so Rows(2) is March.
                    Assert.Equal(12, v.Datos.Rows.Count)
                    Dim marzo As DataRow = v.Datos.Rows(2)
                    ' The March balance adds up as 5000 + 4000 − 200 − 100 − 200 − 50 = 8450:
                    ' opening balance plus issued, minus cancelled, minus each kind of received
                    ' voucher.
                    Assert.Equal({5000, 4000, 200, 100, 200, 50, 8450}, {"Saldo_inicial", "Emitidos", "Cancelados", "Recibidos_Local", "Recibidos_Sucursal", "Recibidos_Filial", "Saldo_Final"}.Select(Function(c) CInt(marzo(c))).ToArray())
                    ' No later month in the data changes the balance, so December still closes at
                    ' 8450.
                    Assert.Equal(8450, CInt(v.Datos.Rows(11)("Saldo_Final")))

                    d.cboTipoReporte.SelectedItem = "Mensual"
                    d.cboMes.SelectedIndex = 2
                    v = Reporte(d)
                    Assert.Equal("qryBalanzaValesMensual_SIO8.rdlc", Archivo(v))
                    Assert.Equal({"5000"}, Columna(v, "Saldo_inicial"))
                    Assert.Equal({"8450"}, Columna(v, "Saldo_Final"))

                    d.cboTipoReporte.SelectedItem = "Detallado Mensual"
                    v = Reporte(d)
                    Assert.Equal("sp_BalanzaValesDetalladoMensual_SIO8.rdlc", Archivo(v))
                    ' The detailed monthly report gives two chained rows: the first closes at 7700
                    ' and the second opens there and closes at the month's 8450.
                    Assert.Equal({"5000", "7700"}, Columna(v, "Saldo_inicial"))
                    Assert.Equal({"7700", "8450"}, Columna(v, "Saldo_Final"))

                    d.cboEstacion.SelectedValue = "578"
                    ' Station 578 has no data for the year, so no viewer opens and the only
                    ' message of the test is shown.
                    Assert.Null(Reporte(d))
                End Sub)
            Assert.Equal({"No hay resultados"}, Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ListadoDeNotas_CondensadoDetalladoYPorDia_TodosLosClientes()
        Dim f = PaginaReportes()
        Try
            ' Invoice R303 at station 612 is linked to note transaction 73 through the FacturaDet
            ' row below. Because of that link, the detailed report shows 303 as the invoice of
            ' note 73.
            Agregar("FacturaEnc", "NoFactura", 303, "LetraFolio", "R", "NoEstacion", 612, "Tipo", 3, "TipoPago", "CREDITO", "Estatus", 1,
                    "Total", 348D, "FechaEmision", "2019-03-11T00:00:00", "NombreFiscal", "CLIENTE 303", "ClienteUnico", 0, "NoEmpresa", 1)
            Agregar("FacturaDet", "Factura", 303, "LetraFolio", "R", "Descripcion", "NOTA", "Subtotal", 300D, "MontoIVA", 0D, "Total", 300D, "Transaccion", 73D)
            ' Each array holds station, date, transaction, client, name, department, consumption
            ' type and total. Note 74 (April) and note 75 (station 577) fall outside the filter,
            ' so the 999 totals must never appear.
            For Each n In {New Object() {"612", #3/4/2019#, 71, 10, "CLIENTE DIEZ", 1, 3, 100D}, New Object() {"612", #3/4/2019#, 72, 10, "CLIENTE DIEZ", 1, 3, 50D},
                           New Object() {"612", #3/5/2019#, 73, 20, "CLIENTE VEINTE", 2, 6, 300D}, New Object() {"612", #4/1/2019#, 74, 10, "CLIENTE DIEZ", 1, 3, 999D},
                           New Object() {"577", #3/4/2019#, 75, 10, "CLIENTE DIEZ", 1, 3, 999D}}
                Agregar("NotasCapturadas", "strEstacion", n(0), "fecha", n(1), "datFechahora", n(1), "dbltransaccion", n(2), "lngcliente", n(3), "strNombre", n(4),
                        "intArea", 1, "intDepto", n(5), "inttipoConsumo", n(6), "dblTotal", n(7), "dblFolioRef", n(2))
            Next
            EnDialogo(Of frmRptListadodeNotas)(f.UsrReportes1.btnListadodeNotas,
                Sub(d)
                    Assert.Equal("0", d.txtIDCliente.Text)
                    Assert.Equal("TODOS", d.txtCliente.Text)
                    d.cboEstacion.SelectedValue = "612"
                    Periodo(d.dtFechaInicial, d.dtFechaFinal, #3/1/2019#, #3/31/2019#)
                    Dim v = Reporte(d)
                    Assert.Equal("rptqrySIO8_Rep_ListadoNotasCondensado.rdlc", Archivo(v))
                    ' The condensed report groups by client: client 10 has 100 + 50 = 150 and
                    ' client 20 has 300.
                    Assert.Equal({"10", "20"}, Columna(v, "lngCliente"))
                    Assert.Equal({150D, 300D}, Columna(v, "dblTotal").Select(Function(s) CDec(s)).ToArray())
                    ' Consumption type 3 lands in Consumos and type 6 in Telvarex. That is why
                    ' client 10's 150 and client 20's 300 sit in different columns.
                    Assert.Equal({150D, 0D}, Columna(v, "Consumos").Select(Function(s) CDec(s)).ToArray())
                    Assert.Equal({0D, 300D}, Columna(v, "Telvarex").Select(Function(s) CDec(s)).ToArray())

                    d.cboTipoReporte.SelectedItem = "Detallado"
                    v = Reporte(d)
                    Assert.Equal("rptqrySIO8_Rep_ListadoNotas_detallado.rdlc", Archivo(v))
                    Assert.Equal({"71", "72", "73"}, Columna(v, "detallado_NoTransacc"))
                    ' Only note 73 has an invoice line pointing at it, so it alone carries 303 and
                    ' the others carry 0.
                    Assert.Equal({"0", "0", "303"}, Columna(v, "detallado_NoFactura"))
                    d.cboAgregarNotas.SelectedItem = "Por Facturar"
                    ' Por Facturar drops note 73 because it is already invoiced.
                    Assert.Equal({"71", "72"}, Columna(Reporte(d), "detallado_NoTransacc"))

                    d.cboAgregarNotas.SelectedItem = "Todas"
                    d.cboTipoReporte.SelectedItem = "Condensado por Día"
                    v = Reporte(d)
                    Assert.Equal("rptqrySIO8_Rep_ListadoNotasCondensadoDia.rdlc", Archivo(v))
                    ' By day, the 4th holds notes 71 and 72 (150, credit) and the 5th holds note
                    ' 73 (300, Telvarex).
                    Assert.Equal({"4", "5"}, Columna(v, "dia_fecha"))
                    Assert.Equal({150D, 0D}, Columna(v, "dia_credito").Select(Function(s) CDec(s)).ToArray())
                    Assert.Equal({0D, 300D}, Columna(v, "dia_telvarex").Select(Function(s) CDec(s)).ToArray())

                    d.cboEstacion.SelectedValue = "578"
                    ' Station 578 has no notes. Here a viewer still opens with zero rows, along
                    ' with the "No hay resultados" message checked after.
                    Assert.Equal(0, Reporte(d).Datos.Rows.Count)
                End Sub)
            Assert.Equal({"No hay resultados"}, Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ValesDelMes_DetalladoYResumidoPorTipoYEstatus()
        Dim f = PaginaReportes()
        Try
            ' Of the three vouchers at 612, only 9102 has a Poliza. Voucher 9104 belongs to
            ' station 577 and must be filtered out.
            Agregar("BajaVales", "strEstacion", "612", "EstacionOrigen", "GASOLINERA AEROPUERTO", "intValor", 100, "fecha", #3/5/2019#, "dblFolio", 9101, "Poliza", "")
            Agregar("BajaVales", "strEstacion", "612", "EstacionOrigen", "CORPORATIVO", "intValor", 500, "fecha", #3/5/2019#, "dblFolio", 9102, "Poliza", "03 PV5")
            Agregar("BajaVales", "strEstacion", "612", "EstacionOrigen", "GASOLINERA CENTRO", "intValor", 50, "fecha", #3/6/2019#, "dblFolio", 9103, "Poliza", "")
            Agregar("BajaVales", "strEstacion", "577", "EstacionOrigen", "GASOLINERA CENTRO", "intValor", 20, "fecha", #3/5/2019#, "dblFolio", 9104, "Poliza", "")
            EnDialogo(Of frmRptValesDelMes)(f.UsrReportes1.btnValesdelMes,
                Sub(d)
                    d.cboEstacion.SelectedValue = "612"
                    Periodo(d.dtFechaInicial, d.dtFechaFinal, #3/1/2019#, #3/31/2019#)
                    Dim v = Reporte(d)
                    Assert.Equal("rptqrySIO8_EXVT4130_Sel_Rep_ValesDet.rdlc", Archivo(v))
                    ' The default filters list the two 612 vouchers without a Poliza, 9101 and
                    ' 9103. 9102 is left out.
                    Assert.Equal({"9101", "9103"}, Columna(v, "dblFolio"))
                    ' Each voucher is counted and summed in the column of its face value: 9101
                    ' counts once under 100 and 9103 adds 50 under 50.
                    Assert.Equal({1D, 0D}, Columna(v, "Cantidad_de_100").Select(Function(s) CDec(s)).ToArray())
                    Assert.Equal({0D, 50D}, Columna(v, "Sumatoria_de_50").Select(Function(s) CDec(s)).ToArray())

                    d.cboTipoVales.SelectedItem = "Todos"
                    d.cboEstatus.SelectedItem = "Recibido"
                    d.cboTipoReporte.SelectedItem = "Resumido"
                    v = Reporte(d)
                    Assert.Equal("rptqrySIO8_EXVT4130_Sel_Rep_Vales_Resumido.rdlc", Archivo(v))
                    ' With the Recibido status, only 9102 (the one with a Poliza) is listed, and
                    ' it reports intRecibido 2.
                    Assert.Equal({"9102"}, Columna(v, "dblFolio"))
                    Assert.Equal({"2"}, Columna(v, "intRecibido"))

                    Periodo(d.dtFechaInicial, d.dtFechaFinal, #4/1/2019#, #4/30/2019#)
                    ' April has no vouchers: the viewer opens empty and the test's single message
                    ' is shown.
                    Assert.Equal(0, Reporte(d).Datos.Rows.Count)
                End Sub)
            Assert.Equal({"No hay resultados"}, Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TransaccionesUG_PorFechaYEstacionYPorClienteYVehiculo()
        Dim f = PaginaReportes()
        Try
            EnDialogo(Of frmReporteListadoDeTransaccionesUG)(f.UsrReportes1.btnListadodeTransacciones,
                Sub(d)
                    Periodo(d.dtFechaInicial, d.dtFechaFinal, #3/1/2024#, #3/31/2024#)
                    ' The station filter off and on again: the report takes the chosen station.
                    Clic(d.Label3)
                    ' The station is chosen while the filter is off; clicking Label3 again turns
                    ' the filter back on, and the report must use 577.
                    d.cboEstacion.SelectedValue = "577"
                    Clic(d.Label3)
                    Dim v = Reporte(d)
                    Assert.Equal("rpTransaccionesUGFechaEstacion.rdlc", Archivo(v))
                    Assert.Equal("Transacciones", v.Datos.TableName)
                    ' The order is the report's own, not sorted by transaction number. Every row
                    ' belongs to the one station.
                    Assert.Equal({"1001", "1003", "1002", "1004"}, Columna(v, "NoTransacc"))
                    Assert.All(Columna(v, "Nombre"), Sub(n) Assert.Equal("GASOLINERA CENTRO", n))
                    Assert.Equal(820D, CDec(v.Datos.Rows(0)("Pesos")))

                    d.txtNoCliente.Text = "101"
                    ' Enter looks the client up and fills in its name; the vehicle below needs the
                    ' client already set.
                    Tecla(d.txtNoCliente, Keys.Enter)
                    Assert.Equal("TRANSPORTES DEL NORTE SA DE CV", d.txtNombreCliente.Text)
                    d.txtNoVehiculo.Text = "1"
                    Tecla(d.txtNoVehiculo, Keys.Enter)
                    Assert.Equal("Modelo: NISSAN NP300 Año: 2017 Placas: ABC1234", d.txtVehiculo.Text)
                    ' Runs the Validating handlers of the typed boxes before the report reads
                    ' them.
                    d.ValidateChildren()
                    d.rbClienteVehiculo.Checked = True
                    d.rbResumido.Checked = True
                    v = Reporte(d)
                    Assert.Equal("rpTransaccionesUGClienteVehiculo.rdlc", Archivo(v))
                    Assert.Equal(1, v.Datos.Rows.Count)
                    ' Resumido gives one row. Replace drops the ".00" from formatted numbers so
                    ' that "75.00" compares as "75".
                    Assert.Equal({"2", "75", "TRANSPORTES DEL NORTE SA DE CV", "True"}, {"NoTransacc", "Litros", "NomCliente", "Resumido"}.Select(Function(c) CStr(v.Datos.Rows(0)(c)).Replace(".00", "")).ToArray())
                End Sub)
            Assert.Empty(Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TransaccionesUG_FiltroDeEstacionApagadoConLaListaEnfocada_TodasLasEstaciones()
        Dim f = PaginaReportes()
        Try
            EnDialogo(Of frmReporteListadoDeTransaccionesUG)(f.UsrReportes1.btnListadodeTransacciones,
                Sub(d)
                    Periodo(d.dtFechaInicial, d.dtFechaFinal, #3/1/2024#, #3/31/2024#)
                    ' A station picked in the list, the filter turned off, then Generar clicked (it
                    ' takes the focus): the report holds every station.
                    d.Activate()
                    ' The list holds the focus when the filter is turned off, and Generar then
                    ' takes it. The list leaving focus must not turn the filter back on.
                    d.cboEstacion.Focus()
                    d.cboEstacion.SelectedValue = "578"
                    Clic(d.Label3)
                    Entorno.Boton(d, "Generar").Focus()
                    ' Transaction 2001 is the 578 row, so every station is included.
                    Assert.Equal({"1001", "1003", "1002", "2001", "1004"}, Columna(Reporte(d), "NoTransacc"))
                End Sub)
            Assert.Empty(Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TransaccionesUG_ClienteOVehiculoInexistentes_Avisan()
        Dim f = PaginaReportes()
        Try
            EnDialogo(Of frmReporteListadoDeTransaccionesUG)(f.UsrReportes1.btnListadodeTransacciones,
                Sub(d)
                    ' An unknown client number gives the first message.
                    d.txtNoCliente.Text = "999"
                    Tecla(d.txtNoCliente, Keys.Enter)
                    d.txtNoCliente.Text = ""
                    ' A vehicle with no client number gives the second message.
                    d.txtNoVehiculo.Text = "1"
                    Tecla(d.txtNoVehiculo, Keys.Enter)
                    ' Client 102 exists, but vehicle 2 is not found for it, which gives the third
                    ' message.
                    d.txtNoCliente.Text = "102"
                    d.txtNoVehiculo.Text = "2"
                    Tecla(d.txtNoVehiculo, Keys.Enter)
                    ' A station is chosen before the helper closes the dialog.
                    d.cboEstacion.SelectedValue = "577"
                End Sub)
            ' The three lookups are reported in order, and no report was run.
            Assert.Equal({"El cliente no existe.", "Debe indicar el número de cliente.", "El vehículo no existe."}, Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opened and closed without choosing a station: the dialog closes (under mono a refused Close
    ''' followed by the X's Dispose leaves the main window disabled).
    ''' </summary>
    <Fact>
    Public Sub TransaccionesUG_CerrarSinEstacion_SeCierra()
        Dim f = PaginaReportes()
        Try
            Dim cerrado As Boolean = False
            ' Registered directly, not through AlAbrir, because this test checks itself whether
            ' Close took effect.
            Entorno.AlAbrir(Of frmReporteListadoDeTransaccionesUG)(
                Sub(d) d.BeginInvoke(New MethodInvoker(
                    Sub()
                        d.Close()
                        ' If Close was refused, the form stays visible. cerrado records that
                        ' before any Dispose hides it.
                        cerrado = Not d.Visible
                        ' Dispose ends the modal loop even after a refused Close, so the test
                        ' cannot hang; the assertion on cerrado still fails.
                        If Not cerrado Then d.Dispose()
                    End Sub)))
            f.UsrReportes1.btnListadodeTransacciones.PerformClick()
            Application.DoEvents()
            Assert.True(cerrado)
            ' The main window must be enabled again once the modal dialog is gone.
            Assert.True(f.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' After a client's report the client box is emptied: it can be left, the report takes every
    ''' client and the dialog closes.
    ''' </summary>
    <Fact>
    Public Sub TransaccionesUG_ClienteBorrado_TodosLosClientesYSeCierra()
        Dim f = PaginaReportes()
        Try
            Dim cerrado As Boolean = False
            Dim fallo As Exception = Nothing
            Entorno.AlAbrir(Of frmReporteListadoDeTransaccionesUG)(
                Sub(d) d.BeginInvoke(New MethodInvoker(
                    Sub()
                        Try
                            Periodo(d.dtFechaInicial, d.dtFechaFinal, #3/1/2024#, #3/31/2024#)
                            d.txtNoCliente.Text = "101"
                            Tecla(d.txtNoCliente, Keys.Enter)
                            d.ValidateChildren()
                            ' Client 101 alone gives 3 rows; with the box emptied, every client
                            ' gives 5.
                            Assert.Equal(3, Reporte(d).Datos.Rows.Count)
                            d.txtNoCliente.Text = ""
                            ' ValidateChildren returns True only if no Validating handler cancels,
                            ' so an empty client box can be left.
                            Assert.True(d.ValidateChildren())
                            Assert.Equal(5, Reporte(d).Datos.Rows.Count)
                            Assert.Equal("Todos", d.txtNombreCliente.Text)
                        Catch ex As Exception
                            fallo = ex
                        Finally
                            d.Close()
                            cerrado = Not d.Visible
                            If Not cerrado Then d.Dispose()
                        End Try
                    End Sub)))
            f.UsrReportes1.btnListadodeTransacciones.PerformClick()
            Application.DoEvents()
            If fallo IsNot Nothing Then ExceptionDispatchInfo.Capture(fallo).Throw()
            Assert.True(cerrado)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ComisionDeVales_ClientePorRFCOBusquedaF8()
        Dim f = PaginaReportes()
        Try
            Dim falloBuscar As Exception = Nothing
            ' The search form opens from btnBuscar inside the dialog, so its handler is registered
            ' first.
            AlAbrir(Of RG.Controls.frmBuscar)(
                Sub(b)
                    ' The filter box is not a direct child of the search form. The first TextBox
                    ' among the controls of its children is taken.
                    Dim filtro = b.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)()).OfType(Of TextBox)().First()
                    filtro.Text = "maria"
                    Entorno.Pulsar(b, "Buscar")
                    ' The search loads asynchronously. This waits until rows have arrived and
                    ' loading has ended before picking one.
                    Entorno.Esperar(Function() b.Datos IsNot Nothing AndAlso Not b.Cargando)
                    Application.DoEvents()
                    Entorno.Pulsar(b, "Aceptar")
                End Sub, Sub(ex) falloBuscar = ex)
            EnDialogo(Of frmReporteComisionVales)(f.UsrReportes1.btnComisiondeVales,
                Sub(d)
                    d.cboEstacion.SelectedValue = "577"
                    Periodo(d.dtFechaInicial, d.dtFechaFinal, #3/1/2024#, #3/31/2024#)
                    ' Accepting the search fills both the R.F.C. and the name boxes in the dialog.
                    d.btnBuscar.PerformClick()
                    Assert.Equal("LOPM750505CD2", d.txtNoCliente.Text)
                    Assert.Equal("MARIA LOPEZ PEREZ", d.txtNombreCliente.Text)

                    d.txtNoCliente.Text = "GOMJ800101AB1"
                    Tecla(d.txtNoCliente, Keys.Enter)
                    Assert.Equal("JUAN GOMEZ MARTINEZ", d.txtNombreCliente.Text)
                    Dim v = Reporte(d)
                    Assert.Equal("rptComisionVales.rdlc", Archivo(v))
                    ' Row 0 carries the station name and no invoice. The client's invoices follow,
                    ' 1201 and 1210, totalling 970 and 485.
                    Assert.Equal({"", "1201", "1210"}, Columna(v, "dblFactura"))
                    Assert.Equal({"GASOLINERA CENTRO", "", ""}, Columna(v, "NomEstacion"))
                    Assert.Equal({970D, 485D}, Columna(v, "dblTotal").Skip(1).Select(Function(s) CDec(s)).ToArray())

                    d.txtNoCliente.Text = ""
                    v = Reporte(d)
                    Assert.Equal("Todos", d.txtNombreCliente.Text)
                    ' With no client, invoice 1202 joins. The rows are sorted because their order
                    ' is not fixed.
                    Assert.Equal({"", "1201", "1202", "1210"}, Columna(v, "dblFactura").OrderBy(Function(s) s).ToArray())

                    ' An unknown R.F.C. clears the box back to all clients and shows the single
                    ' message of the test.
                    d.txtNoCliente.Text = "NOEXISTE"
                    Tecla(d.txtNoCliente, Keys.Enter)
                    Assert.Equal("", d.txtNoCliente.Text)
                    Assert.Equal("Todos", d.txtNombreCliente.Text)
                End Sub)
            Assert.Null(falloBuscar)
            Assert.Equal({"No existe un cliente de contado con el R.F.C. NOEXISTE."}, Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The server goes down after a search: the chosen client can't be looked up (the boxes are
    ''' cleared and the error shown), and a new search shows the error and no rows, not the last ones.
    ''' </summary>
    <Fact>
    Public Sub ComisionDeVales_BusquedaConElServidorCaido_AvisaYNoDejaDatosViejos()
        Dim f = PaginaReportes()
        Try
            Dim falloBuscar As Exception = Nothing
            ' Starts at -1, so the assertion below fails if the second search handler never ran.
            Dim filas As Integer = -1
            AlAbrir(Of RG.Controls.frmBuscar)(
                Sub(b)
                    Dim filtro = b.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)()).OfType(Of TextBox)().First()
                    filtro.Text = "juan"
                    Entorno.Pulsar(b, "Buscar")
                    Entorno.Esperar(Function() b.Datos IsNot Nothing AndAlso Not b.Cargando)
                    Application.DoEvents()
                    ' The server stops after the first search has its rows but before Aceptar, so
                    ' the lookup of the chosen client fails.
                    Entorno.Detener()
                    Entorno.Pulsar(b, "Aceptar")
                End Sub, Sub(ex) falloBuscar = ex)
            EnDialogo(Of frmReporteComisionVales)(f.UsrReportes1.btnComisiondeVales,
                Sub(d)
                    d.txtNoCliente.Text = "LOPM750505CD2"
                    Tecla(d.txtNoCliente, Keys.Enter)
                    Assert.Equal("MARIA LOPEZ PEREZ", d.txtNombreCliente.Text)
                    d.btnBuscar.PerformClick()
                    ' The failed lookup clears the boxes back to all clients, after showing the
                    ' first error.
                    Assert.Equal({"", "Todos"}, {d.txtNoCliente.Text, d.txtNombreCliente.Text})
                    ' Registered now: the watcher would give it to the first dialog while that one waits.
                    AlAbrir(Of RG.Controls.frmBuscar)(
                        Sub(b)
                            Dim filtro = b.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)()).OfType(Of TextBox)().First()
                            filtro.Text = "maria"
                            Entorno.Pulsar(b, "Buscar")
                            ' Only the end of loading is awaited, since Datos may stay Nothing
                            ' when the server is down.
                            Entorno.Esperar(Function() Not b.Cargando)
                            Application.DoEvents()
                            ' A missing table counts as zero rows: the earlier search's rows must
                            ' not be shown again.
                            filas = If(b.Datos Is Nothing, 0, b.Datos.Rows.Count)
                        End Sub, Sub(ex) falloBuscar = ex)
                    d.btnBuscar.PerformClick()
                End Sub)
            Assert.Null(falloBuscar)
            Assert.Equal(0, filas)
            ' One error for the lookup and one for the second search.
            Assert.Equal(2, Entorno.Mensajes.Count)
            Assert.All(Entorno.Mensajes, Sub(m) Assert.StartsWith("Error: ", m))
        Finally
            f.Close()
            ' The server is started again for the tests that follow.
            Entorno.Iniciar()
        End Try
    End Sub

    <Fact>
    Public Sub CuadreDeNotas_PorTipoConPolizaYDiferenciasDelDia()
        Dim f = PaginaReportes()
        Try
            EnDialogo(Of frmReporteCuadreNotas)(f.UsrReportes1.btnListadodeCuadredeNotas,
                Sub(d)
                    ' The previous month is preselected (in January: December of last year).
                    Assert.Equal(Now.AddMonths(-1).Month - 1, d.cboMes.SelectedIndex)
                    ' cboAnio holds its years as Integers, hence the CInt here and the integer
                    ' 2024 below.
                    Assert.Equal(Now.AddMonths(-1).Year, CInt(d.cboAnio.SelectedItem))
                    d.cboEstacion.SelectedValue = "577"
                    d.cboAnio.SelectedItem = 2024
                    d.cboMes.SelectedIndex = 2
                    Dim v = Reporte(d)
                    Assert.Equal("rptCuadreNotas.rdlc", Archivo(v))
                    ' Row 0 is a summary row with Dia 0 that holds the filters; the days with
                    ' notes, 5 and 6, follow.
                    Assert.Equal({"0", "5", "6"}, Columna(v, "Dia"))
                    Assert.Equal({"Todas", "01-03-2024", "31-03-2024"}, {"TipoNotas", "FechaIni", "FechaFin"}.Select(Function(c) CStr(v.Datos.Rows(0)(c))).ToArray())
                    ' Row 0 is skipped, so only the differences of days 5 and 6 (20 and 250) are
                    ' compared.
                    Assert.Equal({20D, 250D}, Columna(v, "Diferecnia").Skip(1).Select(Function(s) CDec(s)).ToArray())

                    d.rbTelvaRex.Checked = True
                    d.chIncluirPolizas.Checked = True
                    Assert.True(d.rbTodo.Checked)
                    d.rbTelvaRex.Checked = True
                    v = Reporte(d)
                    Assert.Equal("rptCuadreNotasPoliza.rdlc", Archivo(v))
                    Assert.Equal("TelvaRex (Incluye Poliza)", CStr(v.Datos.Rows(0)("TipoNotas")))
                    ' With Polizas included, the day totals are 1230 and 700. Telvarex is 800 and
                    ' 250, and the difference between notes and Poliza is zero on both days.
                    Assert.Equal({800D, 250D}, Columna(v, "Telvarex").Skip(1).Select(Function(s) CDec(s)).ToArray())
                    Assert.Equal({1230D, 700D}, Columna(v, "TotalNotas").Skip(1).Select(Function(s) CDec(s)).ToArray())
                    Assert.Equal({0D, 0D}, Columna(v, "DiferenciaTN_P").Skip(1).Select(Function(s) CDec(s)).ToArray())

                    ' Only day 5's notes with a difference are listed; transaction 3002 follows
                    ' the summary row.
                    d.chNotasDiferencia.Checked = True
                    d.txtDia.Text = "5"
                    v = Reporte(d)
                    Assert.Equal("rptCuadreNotasDiferencias.rdlc", Archivo(v))
                    Assert.Equal({"", "3002"}, Columna(v, "NoTransacc"))
                    Assert.Equal("Con diferencia", CStr(v.Datos.Rows(0)("TipoNotas")))

                    d.cboEstacion.SelectedValue = "578"
                    ' Station 578 has no notes, yet the summary row still comes back and no
                    ' message is shown.
                    Assert.Equal(1, Reporte(d).Datos.Rows.Count)
                End Sub)
            Assert.Empty(Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NotasPagadas_PorClienteYEstatusDelMes()
        Dim f = PaginaReportes()
        Try
            EnDialogo(Of frmReporteNotasPagadas)(f.UsrReportes1.btnListadodeNotasPagadas,
                Sub(d)
                    d.cboEstacion.SelectedValue = "577"
                    d.cboAnio.SelectedItem = 2024
                    d.cboMes.SelectedIndex = 2
                    Dim v = Reporte(d)
                    Assert.Equal("rptNotasPagadas.rdlc", Archivo(v))
                    Assert.Equal("NotasPagadas", v.Datos.TableName)
                    ' Row 0 holds the station name with no client; one row per paid client
                    ' follows.
                    Assert.Equal({"", "AGRICOLA BETA", "CONSTRUCTORA ALFA"}, Columna(v, "strNombre"))
                    Assert.Equal({"", "ABONO", "PAGADA"}, Columna(v, "intEstatus"))
                    Assert.Equal({800D, 2000D}, Columna(v, "dblCantidad").Skip(1).Select(Function(s) CDec(s)).ToArray())
                    Assert.Equal("GASOLINERA CENTRO", CStr(v.Datos.Rows(0)("NomEstacion")))

                    d.cboMes.SelectedIndex = 3
                    ' April has no paid notes, so only the summary row remains.
                    Assert.Equal(1, Reporte(d).Datos.Rows.Count)
                End Sub)
            Assert.Empty(Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SinEstacion_CuadreNotasPagadasYComision_PidenEstacion()
        Dim f = PaginaReportes()
        Try
            EnDialogo(Of frmReporteCuadreNotas)(f.UsrReportes1.btnListadodeCuadredeNotas,
                Sub(d)
                    ' SelectedIndex -1 clears the station. Each dialog then refuses to report and
                    ' opens no viewer.
                    d.cboEstacion.SelectedIndex = -1
                    Assert.Null(Reporte(d))
                End Sub)
            EnDialogo(Of frmReporteNotasPagadas)(f.UsrReportes1.btnListadodeNotasPagadas,
                Sub(d)
                    d.cboEstacion.SelectedIndex = -1
                    Assert.Null(Reporte(d))
                End Sub)
            EnDialogo(Of frmReporteComisionVales)(f.UsrReportes1.btnComisiondeVales,
                Sub(d)
                    d.cboEstacion.SelectedIndex = -1
                    d.txtNoCliente.Text = "GOMJ800101AB1"
                    Assert.Null(Reporte(d))
                End Sub)
            ' Each of the three dialogs asks for a station once; the client typed in the last one
            ' does not change that.
            Assert.Equal({"Seleccione una estación.", "Seleccione una estación.", "Seleccione una estación."}, Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

End Class
