''' <summary>
''' Catalogue dialog (accounts, clients, products, voucher denominations). The caller sets
''' formulario_origen (and the station and type the catalogue needs) in module Variables and calls
''' ShowDialog; the row picked (double click, Enter or "Aceptar") comes back in the Catalogo*
''' variables. Closing it without a pick hands nothing back (the account values come back empty).
''' </summary>
Public Class frmCatalogo
    Dim dtCatalogo As New DataTable

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub
    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        Select Case Nombre
            Case "Aceptar" : seleccionar()
        End Select
    End Sub
    Private Sub frmCatalogo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' The account values are cleared here, because ctrPoliza reads them after the dialog without
    ''' clearing them first; the client and product callers clear theirs before opening it.
    ''' </summary>
    Private Sub frmCatalogo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Oscuro
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco
        BarraMenu.AgregarBoton("Aceptar", Nothing, Nothing)
        Select Case formulario_origen
            Case "TiposCuentas"
                BarraMenu.Titulo = "Catalogo de Cuentas"
                CatalogoCuenta = ""
                CatalogoNombre = ""
                CatalogoTipoCuenta = ""
            Case "Clientes_Facturacion", "Clientes_Facturacion_Listado_de_NOTAS"
                BarraMenu.Titulo = "Catalogo de Clientes"
            Case "Productos"
                BarraMenu.Titulo = "Catalogo de Productos"
            Case "Denominaciones_Vales"
                BarraMenu.Titulo = "Denominaciones de Vales"
        End Select
        cargar()
    End Sub

    Private Sub txtBuscar_TextChanged(sender As Object, e As EventArgs) Handles txtBuscar.TextChanged
        cargar()
    End Sub

    ''' <summary>
    ''' Fills the grid from the service that holds the catalogue. Accounts and clients are searched
    ''' by name on the server (accounts only once a name is typed); products and denominations are
    ''' narrowed here by the text typed.
    ''' </summary>
    Private Sub cargar()
        Dim texto As String = UCase(txtBuscar.Text)
        Select Case formulario_origen
            Case "TiposCuentas"
                dtCatalogo = ConvertToDataTable(wsCre.TiposCuentas_V2(0, CStr(CatalogoTipoDeCuenta), txtBuscar.Text, "", str_Estacion))
                mostrar({"intTipoCuenta", "strCuenta", "strNombre"}, {"NUMERO", "CUENTA", "NOMBRE"})
            Case "Clientes_Facturacion", "Clientes_Facturacion_Listado_de_NOTAS"
                Dim lista() As wsCreditos.clsClientesNotas = wsCre.Consulta_Clientes_Nombre_V2(NumeroEstacion, txtBuscar.Text)
                ' Fac Creditos asks for one kind of client (0 = every kind); the notes report lists all.
                If formulario_origen = "Clientes_Facturacion" And CatalogoTipocliente <> 0 Then
                    lista = Array.FindAll(lista, Function(c) c.intTipoCte = CatalogoTipocliente)
                End If
                dtCatalogo = ConvertToDataTable(lista)
                mostrar({"lngCliente", "strNombre", "RFC"}, {"CLIENTE", "NOMBRE", "RFC"})
            Case "Productos"
                Dim lista() As wsCreditos.clsProductosNotas = wsCre.Consulta_ProductosPrecios(NumeroEstacion, Now.ToShortDateString, 0)
                dtCatalogo = ConvertToDataTable(Array.FindAll(lista, Function(p) UCase(p.Nombre).Contains(texto)))
                mostrar({"intProducto", "Nombre", "dblPrecio"}, {"PRODUCTO", "NOMBRE", "PRECIO"})
            Case "Denominaciones_Vales"
                Dim lista() As wsFactura.tblProductos = ws.ObtieneDenominacionesVales()
                dtCatalogo = ConvertToDataTable(Array.FindAll(lista, Function(d) UCase(d.strNombre).Contains(texto)))
                mostrar({"strNombre", "Denominacion"}, {"VALE", "DENOMINACION"})
        End Select
    End Sub

    Private Sub mostrar(ByVal columnas() As String, ByVal titulos() As String)
        dgCatalogo.DataSource = dtCatalogo
        For Each columna As DataGridViewColumn In dgCatalogo.Columns
            columna.Visible = columnas.Contains(columna.Name)
            If columna.Visible Then columna.HeaderText = titulos(Array.IndexOf(columnas, columna.Name))
        Next
    End Sub

    Private Sub dgCatalogo_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgCatalogo.CellDoubleClick
        If e.RowIndex >= 0 Then seleccionar()
    End Sub

    Private Sub dgCatalogo_KeyDown(sender As Object, e As KeyEventArgs) Handles dgCatalogo.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            seleccionar()
        End If
    End Sub

    ''' <summary>
    ''' Hands the current row back through the variables of its catalogue and closes. The voucher
    ''' denominations are only shown: nothing is handed back.
    ''' </summary>
    Private Sub seleccionar()
        If dgCatalogo.CurrentRow Is Nothing Then Exit Sub
        With dgCatalogo.CurrentRow
            Select Case formulario_origen
                Case "TiposCuentas"
                    CatalogoTipoCuenta = .Cells("intTipoCuenta").Value
                    CatalogoNombre = .Cells("strNombre").Value
                    CatalogoCuenta = .Cells("strCuenta").Value
                Case "Clientes_Facturacion", "Clientes_Facturacion_Listado_de_NOTAS"
                    CatalogoCliente = .Cells("lngCliente").Value
                    CatalogoNombrecliente = .Cells("strNombre").Value
                    CatalogoClienteRFC = .Cells("RFC").Value
                Case "Productos"
                    CatalogoProducto = .Cells("intProducto").Value
                    CatalogoNombreProducto = .Cells("Nombre").Value
                    CatalogoPrecioProducto = .Cells("dblPrecio").Value
                    CatalogoIEPSProducto = .Cells("ieps").Value
                    CatalogoPTAJEIVAProducto = .Cells("ptajeIVA").Value
                    CatalogoSUBTOTALProducto = .Cells("Subtotal").Value
                    CatalogoIVAProducto = .Cells("IVA").Value
            End Select
        End With
        Me.Close()
    End Sub
End Class
