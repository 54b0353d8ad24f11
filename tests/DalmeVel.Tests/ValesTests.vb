Imports System.Reflection

''' <summary>
''' The Captura Vales page (usrCapturaVales, ctrVale) from the main window, against the stand-in
''' server's vouchers (datos\vales.xml): station 577 on 2024-03-05 has 3 consumed, 800.00.
''' </summary>
Public Class ValesTests

    ''' <summary>
    ''' Each code is twenty digits; DigitoErroneo differs from Correcto only in its last digit, and
    ''' the server is expected to reject that tile as InValido rather than look it up as a known
    ''' voucher.
    ''' </summary>
    Private Const Correcto As String = "00577000500000010192"      ' 500, Activo
    Private Const Validado As String = "00578000500000010438"      ' already validated at 578
    Private Const Cancelado As String = "00640000500000010849"
    Private Const Consumido As String = "00577000100000010794"
    Private Const DigitoErroneo As String = "00577000500000010193"

    ''' <summary>The main window of ADMIN on the Captura Vales page, station 577, 2024-03-05.</summary>
    Private Shared Function Abrir() As DalmeVel.frmFacturasE
        Dim f = Entorno.Principal("ADMIN")
        ' DoEvents processes the messages queued by the click, so the Captura Vales page is in
        ' place before its station and date are set below.
        CType(Entorno.Boton(f.MenuD, "Captura Vales"), IButtonControl).PerformClick()
        Application.DoEvents()
        With f.UsrCapturaVales1
            .cboEstaciones.SelectedValue = "577"
            .dtFecha.Value = New Date(2024, 3, 5)
        End With
        Return f
    End Function

    Private Shared Sub Consultar(ByVal f As DalmeVel.frmFacturasE)
        ' Scanning depends on a query having run first; without it the page answers with "Primero
        ' consulte la fecha…", as the test of scanning before querying checks.
        f.UsrCapturaVales1.Button1.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Types the code in "No Vale" and presses Enter.</summary>
    Private Shared Sub Escanear(ByVal f As DalmeVel.frmFacturasE, ByVal codigo As String)
        Dim txt As TextBox = f.UsrCapturaVales1.txtNoVale
        txt.Text = codigo
        ' OnKeyDown is protected, so it is reached through reflection; setting Text alone would
        ' not run the page's Enter handling that builds and validates a tile.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(txt, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Shared Function Vales(ByVal f As DalmeVel.frmFacturasE) As DalmeVel.ctrVale()
        ' Tiles come back in the panel's order, which the assertions treat as scan order; any
        ' control that is not a ctrVale would make Cast throw.
        Return f.UsrCapturaVales1.FlowLayoutPanel1.Controls.Cast(Of DalmeVel.ctrVale)().ToArray()
    End Function

    ''' <summary>Waits until no tile is Pendiente or Validando.</summary>
    Private Shared Sub EsperarValidacion(ByVal f As DalmeVel.frmFacturasE)
        ' This relies on the enum placing Pendiente and Validando at or below Validando and every
        ' finished state above it; on an empty panel All is true at once.
        Assert.True(Entorno.Esperar(Function() Vales(f).All(Function(v) v.Estatus > DalmeVel.ctrVale.EstatusControl.Validando)))
        Application.DoEvents()
    End Sub

    Private Shared Sub Totales(ByVal f As DalmeVel.frmFacturasE, ByVal numero As Integer, ByVal monto As Double)
        ' FormatNumber with two decimals is applied to the count as well, so three vouchers are
        ' expected as 3 followed by two decimal places in the current culture.
        Assert.Equal("Vales registrados: " & FormatNumber(numero, 2), f.UsrCapturaVales1.lblValesBajas.Text)
        Assert.Equal("Sumatoria de Montos: " & FormatNumber(monto, 2), f.UsrCapturaVales1.lblMonto.Text)
    End Sub

    ''' <summary>
    ''' Runs accion with the proxy pointed at a closed port (the service does not answer), then
    ''' points it back.
    ''' </summary>
    Private Shared Sub SinServicio(ByVal proxy As Web.Services.Protocols.SoapHttpClientProtocol, ByVal accion As Action)
        Dim url As String = proxy.Url
        proxy.Url = "http://127.0.0.1:1" & New Uri(url).AbsolutePath
        Try
            accion()
        Finally
            proxy.Url = url
        End Try
    End Sub

    Private Shared Function EstatusServidor(ByVal vale As String) As String
        SyncLock Servicios.Datos.Candado
            ' The lock keeps this read from overlapping the service's own changes to the table;
            ' the first matching row is taken, so an unknown code throws instead of returning a
            ' status.
            Return CStr(Servicios.Datos.Tabla("Vales").Select("Vale = '" & vale & "'")(0)("Estatus"))
        End SyncLock
    End Function

    <Fact>
    Public Sub Consultar_ValesConsumidosDelDia_CuentaYSuma()
        Dim f = Abrir()
        Try
            Consultar(f)
            Assert.Empty(Entorno.Mensajes)
            Dim folios = f.UsrCapturaVales1.dgResultados.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Folio").Value)).ToArray()
            ' The three folios of the day's consumed vouchers, in grid order; they make up the
            ' count of 3 and the 800.00 checked below.
            Assert.Equal({"107", "109", "112"}, folios)
            Assert.Equal("GASOLINERA CENTRO", f.UsrCapturaVales1.dgResultados.Rows(0).Cells("Estacion").Value)
            Totales(f, 3, 800)
            ' The count is shown on the page, not laid out past its end.
            Assert.True(f.UsrCapturaVales1.TableLayoutPanel1.ClientRectangle.Contains(f.UsrCapturaVales1.lblValesBajas.Bounds))
            ' No poliza has been transmitted for this station and date, so the warning label stays
            ' hidden.
            Assert.False(f.UsrCapturaVales1.lblPolizaTransmitida.Visible)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Consultar_PolizaDelDiaTransmitida_RechazaLosVales()
        Dim f = Abrir()
        Try
            Dim servicio As New Servicios.wsCreditos
            ' Registering a header and then transmitting it for station 577 on the same date is
            ' what makes the following query find a transmitted poliza.
            servicio.Registro_Encabezado_Poliza("577", New Date(2024, 3, 5), "03 PI5", " PI", "2024", "POLIZA DE PISO", 800, 800, "ADMIN")
            servicio.Transmitir_Poliza("577", New Date(2024, 3, 5))
            Consultar(f)
            Escanear(f, Correcto)
            ' Both notices come from the one scan: the first rejects the date, the second asks for
            ' a query again.
            Assert.Equal({"Ya existe una poliza capturada no puede capturar mas vales en esta fecha",
                          "Primero consulte la fecha en la que quiere agregar estos vales"}, Entorno.Mensajes)
            Assert.True(f.UsrCapturaVales1.lblPolizaTransmitida.Visible)
            Assert.Empty(Vales(f))
            ' The rejected scan adds nothing, so the totals stay at the day's 3 and 800.00.
            Totales(f, 3, 800)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Escanear_CadaEstadoDelVale()
        Dim f = Abrir()
        Try
            Consultar(f)
            ' The five codes are scanned back to back without waiting; the expected labels below
            ' follow this same order.
            For Each codigo In {Correcto, Validado, Cancelado, DigitoErroneo, Consumido}
                Escanear(f, codigo)
            Next
            EsperarValidacion(f)
            ' The code already validated at another station shows as Duplicado, the altered last
            ' digit as InValido.
            Assert.Equal({"Correcto", "Duplicado", "Cancelado", "InValido", "Consumido"}, Vales(f).Select(Function(v) v.Label3.Text).ToArray())
            Assert.Equal(500, Vales(f)(0).Valor)
            ' Only the valid one adds to the day's 3 vouchers and 800.00.
            Totales(f, 4, 1300)
            ' Scanning alone moves the valid voucher to Validado on the server; Consumir is not
            ' needed for that.
            Assert.Equal("Validado", EstatusServidor(Correcto))
            Assert.Empty(Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Escanear_18ConCapturaManualY19Digitos_CompletanElCodigo()
        Dim f = Abrir()
        Try
            Consultar(f)
            ' Manual capture is switched on before the 18-digit reading; without it the same
            ' length is refused, as the length test shows.
            f.UsrCapturaVales1.chkCapturaManual.Checked = True
            Escanear(f, "005770001000000103")
            Escanear(f, "0057700020000001027")
            Escanear(f, "999995000000000201")
            EsperarValidacion(f)
            ' The test expects the 18- and 19-digit readings to be completed to these 20-digit
            ' codes.
            Assert.Equal({"00577000100000010309", "00577000200000010207", "99999500000000020175"}, Vales(f).Select(Function(v) v.Vale).ToArray())
            Assert.Equal({"Correcto", "Correcto", "Correcto"}, Vales(f).Select(Function(v) v.Label3.Text).ToArray())
            ' Three new vouchers on top of the day's 3 give 6, and they add 800.00 to the 800.00
            ' already consumed, giving 1600.00.
            Totales(f, 6, 1600)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Escanear_SinConsultarOLongitudIncorrecta_Mensajes()
        Dim f = Abrir()
        Try
            Escanear(f, Correcto)
            Consultar(f)
            Escanear(f, "00577000500000010")
            ' The 17-digit and the 18-digit readings are both refused here, since manual capture
            ' is off.
            Escanear(f, "005770005000000101")
            Assert.Equal({"Primero consulte la fecha en la que quiere agregar estos vales",
                          "Cantidad de Digitos del Vale Incorrecto",
                          "Cantidad de Digitos del Vale Incorrecto"}, Entorno.Mensajes)
            Assert.Empty(Vales(f))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Consumir_ValesValidados_AparecenEnLaConsulta()
        Dim f = Abrir()
        Try
            Consultar(f)
            Escanear(f, Correcto)
            Escanear(f, Cancelado)
            EsperarValidacion(f)
            ' The Cancelado tile does not block Consumir; only the valid voucher changes on the
            ' server.
            Entorno.Pulsar(f, "Consumir")
            Assert.Equal({"Proceso Completo!!!"}, Entorno.Mensajes)
            Assert.Equal("Consumido", EstatusServidor(Correcto))
            Assert.Equal("Cancelado", EstatusServidor(Cancelado))
            ' A new query now includes the consumed voucher: 4 and 1300.00, with folio 101 as the
            ' first row.
            Consultar(f)
            Totales(f, 4, 1300)
            Assert.Equal("101", CStr(f.UsrCapturaVales1.dgResultados.Rows(0).Cells("Folio").Value))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Consumir_SinValesOConPendientes_Mensajes()
        Dim f = Abrir()
        Try
            Consultar(f)
            ' With no tiles Consumir only warns; this gives the first expected message.
            Entorno.Pulsar(f, "Consumir")
            ' The second voucher stays Pendiente while the first one is being validated.
            Escanear(f, Correcto)
            Escanear(f, "00577000200000010207")
            ' Pressed while a tile is still unfinished, Consumir refuses with the second message
            ' and changes nothing.
            Entorno.Pulsar(f, "Consumir")
            Assert.Equal({"Capture primero algun vale!!!", "Por Favor espere a que se validen todos los vales"}, Entorno.Mensajes)
            EsperarValidacion(f)
            Assert.Equal("Validado", EstatusServidor(Correcto))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MostrarDevengados_VuelveALaListaConsultada()
        Dim f = Abrir()
        Try
            Consultar(f)
            Escanear(f, Correcto)
            EsperarValidacion(f)
            Totales(f, 4, 1300)
            ' Going back to the queried list drops the scanned tile from the totals, leaving 3 and
            ' 800.00 with three grid rows.
            Entorno.Pulsar(f, "Mostrar Devengados")
            Totales(f, 3, 800)
            Assert.Equal(3, f.UsrCapturaVales1.dgResultados.Rows.Count)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Escanear_ValidoDosVeces_UnaSolaTarjetaConSuEstatus()
        Dim f = Abrir()
        Try
            Consultar(f)
            Escanear(f, Correcto)
            EsperarValidacion(f)
            ' A second reading of an already validated code adds no tile and is not counted twice.
            Escanear(f, Correcto)
            EsperarValidacion(f)
            Assert.Equal({"Correcto"}, Vales(f).Select(Function(v) v.Label3.Text).ToArray())
            ' ListaVales holds exactly one entry, and its status agrees with the single tile's
            ' label.
            Assert.Equal(DalmeVel.ctrVale.EstatusControl.Correcto, CType(f.UsrCapturaVales1.ListaVales.Single().Estatus, DalmeVel.ctrVale.EstatusControl))
            Totales(f, 4, 1300)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Escanear_ServicioSinResponder_AvisaUnaVezYReanudaConOtraLectura()
        Dim f = Abrir()
        Try
            Consultar(f)
            SinServicio(DalmeVel.Variables.wsVale, Sub()
                                                      Escanear(f, Correcto)
                                                      ' Waits until the failed call has produced its
                                                      ' notice before waiting out the extra pause.
                                                      Assert.True(Entorno.Esperar(Function() Entorno.Mensajes.Count > 0))
                                                      ' Waiting on a condition that is never true simply
                                                      ' lets time pass, so any repeated notice would
                                                      ' appear before the proxy is restored.
                                                      Entorno.Esperar(Function() False, 1)
                                                  End Sub)
            ' One notice, no endless retry: the tile waits for the next reading.
            Assert.Single(Entorno.Mensajes)
            ' The failed call leaves the tile Pendiente and the voucher still Activo on the
            ' server.
            Assert.Equal(DalmeVel.ctrVale.EstatusControl.Pendiente, Vales(f).Single().Estatus)
            Assert.Equal("Activo", EstatusServidor(Correcto))
            ' With the proxy restored, a new reading of the same code retries the validation and
            ' completes the one existing tile.
            Escanear(f, Correcto)
            EsperarValidacion(f)
            Assert.Equal({"Correcto"}, Vales(f).Select(Function(v) v.Label3.Text).ToArray())
            Totales(f, 4, 1300)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Consumir_ValeValidandose_Espera()
        Dim f = Abrir()
        Try
            Consultar(f)
            Escanear(f, Correcto)
            ' Consumir is pressed right after the scan, before EsperarValidacion, while the tile
            ' is still being validated.
            Entorno.Pulsar(f, "Consumir")
            Assert.Equal({"Por Favor espere a que se validen todos los vales"}, Entorno.Mensajes)
            EsperarValidacion(f)
            Assert.Equal("Validado", EstatusServidor(Correcto))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Consumir_ServicioSinResponder_SinProcesoCompleto()
        Dim f = Abrir()
        Try
            Consultar(f)
            Escanear(f, Correcto)
            EsperarValidacion(f)
            ' Only the voucher proxy is redirected, so Consumir reaches no server; the voucher
            ' stays Validado and the one message is not the success notice.
            SinServicio(DalmeVel.Variables.wsVale, Sub() Entorno.Pulsar(f, "Consumir"))
            Entorno.Esperar(Function() False, 1)
            Assert.Single(Entorno.Mensajes)
            Assert.NotEqual("Proceso Completo!!!", Entorno.Mensajes(0))
            Assert.Equal("Validado", EstatusServidor(Correcto))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Consultar_ServicioSinResponder_RechazaLosVales()
        Dim f = Abrir()
        Try
            ' The query goes through the credits proxy; when it fails the page behaves as if never
            ' queried, so the later scan gets the "Primero consulte" message and the totals read 0
            ' and 0.00.
            SinServicio(DalmeVel.Variables.wsCre, Sub() Consultar(f))
            Entorno.Esperar(Function() False, 1)
            ' The failure is told once; scanning waits for a query that answers.
            Assert.Single(Entorno.Mensajes)
            Escanear(f, Correcto)
            Assert.Equal("Primero consulte la fecha en la que quiere agregar estos vales", Entorno.Mensajes(1))
            Assert.Empty(Vales(f))
            Totales(f, 0, 0)
        Finally
            f.Close()
        End Try
    End Sub

End Class
