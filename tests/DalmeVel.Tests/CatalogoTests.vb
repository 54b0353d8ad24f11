Imports System.Reflection

''' <summary>
''' The catalogue dialog frmCatalogo as its callers open it (Polizas "?", the notes report, Fac
''' Creditos OTROS, Captura Vales), against the catalogues of the stand-in server
''' (datos\catalogos.xml).
''' </summary>
Public Class CatalogoTests

    ''' <summary>Clicks a label (or any control) as the user does.</summary>
    Private Shared Sub Clic(ByVal c As Control)
        ' Label has no PerformClick and OnClick is Protected on Control, so it is raised through
        ' reflection to fire the Click handlers as a user click would. DoEvents then lets any
        ' messages those handlers queued run before the test goes on.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads one column of every grid row, in display order, so a test can compare exactly what the
    ''' dialog lists after its filter and sort.
    ''' </summary>
    Private Shared Function Columna(ByVal d As DalmeVel.frmCatalogo, ByVal nombre As String) As String()
        Return d.dgCatalogo.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(nombre).Value)).ToArray()
    End Function

    ''' <summary>Picks the row whose column holds that value, with the bar's "Aceptar".</summary>
    Private Shared Sub Elegir(ByVal d As DalmeVel.frmCatalogo, ByVal nombre As String, ByVal valor As String)
        ' First throws when no row holds the value, so a missing catalogue entry fails the test
        ' here and not at a later assert.
        Dim fila = d.dgCatalogo.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(nombre).Value) = valor)
        ' The row is made current before "Aceptar" is pressed, so the choice the dialog returns is
        ' taken from this row.
        d.dgCatalogo.CurrentCell = fila.Cells(nombre)
        Entorno.Pulsar(d, "Aceptar")
    End Sub

    ''' <summary>
    ''' Opens the Polizas page as ADMIN and selects station 577. The account catalogue the tests
    ''' open from this page is then limited to that station.
    ''' </summary>
    Private Shared Function Polizas() As DalmeVel.frmFacturasE
        Dim f = Entorno.Principal("ADMIN")
        CType(Entorno.Boton(f.MenuD, "Polizas"), IButtonControl).PerformClick()
        Application.DoEvents()
        f.CtrPoliza1.cboEstacionesPoliza.SelectedValue = "577"
        Return f
    End Function

    ''' <summary>
    ''' Opens Fac Creditos for station 577 on tab index 2, the OTROS tab whose labels open the
    ''' catalogue. The second DoEvents lets the tab change finish before a label is clicked.
    ''' </summary>
    Private Shared Function Otros() As DalmeVel.frmFacturasE
        Dim f = Entorno.Principal("ADMIN")
        CType(Entorno.Boton(f.MenuD, "Fac Creditos"), IButtonControl).PerformClick()
        Application.DoEvents()
        With f.CtrFacturacionCreditos2
            .cboEstacion.SelectedValue = "577"
            .TabControl1.SelectedIndex = 2
        End With
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub Polizas_CuentaDelCatalogo_LlenaLaLineaDeCaptura()
        Dim f = Polizas()
        Try
            Dim numeros As String() = Nothing
            ' The handler is registered before the click that opens the catalogue. The click
            ' returns only after the handler has run, so numeros is filled by the time the asserts
            ' read it.
            Entorno.AlAbrir(Of DalmeVel.frmCatalogo)(Sub(d)
                                                        d.txtBuscar.Text = "banco"
                                                        ' The column is read after the search text is set,
                                                        ' so it holds only the rows left by the search.
                                                        numeros = Columna(d, "intTipoCuenta")
                                                        Elegir(d, "intTipoCuenta", "6")
                                                    End Sub)
            f.CtrPoliza1.cmdAyuda.PerformClick()
            ' Only the venta de piso accounts of station 577 (not 577's vales nor 612's).
            Assert.Equal({"6", "7"}, numeros)
            With f.CtrPoliza1
                ' Choosing account 6 fills the capture line with its id, account number and
                ' description, and enables both the debit and credit fields.
                Assert.Equal("6", .txtIDCuenta.Text)
                Assert.Equal("1102-001-0577", .txtCuenta.Text)
                Assert.Equal("BANCOS", .txtDescripcion.Text)
                Assert.True(.txtDebe.Enabled)
                Assert.True(.txtHaber.Enabled)
            End With
            Assert.Empty(Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Polizas_VentaValesYCerrarSinElegir_NoDevuelveLaCuentaAnterior()
        Dim f = Polizas()
        Try
            ' Venta de vales switches the catalogue to the vales accounts. The same search then
            ' yields only account 14.
            f.CtrPoliza1.rdVentaVales.Checked = True
            Dim numeros As String() = Nothing
            Entorno.AlAbrir(Of DalmeVel.frmCatalogo)(Sub(d)
                                                        d.txtBuscar.Text = "BANCO"
                                                        numeros = Columna(d, "intTipoCuenta")
                                                        Elegir(d, "intTipoCuenta", "14")
                                                    End Sub)
            f.CtrPoliza1.cmdAyuda.PerformClick()
            Assert.Equal({"14"}, numeros)
            Assert.Equal("1102-003-0577", f.CtrPoliza1.txtCuenta.Text)

            ' The second opening is closed without a choice. The fields must come back empty and
            ' must not keep 14's account.
            Entorno.AlAbrir(Of DalmeVel.frmCatalogo)(Sub(d) d.Close())
            f.CtrPoliza1.cmdAyuda.PerformClick()
            With f.CtrPoliza1
                Assert.Equal("", .txtIDCuenta.Text)
                Assert.Equal("", .txtCuenta.Text)
                Assert.Equal("", .txtDescripcion.Text)
            End With
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ListadoDeNotas_ClienteDelCatalogo_DeCualquierTipo()
        Dim f = Entorno.Principal("ADMIN")
        Try
            CType(Entorno.Boton(f.MenuD, "Reportes"), IButtonControl).PerformClick()
            Application.DoEvents()
            Dim nombres As String() = Nothing
            Dim cliente As String = "", nombre As String = ""
            Entorno.AlAbrir(Of DalmeVel.frmRptListadodeNotas)(
                Sub(r)
                    ' BeginInvoke moves the work onto the report form's own message loop, after
                    ' the watcher's callback has returned. This lets the nested AlAbrir catch the
                    ' catalogue that clicking Label1 opens. Station 612 is chosen first.
                    r.BeginInvoke(New Action(Sub()
                                                 r.cboEstacion.SelectedValue = "612"
                                                 Entorno.AlAbrir(Of DalmeVel.frmCatalogo)(Sub(d)
                                                                                             nombres = Columna(d, "strNombre")
                                                                                             Elegir(d, "lngCliente", "1102")
                                                                                         End Sub)
                                                 Clic(r.Label1)
                                                 cliente = r.txtIDCliente.Text
                                                 nombre = r.txtCliente.Text
                                                 ' Closing the report form lets
                                                 ' btnListadodeNotas.PerformClick return, so the
                                                 ' captured client id and name can be asserted.
                                                 r.Close()
                                             End Sub))
                End Sub)
            f.UsrReportes1.btnListadodeNotas.PerformClick()
            ' All four clients of station 612 are listed, with no filter by kind.
            Assert.Equal({"FLETES AEROPUERTO SA DE CV", "MARITIMA DEL PACIFICO SA DE CV", "TAXIS EJECUTIVOS SA DE CV", "TRANSPORTES FILIAL AEROPUERTO SA DE CV"}, nombres)
            Assert.Equal("1102", cliente)
            Assert.Equal("TAXIS EJECUTIVOS SA DE CV", nombre)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FacCreditosOtros_ClienteDelCatalogo_SoloDelTipoPedidoYSusSucursales()
        Dim f = Otros()
        Try
            Dim clientes As String() = Nothing
            Entorno.AlAbrir(Of DalmeVel.frmCatalogo)(Sub(d)
                                                        ' "TRANS" also matches a client of another kind
                                                        ' (2001). It must not be listed, because this label
                                                        ' asks for one kind of client.
                                                        d.txtBuscar.Text = "TRANS"
                                                        clientes = Columna(d, "lngCliente")
                                                        Elegir(d, "lngCliente", "1001")
                                                    End Sub)
            Clic(f.CtrFacturacionCreditos2.lblOtrosCliente)
            ' TRANSPORTES FILIAL CENTRO (2001) is of another kind.
            Assert.Equal({"1001"}, clientes)
            With f.CtrFacturacionCreditos2
                Assert.Equal("1001", .txtOtrosNocliente.Text)
                Assert.Equal("TRANSPORTES DEL NORTE SA DE CV", .txtOtrosCliente.Text)
                ' Choosing the client also loads its branches into cboOtrosSucursal as a
                ' DataTable.
                Assert.Equal({"MATRIZ - ADMINISTRACION", "SUCURSAL SALTILLO - OPERACIONES"},
                             CType(.cboOtrosSucursal.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Descripcion"))).ToArray())
            End With
            ' The client's RFC is stored in shared Variables state, where it outlives this form.
            Assert.Equal("TNO850101AB1", DalmeVel.Variables.CatalogoClienteRFC)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FacCreditosOtros_ProductoDelCatalogo_PrecioDeHoyEnElConcepto()
        Dim f = Otros()
        Try
            ' The quantity is set before the product is picked, so the concept row is computed
            ' with 10 units.
            f.CtrFacturacionCreditos2.txtOtrosCantidad.Text = "10"
            Dim precios As String() = Nothing
            Entorno.AlAbrir(Of DalmeVel.frmCatalogo)(Sub(d)
                                                        d.txtBuscar.Text = "magna"
                                                        precios = Columna(d, "dblPrecio")
                                                        Elegir(d, "intProducto", "32011")
                                                    End Sub)
            Clic(f.CtrFacturacionCreditos2.lblOtrosProducto)
            ' The 2024 price of station 577, not the 2017 one nor 612's.
            Assert.Equal({CStr(23.49D)}, precios)
            ' Single fails unless picking the product added exactly one concept row.
            Dim fila As DataRow = CType(f.CtrFacturacionCreditos2.dgOtrosConceptos.DataSource, DataTable).Rows.Cast(Of DataRow)().Single()
            Assert.Equal(32011D, CDec(fila("NOPRODUCTO")))
            Assert.Equal("MAGNA", fila("PRODUCTO"))
            ' IMPORTE is 10 × 23.49 = 234.9. IVA is 16% of the 202.5 subtotal, 32.4, and 202.5 +
            ' 32.4 gives back 234.9.
            Assert.Equal(234.9D, CDec(fila("IMPORTE")))
            Assert.Equal(6.11D, CDec(fila("IEPS")))
            Assert.Equal(16D, CDec(fila("PTAJEIVA")))
            Assert.Equal(202.5D, CDec(fila("SUBTOTAL")))
            Assert.Equal(32.4D, CDec(fila("IVA")))
            Assert.Empty(Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CapturaVales_VerDenominaciones()
        Dim f = Entorno.Principal("ADMIN")
        Try
            CType(Entorno.Boton(f.MenuD, "Captura Vales"), IButtonControl).PerformClick()
            Application.DoEvents()
            Dim denominaciones As String() = Nothing
            Dim titulo As String = ""
            ' No search text is set here, so every denomination is listed. The dialog is then
            ' closed without choosing one.
            Entorno.AlAbrir(Of DalmeVel.frmCatalogo)(Sub(d)
                                                        denominaciones = Columna(d, "Denominacion")
                                                        titulo = d.BarraMenu.Titulo
                                                        d.Close()
                                                    End Sub)
            Clic(f.UsrCapturaVales1.lblValesBajas)
            Assert.Equal("Denominaciones de Vales", titulo)
            ' Cells are read through CDec and then CInt, so the check does not depend on how the
            ' grid writes decimals.
            Assert.Equal({10, 15, 20, 25, 30, 40, 50, 100, 200, 500, 750, 1000}, denominaciones.Select(Function(v) CInt(CDec(v))).ToArray())
        Finally
            f.Close()
        End Try
    End Sub

End Class
