' Drives three sections of the invoicing control: Otros (extra concepts), VC and Marino. It also
' saves invoice files downloaded over HTTP. Customer and product picks pass through the shared
' Variables module: a handler resets the fields, sets formulario_origen and the station, opens
' frmCatalogo modally, and then reads the chosen values back. Picked products become rows of
' dtDetalleFactura through agregar_registro, and sumatorias recomputes the total after each add or
' removal. llenar_Sucursales loads a branch combo for whatever customer number is in a text box,
' and the Marino handlers follow it with procesar_marino.
Imports DalmeVel.wsCreditos
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Xml.XPath

Imports RGFunctions.WebServices
Imports RGFunctions.Cadenas


Partial Public Class ctrFacturacionCreditos
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Signature for handlers that take an RFC, a series letter and a number of invoices.
    ''' </summary>
    Public Delegate Sub Imprimir_facturaEventHandler(ByVal RFC As String, ByVal Letrafolio As String, ByVal NoFacturas As Integer)

    Private Sub lblOtrosCliente_Click(sender As System.Object, e As System.EventArgs) Handles lblOtrosCliente.Click

        ' Reset to 0 so that, after the modal catalog closes, a value still at 0 means nothing was
        ' picked.
        Variables.CatalogoCliente = 0
        Variables.CatalogoNombrecliente = ""
        Variables.CatalogoTipocliente = 1
        Variables.formulario_origen = "Clientes_Facturacion"
        ' The catalog reads the station from this shared field, so it must be set before
        ' ShowDialog.
        Variables.NumeroEstacion = cboEstacion.SelectedValue

        Dim frmc As New frmCatalogo
        frmc.ShowDialog()

        If Variables.CatalogoCliente <> 0 Then
            txtOtrosCliente.Text = Variables.CatalogoNombrecliente
            txtOtrosNocliente.Text = Variables.CatalogoCliente
            Me.llenar_Sucursales(txtOtrosNocliente, cboOtrosSucursal)

        Else
            txtOtrosCliente.Text = "TODOS"
            txtOtrosNocliente.Text = "0"
        End If
    End Sub

    Private Sub lblOtrosProducto_Click(sender As System.Object, e As System.EventArgs) Handles lblOtrosProducto.Click
        ' The quantity is needed before the catalog opens, because the importe and the per-unit
        ' totals are multiplied by it.
        If Not IsNumeric(txtOtrosCantidad.Text) Then

            MsgBox("Indique la cantidad!")
            Me.txtOtrosCantidad.Focus()
            Exit Sub
        End If

        ' Cleared so a catalog closed without a pick is seen as no pick and adds no row with values
        ' of the previous product.
        Variables.CatalogoProducto = ""
        Variables.CatalogoNombreProducto = ""
        Variables.CatalogoPrecioProducto = 0
        Variables.CatalogoIEPSProducto = 0
        Variables.CatalogoIVAProducto = 0
        Variables.CatalogoPTAJEIVAProducto = 0
        Variables.CatalogoSUBTOTALProducto = 0

        Variables.formulario_origen = "Productos"
        Variables.NumeroEstacion = cboEstacion.SelectedValue

        Dim frmc As New frmCatalogo
        frmc.ShowDialog()

        ' CatalogoProducto is checked twice: once to update the labels and once to decide whether
        ' a row is added. A catalog closed without a pick therefore adds nothing.
        If Variables.CatalogoProducto <> "" Then
            txtOtrosProducto.Text = Variables.CatalogoNombreProducto
            txtOtrosPrecio.Text = Variables.CatalogoPrecioProducto
        Else
            txtOtrosProducto.Text = "SELECCIONE PRODUCTO"
        End If

        If Variables.CatalogoProducto <> "" Then


            ' For example, quantity 3 at price 11.6 gives an importe of 34.8.
            txtOtrosImporte.Text = CDbl(txtOtrosCantidad.Text) * CDbl(txtOtrosPrecio.Text)
            agregar_registro(dgOtrosConceptos)
        End If
    End Sub

    ''' <summary>
    ''' Builds one detail row from the Otros text boxes and the last catalog pick, binds the table
    ''' to the grid, formats the grid, clears the inputs and refreshes the total.
    ''' </summary>
    Private Sub agregar_registro(ByVal dg As DataGridView)
        dataRow = dtDetalleFactura.NewRow()
        dataRow(0) = txtOtrosCantidad.Text
        dataRow(1) = Variables.CatalogoProducto
        dataRow(2) = txtOtrosProducto.Text


        dataRow(3) = txtOtrosImporte.Text


        ' Columns 4 and 5 take the product's IEPS and IVA percentage as they are. Columns 6 and 7
        ' scale the per-unit subtotal and IVA by the quantity.
        dataRow(4) = Variables.CatalogoIEPSProducto
        dataRow(5) = Variables.CatalogoPTAJEIVAProducto
        ' For example, quantity 3 with a unit subtotal of 10 and unit IVA of 1.6 stores 30 and
        ' 4.8.
        dataRow(6) = Variables.CatalogoSUBTOTALProducto * CDbl(txtOtrosCantidad.Text)
        dataRow(7) = Variables.CatalogoIVAProducto * CDbl(txtOtrosCantidad.Text)

        dtDetalleFactura.Rows.Add(dataRow)
        dg.DataSource = dtDetalleFactura
        dgOtrosConceptos.DataSource = dtDetalleFactura
        dg.Columns("CANTIDAD").DefaultCellStyle.Format = ("##,##0.0000")

        dg.Columns("NOPRODUCTO").DefaultCellStyle.Format = ("##,##0.00")
        dg.Columns("IMPORTE").DefaultCellStyle.Format = ("##,##0.00")
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        txtOtrosCantidad.Text = ""
        txtOtrosProducto.Text = ""
        txtOtrosPrecio.Text = ""
        txtOtrosImporte.Text = ""
        ' Clears only the pick fields that identify the product. The tax fields are cleared by
        ' lblOtrosProducto_Click before the next catalog opens.
        Variables.CatalogoNombreProducto = ""
        Variables.CatalogoPrecioProducto = 0
        Variables.CatalogoProducto = ""
        sumatorias()

    End Sub

    ''' <summary>
    ''' Adds up the IMPORTE cell of every grid row. With no rows, the label shows a zero currency
    ''' value.
    ''' </summary>
    Private Sub sumatorias()
        Dim Total As Decimal = 0
        For Each r As DataGridViewRow In dgOtrosConceptos.Rows

            ' Each importe goes through its two-decimal currency text before it is added. For
            ' example, 10 and 2.5 give 12.5.
            Total += FormatCurrency(r.Cells("IMPORTE").Value, 2)

        Next

        lblOtrostotal.Text = FormatCurrency(Total, 2)

    End Sub

    ''' <summary>
    ''' A content click in any cell removes the current row, which also leaves the bound table. The
    ''' total is then recomputed from the rows that remain.
    ''' </summary>
    Private Sub dgOtrosConceptos_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgOtrosConceptos.CellContentClick
        fila = dgOtrosConceptos.CurrentCell.RowIndex
        dgOtrosConceptos.Rows.RemoveAt(fila)
        txtOtrosCantidad.Focus()
        Me.sumatorias()
    End Sub

    ''' <summary>
    ''' Asks the credit service for the branches of the customer in txt at the selected station. It
    ''' binds them with Descripcion shown and intArea as the value. When there are none, it unbinds
    ''' the combo and disables it.
    ''' </summary>
    Public Sub llenar_Sucursales(ByVal txt As TextBox, ByVal cbo As ComboBox)
        Dim dt As New DataTable

        ' txt must hold an integer customer number.
        dt = Variables.ConvertToDataTable(Variables.wsCre.Consulta_SucursalesClientes(cboEstacion.SelectedValue, CInt(txt.Text)))

        If dt.Rows.Count > 0 Then
            cbo.DisplayMember = "Descripcion"
            cbo.ValueMember = "intArea"
            cbo.DataSource = dt
            cbo.Enabled = True
        Else
            cbo.DataSource = Nothing
            cbo.Enabled = False
        End If

        If cbo.Enabled Then
            cbo.SelectedValue = cbo.SelectedValue
        End If

    End Sub

    ''' <summary>
    ''' Opens the price form only when the user has the price-change permission. The station is
    ''' passed through Variables.Noes.
    ''' </summary>
    Private Sub lblOtrosPreciosProductos_Click(sender As System.Object, e As System.EventArgs) Handles lblOtrosPreciosProductos.Click

        Variables.Noes = cboEstacion.SelectedValue
        If Variables.PermisoCambio_Precios Then

            Dim frmPCM As New frmProductos
            frmPCM.ShowDialog()
        Else
            MsgBox("No cuenta con permiso para cambiar los precios, reviselo con el coodinador de ventas de su zona!")
        End If
    End Sub

    Private Sub dtVCInicial_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dtVCInicial.ValueChanged
        ' The date pickers skip reloading the VC grid until cargado is true.
        If Me.cargado = False Then
            Exit Sub
        End If

        llena_grid_valescredito_procesa()
    End Sub

    Private Sub dtVCFinal_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dtVCFinal.ValueChanged
        If Me.cargado = False Then
            Exit Sub
        End If

        llena_grid_valescredito_procesa()
    End Sub

    ''' <summary>
    ''' Copies the customer, series, invoice number and RFC of the clicked row into the VC labels.
    ''' </summary>
    Private Sub dgVCFacturas_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgVCFacturas.CellContentClick
        fila = dgVCFacturas.CurrentCell.RowIndex

        LBLVCCLIENTE.Text = dgVCFacturas.Rows(fila).Cells("CLIENTE").Value.ToString
        LBLVCLETRAFOLIO.Text = dgVCFacturas.Rows(fila).Cells("LETRAFOLIO").Value.ToString
        LBLVCNOFACTURA.Text = dgVCFacturas.Rows(fila).Cells("NOFACTURA").Value.ToString
        LBLVCRFC.Text = dgVCFacturas.Rows(fila).Cells("RFC").Value.ToString

    End Sub

    Private Sub Label22_Click(sender As System.Object, e As System.EventArgs) Handles Label22.Click
        Variables.CatalogoCliente = 0
        Variables.CatalogoNombrecliente = ""
        Variables.CatalogoTipocliente = 1
        Variables.formulario_origen = "Clientes_Facturacion"
        Variables.NumeroEstacion = cboEstacion.SelectedValue

        Dim frmc As New frmCatalogo
        frmc.ShowDialog()

        If Variables.CatalogoCliente <> 0 Then
            txtVCNombreCliente.Text = Variables.CatalogoNombrecliente
            txtVCNoCliente.Text = Variables.CatalogoCliente
            txtVCRFC.Text = Variables.CatalogoClienteRFC
            Me.llenar_Sucursales(txtVCNoCliente, cboVCSucursal)
            cboVCSucursal.Enabled = True
        Else
            txtVCNombreCliente.Text = "TODOS"
            txtVCNoCliente.Text = "0"
            cboVCSucursal.Enabled = False
        End If
    End Sub

    Private Sub Label34_Click(sender As System.Object, e As System.EventArgs) Handles Label34.Click
        Variables.CatalogoCliente = 0
        Variables.CatalogoNombrecliente = ""
        Variables.formulario_origen = "Clientes_Facturacion"
        Variables.NumeroEstacion = cboEstacion.SelectedValue
        Dim frmc As New frmCatalogo
        ' Clears the branch combo before the catalog opens. If nothing is picked, the previous
        ' customer's branches are not left in place.
        cboMarinoSucursal.DataSource = Nothing
        cboMarinoSucursal.Enabled = False
        frmc.ShowDialog()


        If Variables.CatalogoCliente <> 0 Then
            txtNombreClienteMarino.Text = Variables.CatalogoNombrecliente
            txtIDCliente_Marino.Text = Variables.CatalogoCliente

            Me.llenar_Sucursales(txtIDCliente_Marino, cboMarinoSucursal)

            ' Reloads the Marino results for the newly picked customer once its branches are
            ' loaded.
            procesar_marino()


        Else
            txtNombreClienteMarino.Text = "TODOS"
            txtIDCliente_Marino.Text = "0"

        End If
    End Sub

    ''' <summary>
    ''' Downloads one document of the given type for RFC, series and folio, and writes it under the
    ''' per-RFC temporary folder. It returns False when the response body is empty and True
    ''' otherwise. Errors from the request or the file system are not caught.
    ''' </summary>
    Public Function obtener_archivos_konesh(rfc As String, strletrafolio As String, intFolio As Int32, strTipo As String, Cancelado As String)

        Dim url As String = "http://203.0.113.10:8090/CFDPortalWs/getDocumento?rfcemisor={0}&serie={1}&folio={2}&tipo={3}"

        Dim direccion = String.Format(url, rfc, strletrafolio, intFolio, UCase(strTipo))


        Dim solicitud As HttpWebRequest = CType(WebRequest.Create(direccion), HttpWebRequest)
        solicitud.Method = "GET"
        ' HttpWebRequest.Timeout is in milliseconds, so this waits up to one hour.
        solicitud.Timeout = 3600000


        ' The folder path is built the same way in three places, including the space after the
        ' RFC, and they must stay identical. For example, RFC "abc", series "A", folio 15, type
        ' "xml" writes "C:\GalnodorSystem\Temporales\ABC \KONESH\XML\ ABC-A-15.xml".
        If Not Directory.Exists("C:\GalnodorSystem\Temporales\" & UCase(rfc) & " \KONESH\" & UCase(strTipo)) Then
            Directory.CreateDirectory("C:\GalnodorSystem\Temporales\" & UCase(rfc) & " \KONESH\" & UCase(strTipo))
        End If

        Using result As HttpWebResponse = CType(solicitud.GetResponse(), HttpWebResponse)
            Using flujo As Stream = result.GetResponseStream()
                ' FileMode.Create replaces any earlier file of the same name. When Cancelado
                ' equals 1, " __CANCELADO" is added before the extension.
                Using archivo As New FileStream("C:\GalnodorSystem\Temporales\" & UCase(rfc) & " \KONESH\" & UCase(strTipo) & "\ " & UCase(rfc) & "-" & strletrafolio & "-" & intFolio & IIf(Cancelado = 1, " __CANCELADO", "") & "." & LCase(strTipo), FileMode.Create)

                    ' The buffer has one element, so each Read copies at most one byte. The
                    ' initial value is overwritten by the first read.
                    Dim responseData As Byte() = {&HFF}
                    Dim bytesRead As Int32 = flujo.Read(responseData, 0, responseData.Length)

                    ' The file has already been created at this point, so an empty response leaves
                    ' a zero-length file behind before returning False.
                    If bytesRead <= 0 Then
                        Return False
                    End If


                    While bytesRead > 0
                        archivo.Write(responseData, 0, bytesRead)
                        bytesRead = flujo.Read(responseData, 0, responseData.Length)
                    End While

                End Using
            End Using
        End Using

        Return True
    End Function

    ''' <summary>
    ''' When Enter is pressed, it looks up the typed Marino customer number. A match fills the name,
    ''' the branches and the results; a non-numeric or unknown number clears the section.
    ''' </summary>
    Private Sub Form1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, txtIDCliente_Marino.KeyDown

        If txtIDCliente_Marino.Focus And e.KeyCode = Keys.Enter Then

            If Not IsNumeric(txtIDCliente_Marino.Text) Then
                txtIDCliente_Marino.Text = "0"
                txtNombreClienteMarino.Text = "SELECCIONE"
                limpiar_marino()
                Exit Sub
            End If


            Dim clientenum() As wsCreditos.clsClientesNotas



            ' Only the first returned customer is used for the name.
            clientenum = Variables.wsCre.Consulta_Clientes_Numero_V2(cboEstacion.SelectedValue, txtIDCliente_Marino.Text)

            If clientenum.Length > 0 Then

                txtNombreClienteMarino.Text = clientenum(0).strNombre

                llenar_Sucursales(txtIDCliente_Marino, cboMarinoSucursal)
                procesar_marino()

            Else
                MsgBox("Cliente No existe")
                limpiar_marino()
                Exit Sub

            End If
        End If

        ' Enter is also turned into Tab so that focus moves to the next control.
        If e.KeyCode = Keys.Enter Then

            SendKeys.Send("{TAB}")

        End If

    End Sub


    Private Sub dgResultadosMarino_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgResultadosMarino.CellContentClick

        fila = dgResultadosMarino.CurrentCell.RowIndex

        ' After the user confirms, it asks the service to delete the note with this folio and
        ' shows the service's reply as is. Then it reloads the results.
        If MsgBox("DESEA ELIMINAR LA NOTA " & dgResultadosMarino.Rows(fila).Cells("FOLIO").Value.ToString & "?", MsgBoxStyle.OkCancel, "CONFIRMACION") = MsgBoxResult.Ok Then
            MsgBox(Variables.wsCre.Elimina_Nota_Marina(dgResultadosMarino.Rows(fila).Cells("FOLIO").Value.ToString))

            procesar_marino()

        End If


    End Sub


End Class
