''' <summary>
''' Captures credit consumption notes for the chosen station and date, and lists and deletes the
''' notes already captured. A client is looked up by number (Enter) or through the name search
''' dialog; its branches fill cboSucursal. Choosing a product fills its price. procesar validates
''' the fields, saves the note and reloads the grid. Changing the station clears the client and
''' reloads the products and the grid; changing the date reloads only the products and the grid. The
''' cargado flag keeps those events idle until EstadoInicio4 has reset the page.
''' </summary>
Public Class ctrCapturaNotas

#Region "DECLARACION_VARIABLES"
    ''' <summary>
    ''' False while EstadoInicio4 sets the date and clears the page, so the station and date events
    ''' do not reload early; EstadoInicio4 then loads the products and grid itself.
    ''' </summary>
    Private cargado As Boolean = False
    ''' <summary>
    ''' Set only when busca_cliente_numero finds a match; while it is Nothing, procesar refuses to
    ''' save.
    ''' </summary>
    Private cliente As wsCreditos.clsClientesNotas
    Private dtNotas As New DataTable
    ''' <summary>
    ''' WithEvents lets busqueda_Buscar answer each search the dialog asks for.
    ''' </summary>
    Private WithEvents busqueda As RG.Controls.frmBuscar
#End Region

#Region "Metodos libreria standar"

    ''' <summary>
    ''' Opens the page: today's date, no client, the station's products and the day's notes.
    ''' </summary>
    Public Sub EstadoInicio4()
        cargado = False
        ' CDate of the short date string drops the time of day, so the picker holds today at
        ' midnight.
        dtFecha.Value = CDate(Now.ToShortDateString)
        txtPrecio.ReadOnly = Not PermisoCambio_Precios
        limpiar_cliente()
        limpiar()
        cargado = True
        ' Products and their prices depend on the station and date, so they load after both are
        ' set.
        cargar_productos()
        llena_grid()
        txtNoCliente.Select()
    End Sub

    ''' <summary>
    ''' Saves the note for the chosen station, date, client, branch and product, then lists the
    ''' day's notes again. The client and the product stay for the next note.
    ''' </summary>
    Public Sub procesar()
        Dim intArea As Integer = 0
        Dim intDepto As Integer = 0

        ' Each check stops at the first bad field and passes that field to mensaje_msgbox with its
        ' message.
        If cliente Is Nothing Then
            mensaje_msgbox("Error", "Indique el cliente", txtNoCliente)
            Exit Sub
        End If
        If cboProducto.SelectedItem Is Nothing Then
            mensaje_msgbox("Error", "Indique el producto", cboProducto)
            Exit Sub
        End If
        If IsNumeric(txtPrecio.Text) = False Then
            mensaje_msgbox("Error", "El precio debe ser dato numerico", txtPrecio)
            Exit Sub
        End If
        Dim folio As Integer
        ' The folio must parse as an Integer, while price and total only need IsNumeric; "12.5"
        ' passes as a total but not as a folio.
        If Integer.TryParse(txtFolio.Text, folio) = False Then
            mensaje_msgbox("Error", "El folio debe ser dato numerico", txtFolio)
            Exit Sub
        End If
        If IsNumeric(txtTotal.Text) = False Then
            mensaje_msgbox("Error", "El total debe ser dato numerico", txtTotal)
            Exit Sub
        End If

        ' Without a chosen branch, the note is saved with area 0 and department 0.
        If cboSucursal.SelectedItem IsNot Nothing Then
            intArea = CType(cboSucursal.SelectedItem, DataRowView)("intArea")
            intDepto = CType(cboSucursal.SelectedItem, DataRowView)("intDepto")
        End If

        ' The notes captured here are credit consumption notes: type 3 (CREDITO), document 1.
        qrySIO8_App_CapturaNotas(cboEstaciones.SelectedValue, dtFecha.Value.Date, cliente.lngCliente, intArea, intDepto, folio, 1, dtFecha.Value.Date.Add(Now.TimeOfDay), cboProducto.SelectedValue, CDec(txtPrecio.Text), CDec(txtTotal.Text), CInt(Val(txtVehiculo.Text)), txtPlacas.Text, 3)

        ' Only the folio, total, vehicle and plates are cleared, so the client, branch, product
        ' and price carry over to the next note.
        limpiar()
        llena_grid()
        txtFolio.Select()
    End Sub

    ''' <summary>
    ''' Finds the station's clients by name in the search dialog; the one chosen becomes the
    ''' note's client.
    ''' </summary>
    Public Sub busca_cliente_nombre()
        Dim Lista As New List(Of String)
        busqueda = New RG.Controls.frmBuscar
        Lista.Add("Nombre")
        busqueda.Filtros = Lista
        ' The dialog returns the chosen row's lngCliente, which is then looked up like a typed
        ' number.
        busqueda.Campo_Retorno = "lngCliente"
        If busqueda.ShowDialog = DialogResult.OK Then
            ' Setting the text fires txtNoCliente_TextChanged, which drops the previous client
            ' before the lookup.
            txtNoCliente.Text = busqueda.Valor
            busca_cliente_numero()
        End If
    End Sub

#End Region

#Region "Metodos generales"

    ''' <summary>
    ''' Clears what changes from note to note.
    ''' </summary>
    Private Sub limpiar()
        txtFolio.Text = ""
        txtTotal.Text = ""
        txtVehiculo.Text = ""
        txtPlacas.Text = ""
    End Sub

    Private Sub limpiar_cliente()
        txtNoCliente.Text = ""
        cliente = Nothing
        txtNombreCliente.Text = "SELECCIONE CLIENTE"
        cboSucursal.DataSource = Nothing
        cboSucursal.Enabled = False
    End Sub

    Private Sub busca_cliente_numero()
        Try
            ' The lookup is scoped to the current station, and only the first match is used.
            clientes = wsCre.Consulta_Clientes_Numero_V2(cboEstaciones.SelectedValue, txtNoCliente.Text)
            If clientes.Length > 0 Then
                cliente = clientes(0)
                txtNombreCliente.Text = cliente.strNombre
                llenar_sucursales()
            Else
                ' An unknown number clears the number and the client.
                limpiar_cliente()
                mensaje_msgbox("Error", "Cliente No existe", txtNoCliente)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub llenar_sucursales()
        Dim dt As New DataTable
        dt = ConvertToDataTable(wsCre.Consulta_SucursalesClientes(cboEstaciones.SelectedValue, cliente.lngCliente))
        ' A client with no branches gets an empty, disabled combo and the note goes to area 0.
        If dt.Rows.Count > 0 Then
            ' No ValueMember is set; procesar reads intArea and intDepto from the selected
            ' DataRowView.
            cboSucursal.DisplayMember = "Descripcion"
            cboSucursal.DataSource = dt
            cboSucursal.Enabled = True
        Else
            cboSucursal.DataSource = Nothing
            cboSucursal.Enabled = False
        End If
    End Sub

    Private Sub cargar_productos()
        Try
            producto = wsCre.Consulta_ProductosPrecios(cboEstaciones.SelectedValue, dtFecha.Value.Date, 0)
            cboProducto.DisplayMember = "Nombre"
            cboProducto.ValueMember = "intProducto"
            ' Binding the table selects its first product, which fires
            ' cboProducto_SelectedIndexChanged and fills txtPrecio.
            cboProducto.DataSource = ConvertToDataTable(producto)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The notes captured at the station on the chosen date.
    ''' </summary>
    Private Sub llena_grid()
        Try
            ' The whole list is fetched again from the service on every call.
            dtNotas = ConvertToDataTable(wsCre.Notas_Capturadas(cboEstaciones.SelectedValue, 0, 0, dtFecha.Value.Date, 0))
            dgNotas.DataSource = dtNotas
            ' These columns are hidden but still read by dgNotas_CellContentClick to delete a
            ' note.
            dgNotas.Columns("intArea").Visible = False
            dgNotas.Columns("intDepto").Visible = False
            dgNotas.Columns("inttipoConsumo").Visible = False
            dgNotas.Columns("dblTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Eventos"

    Private Sub cboEstaciones_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEstaciones.SelectedIndexChanged
        If cargado = False Then Exit Sub
        ' The client lookup and its branches are per station, so the client is cleared.
        limpiar_cliente()
        cargar_productos()
        llena_grid()
    End Sub

    Private Sub dtFecha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtFecha.ValueChanged
        If cargado = False Then Exit Sub
        ' A new date keeps the client; only the prices and the notes change.
        cargar_productos()
        llena_grid()
    End Sub

    Private Sub cboProducto_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProducto.SelectedIndexChanged
        If cboProducto.SelectedItem Is Nothing Then
            txtPrecio.Text = ""
        Else
            ' The price is shown with three decimals, for example 23.5 becomes "23.500"; it is
            ' editable only with PermisoCambio_Precios.
            txtPrecio.Text = FormatNumber(CType(cboProducto.SelectedItem, DataRowView)("dblPrecio"), 3)
        End If
    End Sub

    ''' <summary>
    ''' A client number typed by hand counts once Enter looks it up.
    ''' </summary>
    Private Sub txtNoCliente_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNoCliente.TextChanged
        ' Any edit to the number invalidates the looked-up client until Enter looks it up again.
        cliente = Nothing
        txtNombreCliente.Text = "SELECCIONE CLIENTE"
        cboSucursal.DataSource = Nothing
        cboSucursal.Enabled = False
    End Sub

    Private Sub txtNoCliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNoCliente.KeyDown
        If e.KeyCode = Keys.Enter Then busca_cliente_numero()
    End Sub

    Private Sub busqueda_Buscar(ByVal Filtro As String, ByVal TipoBusqueda As Integer) Handles busqueda.Buscar
        ' The name filter is searched among the current station's clients.
        clientes = wsCre.Consulta_Clientes_Nombre_V2(cboEstaciones.SelectedValue, Filtro)
        dtClientes = ConvertToDataTable(clientes)
        busqueda.Datos = dtClientes
    End Sub

    Private Sub dgNotas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgNotas.CellContentClick
        ' A click on the header row has RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        With dgNotas.Rows(e.RowIndex)
            If MsgBox("DESEA ELIMINAR LA NOTA " & .Cells("dblFolioRef").Value.ToString & "?", MsgBoxStyle.OkCancel, "CONFIRMACION") = MsgBoxResult.Ok Then
                Try
                    ' The note is identified by the hidden key columns of the row, with document 1
                    ' as in procesar.
                    wsCre.qrySIO8_App_CapturaNotas_Eliminar(cboEstaciones.SelectedValue, .Cells("lngcliente").Value, .Cells("dblFolioRef").Value, .Cells("inttipoConsumo").Value, .Cells("dbltransaccion").Value, 1, .Cells("intArea").Value, .Cells("intDepto").Value)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' The grid reloads even if the delete failed, so it shows what the service now
                ' holds.
                llena_grid()
            End If
        End With
    End Sub

#End Region

End Class
