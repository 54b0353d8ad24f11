Imports System.Reflection

''' <summary>
''' The Captura Notas page (ctrCapturaNotas) from the main window, against the stand-in server's
''' notes (datos\notas.xml: station 577 on 2024-03-05 has folios 1501 and 1502, on 2024-03-06
''' folio 1503; station 612 on 2024-03-05 folio 2201) and clients and products (catalogos.xml).
''' </summary>
Public Class NotasTests

    ''' <summary>The main window of ADMIN on the Captura Notas page, station 577, 2024-03-05.</summary>
    Private Shared Function Abrir() As DalmeVel.frmFacturasE
        ' Clicking the menu button through IButtonControl opens the Captura Notas page; DoEvents
        ' lets it finish loading before the station and date are set.
        Dim f = Entorno.Principal("ADMIN")
        CType(Entorno.Boton(f.MenuD, "Captura Notas"), IButtonControl).PerformClick()
        Application.DoEvents()
        With f.CtrCapturaNotas1
            ' Setting the station and date fires their change events, which refill the grid for
            ' that station and day, as the listing test shows.
            .cboEstaciones.SelectedValue = "577"
            .dtFecha.Value = New Date(2024, 3, 5)
        End With
        Return f
    End Function

    ''' <summary>Types the number in the client box and presses Enter.</summary>
    Private Shared Sub Cliente(ByVal f As DalmeVel.frmFacturasE, ByVal numero As String)
        Dim txt As TextBox = f.CtrCapturaNotas1.txtNoCliente
        txt.Text = numero
        ' OnKeyDown is protected, so it is called by reflection to run the KeyDown handler as if
        ' Enter were pressed; setting Text alone looks nothing up.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(txt, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Shared Function Folios(ByVal f As DalmeVel.frmFacturasE) As Integer()
        Return f.CtrCapturaNotas1.dgNotas.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells("dblFolioRef").Value)).ToArray()
    End Function

    Private Shared Function NotaServidor(ByVal folio As Integer) As DataRow
        SyncLock Servicios.Datos.Candado
            ' The filter is built by concatenating the folio; FirstOrDefault gives Nothing when no
            ' row matches, which the delete test relies on.
            Return Servicios.Datos.Tabla("NotasCapturadas").Select("dblFolioRef = " & folio).FirstOrDefault()
        End SyncLock
    End Function

    ''' <summary>
    ''' Depth-first search that returns the first control of type T in Controls order, nested
    ''' controls included, or Nothing if there is none.
    ''' </summary>
    Private Shared Function Buscar(Of T As Control)(ByVal c As Control) As T
        For Each h As Control In c.Controls
            If TypeOf h Is T Then Return CType(h, T)
            Dim x As T = Buscar(Of T)(h)
            If x IsNot Nothing Then Return x
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub Capturar_ClientePorNumero_SeGuardaYSeLista()
        Dim f = Abrir()
        Try
            Dim c = f.CtrCapturaNotas1
            Cliente(f, "1001")
            Assert.Equal("TRANSPORTES DEL NORTE SA DE CV", c.txtNombreCliente.Text)
            ' Client 1001 has two branches; choosing index 1 is what makes the saved intArea 2.
            Assert.Equal(2, c.cboSucursal.Items.Count)
            c.cboSucursal.SelectedIndex = 1
            c.cboProducto.SelectedValue = 34006
            ' The product choice fills in the price by itself.
            Assert.Equal(17.05D, CDec(c.txtPrecio.Text))
            c.txtFolio.Text = "1600"
            c.txtTotal.Text = "852.50"
            c.txtVehiculo.Text = "5"
            c.txtPlacas.Text = "DEF5678"
            Entorno.Pulsar(f, "Procesar")

            Assert.Empty(Entorno.Mensajes)
            Dim nota = NotaServidor(1600)
            Assert.NotNull(nota)
            Assert.Equal("577", CStr(nota("strEstacion")))
            Assert.Equal(New Date(2024, 3, 5), CDate(nota("fecha")))
            Assert.Equal(1001, CInt(nota("lngcliente")))
            Assert.Equal(2, CInt(nota("intArea")))
            Assert.Equal(34006, CInt(nota("intproducto")))
            Assert.Equal(852.5D, CDec(nota("dblTotal")))
            ' The quantity is derived, not typed: 852.50 / 17.05 = 50.
            Assert.Equal(50D, CDec(nota("dblCantidad")))
            Assert.Equal("DEF5678", CStr(nota("placas")))
            ' The saved note joins the day's list after folios 1501 and 1502.
            Assert.Equal({1501, 1502, 1600}, Folios(f))
            ' The client stays for the next note; the note's own fields are cleared.
            Assert.Equal("1001", c.txtNoCliente.Text)
            Assert.Equal("", c.txtFolio.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub BuscarCliente_PorNombre_ElElegidoEsElCliente()
        Dim f = Abrir()
        Try
            ' -1 shows that the search dialog never opened.
            Dim encontrados As Integer = -1
            ' The callback given to Entorno.AlAbrir drives the frmBuscar dialog: it types into the
            ' dialog's first TextBox, searches, records how many rows were found and accepts.
            Entorno.AlAbrir(Of RG.Controls.frmBuscar)(Sub(d)
                                                          Buscar(Of TextBox)(d).Text = "alameda"
                                                          Entorno.Pulsar(d, "Buscar")
                                                          encontrados = d.Datos.Rows.Count
                                                          Entorno.Pulsar(d, "Aceptar")
                                                      End Sub)
            ' This button opens the dialog that the callback above handles.
            Entorno.Pulsar(f, "Buscar Cliente")
            Assert.Equal(1, encontrados)
            With f.CtrCapturaNotas1
                Assert.Equal("1002", .txtNoCliente.Text)
                Assert.Equal("CONSTRUCTORA ALAMEDA SA DE CV", .txtNombreCliente.Text)
                ' Accepting a client also selects its branch.
                Assert.Equal("MATRIZ - OBRAS", .cboSucursal.Text)
            End With
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Listar_NotasDeLaEstacionYDelDia()
        Dim f = Abrir()
        Try
            Assert.Equal({1501, 1502}, Folios(f))
            ' Changing only the date reloads the grid with that day's notes.
            f.CtrCapturaNotas1.dtFecha.Value = New Date(2024, 3, 6)
            Assert.Equal({1503}, Folios(f))
            f.CtrCapturaNotas1.dtFecha.Value = New Date(2024, 3, 5)
            ' The date is back on 2024-03-05, so only the station differs.
            f.CtrCapturaNotas1.cboEstaciones.SelectedValue = "612"
            Assert.Equal({2201}, Folios(f))
            Assert.Empty(Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Eliminar_CanceladaSeQuedaConfirmadaSeBorra()
        Dim f = Abrir()
        Try
            ' Clicks the content of column 1 in row 0, the row of folio 1501, by calling the
            ' protected handler through reflection.
            Dim clic = Sub() GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.CtrCapturaNotas1.dgNotas, {New DataGridViewCellEventArgs(1, 0)})
            ' Entorno.Respuesta is the answer given to the confirmation; Cancel must leave the
            ' note in place.
            Entorno.Respuesta = DialogResult.Cancel
            clic()
            ' The prompt names the folio of the clicked row.
            Assert.Equal({"DESEA ELIMINAR LA NOTA 1501?"}, Entorno.Mensajes)
            Assert.NotNull(NotaServidor(1501))

            Entorno.Respuesta = DialogResult.Yes
            ' Row 0 is still folio 1501, since the cancelled click deleted nothing.
            clic()
            Assert.Null(NotaServidor(1501))
            Assert.NotNull(NotaServidor(1502))
            ' Only the deleted note leaves the server and the grid.
            Assert.Equal({1502}, Folios(f))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Procesar_SinClienteONumerosInvalidos_MensajeYNadaSeGuarda()
        Dim f = Abrir()
        Try
            Dim c = f.CtrCapturaNotas1
            Dim antes As Integer
            SyncLock Servicios.Datos.Candado
                ' Row count taken before any attempt, to prove at the end that nothing was saved.
                antes = Servicios.Datos.Tabla("NotasCapturadas").Rows.Count
            End SyncLock
            c.txtFolio.Text = "1600"
            c.txtTotal.Text = "100"

            ' No client has been looked up yet, so this gives "Indique el cliente".
            Entorno.Pulsar(f, "Procesar")
            ' An unknown number shows "SELECCIONE CLIENTE" and the message "Cliente No existe".
            Cliente(f, "9999")
            Assert.Equal("SELECCIONE CLIENTE", c.txtNombreCliente.Text)
            ' A number typed without Enter is no client yet.
            c.txtNoCliente.Text = "1001"
            Entorno.Pulsar(f, "Procesar")
            Cliente(f, "1001")
            c.txtFolio.Text = "A16"
            ' With a valid client, the folio is now the first field that fails.
            Entorno.Pulsar(f, "Procesar")
            ' A fraction would be saved under a rounded folio.
            c.txtFolio.Text = "16.4"
            Entorno.Pulsar(f, "Procesar")

            ' Five messages in order: one for each of the four Procesar presses and one for the
            ' failed lookup.
            Assert.Equal({"ERROR" & Chr(13) & "Indique el cliente", "ERROR" & Chr(13) & "Cliente No existe", "ERROR" & Chr(13) & "Indique el cliente", "ERROR" & Chr(13) & "El folio debe ser dato numerico", "ERROR" & Chr(13) & "El folio debe ser dato numerico"}, Entorno.Mensajes)
            SyncLock Servicios.Datos.Candado
                ' No attempt added a row.
                Assert.Equal(antes, Servicios.Datos.Tabla("NotasCapturadas").Rows.Count)
            End SyncLock
        Finally
            f.Close()
        End Try
    End Sub

End Class
