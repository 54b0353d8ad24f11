''' <summary>
''' Edits product records through a web service. On load it sets up the menu bar and calls limpiar,
''' which clears the fields and loads the product and family lists into combos. Picking a product
''' fills the name, price and family fields, and the Guardar button sends them back. Clicking the
''' product label switches between editing a selected product and entering one with the product
''' combo hidden.
''' </summary>
Public Class frmProductos
    Dim cargado As Boolean = False
    Dim intProducto As Integer = 0
    Dim intFamilia As Integer = 0
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub
    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        Select Case Nombre
            Case "Guardar" : guardar()
            Case "Limpiar" : limpiar()
        End Select
    End Sub
    Private Sub frmProductos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
        ' Enter is turned into a Tab keystroke so it moves focus to the next control.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub

    Private Sub frmProductos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = "Productos"
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Oscuro
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco
        BarraMenu.AgregarBoton("Guardar", Nothing, Nothing)
        BarraMenu.AgregarBoton("Limpiar", Nothing, Nothing)
        limpiar()
    End Sub
    Private Sub limpiar()
        txtNombre.Text = ""
        txtPrecio.Text = ""
        ' Setting the value from the short date string resets the picker to today with no time
        ' part.
        dtFecha.Value = Now.ToShortDateString
        txtNombre.Enabled = True
        txtPrecio.Enabled = True

        cargar_productos()
        cargar_familias()
    End Sub
    Private Sub cargar_productos()
        Dim tbl As New DataTable
        tbl = ConvertToDataTable(wsCre.Consulta_ProductosPrecios(Noes, Now.ToShortDateString, 0))
        ' When the service returns no rows, the combo keeps whatever data source it already had.
        If tbl.Rows.Count > 0 Then
            cboProducto.DisplayMember = "Nombre"
            cboProducto.ValueMember = "intProducto"
            cboProducto.DataSource = tbl
        End If
        cargado = True
    End Sub
    Private Sub cargar_familias()
        Dim tbl As New DataTable
        tbl = ConvertToDataTable(wsCre.Consulta_TiposProductos(Noes))
        If tbl.Rows.Count > 0 Then
            cboFamilia.DisplayMember = "NombreFamilia"
            cboFamilia.ValueMember = "NumeroFamilia"
            cboFamilia.DataSource = tbl
        End If
    End Sub
    Private Sub guardar()
        Dim resp As String = ""
        Dim producto As Integer = 0
        ' Checks run in order and stop at the first failure, so only one message appears per save
        ' attempt.
        If txtNombre.Text = "" Then
            mensaje_msgbox("Error", "Indique el nombre del Producto", txtNombre)
            Exit Sub
        End If
        If txtPrecio.Text = "" Then
            mensaje_msgbox("Error", "Indique el precio del Producto", txtPrecio)
            Exit Sub
        End If
        If IsNumeric(txtPrecio.Text) = False Then
            mensaje_msgbox("Error", "El precio debe ser dato numerico", txtPrecio)
            Exit Sub
        End If
        ' With the combo hidden (new-entry mode set by lblProducto_Click), the fixed value 9999999
        ' is sent instead of a selected product ID.
        If cboProducto.Visible = True Then producto = cboProducto.SelectedValue Else producto = 9999999
        resp = wsCre.guardar_producto_V2(Noes, producto, txtNombre.Text, txtPrecio.Text, cboFamilia.SelectedValue, usuario_session, My.Computer.Name, dtFecha.Value)
        ' Any reply other than exactly "OK" is shown to the user, and the success message is
        ' skipped.
        If resp <> "OK" Then MsgBox(resp) : Exit Sub
        MsgBox("Producto guardado correctamente")
    End Sub
    Private Sub cboProducto_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProducto.SelectedIndexChanged
        Dim tbl As New DataTable
        ' Queries prices for the selected ID, where cargar_productos passes 0 for the full list;
        ' if several items come back, the last one's values stay in the fields.
        producto = wsCre.Consulta_ProductosPrecios(Noes, Now.ToShortDateString, cboProducto.SelectedValue)
        For Each f As wsCreditos.clsProductosNotas In producto
            txtPrecio.Text = f.dblPrecio
            txtNombre.Text = f.Nombre
            cboFamilia.SelectedValue = f.NumeroFamilia
        Next
    End Sub
    Private Sub lblProducto_Click(sender As Object, e As EventArgs) Handles lblProducto.Click
        If cboProducto.Visible = True Then
            cboProducto.Visible = False
            txtNombre.Text = ""
            txtPrecio.Text = ""
            ' Resets the family combo to the entry whose value is 1.
            cboFamilia.SelectedValue = 1
        Else
            cargado = False
            cboProducto.Visible = True
            ' Showing the combo again reloads the product list from the service.
            cargar_productos()
        End If
    End Sub
End Class
