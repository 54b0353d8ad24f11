' Drives a multi-tab credit invoicing control in which the caption of the selected tab, kept in
' tab_activo, decides which per-tab routine runs. The host calls inicio_general once, and then
' procesar and guardar, which dispatch to the filial, tradicional, otros, vales-a-credito or
' marino routines. limpiar resets the active tab whenever the selection changes. The filial and
' tradicional tabs share the same result tables, which datagrids rebuilds and binds to whichever
' pair of grids it is given. Two helper functions ask the web service wsCre to check policies and
' prices for the station chosen in cboEstacion.
#Region "=== Referencias ==="
Imports System.Data.SqlClient
Imports System.Data
Imports System.Math

Imports Facturacion_Electronica

Imports RGReportes
Imports RGFunciones
Imports System.IO.Compression
Imports Objetos = DalmeVel.svrCPDyFAC
Imports Seguridad = RGSeguridad.SeguridadClass

#End Region

Partial Public Class ctrFacturacionCreditos
    Inherits System.Windows.Forms.UserControl

    Public Event Imprimir_factura As Imprimir_facturaEventHandler

#Region "Eventos"

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' tab_activo holds the caption text, not the index. Every dispatcher compares it with
        ' literal captions, so changing a tab's text stops that tab's routines from running.
        tab_activo = TabControl1.TabPages(TabControl1.SelectedIndex).Text
        ' Resets the newly selected tab, so anything typed on a tab is discarded when the user
        ' switches away and back.
        limpiar()
    End Sub

#End Region

#Region "Metodos libreria standar"

    Public Sub inicio_general()

        ' tab_activo must be set here before limpiar runs, because the control can be started
        ' without any SelectedIndexChanged event having fired.
        tab_activo = TabControl1.TabPages(TabControl1.SelectedIndex).Text
        TabControl1.TabPages(0).Enabled = True
        TabControl1.TabPages(1).Enabled = True
        TabControl1.TabPages(2).Enabled = True

        ' Without the permission, the tab at index 3 is disabled. When the permission is granted,
        ' this method leaves that tab's state untouched.
        If Not PermisoFacturacionValesACreditos Then
            TabControl1.TabPages(3).Enabled = False
        End If

        limpiar()

    End Sub

    ''' <summary>
    ''' The checks are independent Ifs, so at most one reset runs. With an unrecognised caption,
    ''' only chkImpresion is cleared.
    ''' </summary>
    Private Sub limpiar()

        chkImpresion.Checked = False

        If tab_activo = "FILIALES" Then limpiar_filial()
        If tab_activo = "TRADICIONAL" Then limpiar_tradicional()
        If tab_activo = "OTROS" Then limpiar_otros()
        If tab_activo = "VALES A CREDITO" Then limpiar_valesacredito()
        If tab_activo = "MARINO" Then limpiar_marino()

    End Sub

    ''' <summary>
    ''' There is no branch for "VALES A CREDITO", so calling procesar on that tab does nothing.
    ''' </summary>
    Public Sub procesar()

        If tab_activo = "FILIALES" Then procesar_filial()
        If tab_activo = "TRADICIONAL" Then procesar_tradicional()
        If tab_activo = "OTROS" Then procesar_otros()
        If tab_activo = "MARINO" Then procesar_marino()

    End Sub

    Public Sub guardar()

        If tab_activo = "FILIALES" Then guardar_filial()
        If tab_activo = "TRADICIONAL" Then guardar_tradicional()
        If tab_activo = "OTROS" Then guardar_otros()
        If tab_activo = "VALES A CREDITO" Then guardar_valesacredito()
        If tab_activo = "MARINO" Then guardar_marino()

    End Sub

#End Region

#Region "Metodos generales"

    Private Sub limpiar_filial()

        rdVales.Checked = True

        ' Converting Now to a short date string and back gives today's date at midnight, which
        ' drops the time of day.
        datCorte.Value = CDate(Now.ToShortDateString)
        datFechaFactura.Value = CDate(Now.ToShortDateString)

        ' Rebuilds the shared tables and binds them to this tab's two grids.
        datagrids(dgResultadosFacturas, dgResultadosDetalle)

    End Sub

    Private Sub limpiar_marino()
        txtIDCliente_Marino.Text = "0"
        txtNombreClienteMarino.Text = "SELECCIONE"
        cboMarinoSucursal.DataSource = Nothing
        cboMarinoSucursal.Enabled = False
        txtComentariosMarino.Text = ""
        dgResultadosMarino.DataSource = Nothing
        lblTotalMarino.Text = "0.00"

        txtIDCliente_Marino.Select()

    End Sub
    Private Sub limpiar_otros()

        chkOtrosDosDecimales.Checked = False
        ' The two-decimal option is always unchecked on reset and can be turned on only when
        ' PremisoFacturaA2_Decimales allows it.
        chkOtrosDosDecimales.Enabled = PremisoFacturaA2_Decimales

        txtOtrosCantidad.Text = ""
        txtOtrosCuentaPago.Text = "No identificado"
        txtOtrosformaPago.Text = "Transferencia"
        txtOtrosImporte.Text = ""
        txtOtrosNocliente.Text = "0"
        txtOtrosObservaciones.Text = ""
        txtOtrosPrecio.Text = ""
        txtOtrosProducto.Text = ""
        txtOtrosCliente.Text = "SELECCIONE CLIENTE"
        cboOtrosSucursal.Enabled = False
        cboOtrosSucursal.DataSource = Nothing
        txtOtrosTotalFactura.Text = ""
        dtOtrosFecha.Value = CDate(Now.ToShortDateString)
        ' Rows and columns are both removed, and the schema below is rebuilt, so each reset starts
        ' from an empty table of invoice lines.
        dtDetalleFactura.Clear()
        dtDetalleFactura.Rows.Clear()
        dtDetalleFactura.Columns.Clear()
        ' Every numeric column is typed Decimal, so amounts are stored as numbers and not as text.
        dtDetalleFactura.Columns.Add("CANTIDAD", Type.GetType("System.Decimal"))
        dtDetalleFactura.Columns.Add("NOPRODUCTO", Type.GetType("System.Decimal"))
        dtDetalleFactura.Columns.Add("PRODUCTO", Type.GetType("System.String"))
        dtDetalleFactura.Columns.Add("IMPORTE", Type.GetType("System.Decimal"))
        dtDetalleFactura.Columns.Add("IEPS", Type.GetType("System.Decimal"))
        dtDetalleFactura.Columns.Add("PTAJEIVA", Type.GetType("System.Decimal"))
        dtDetalleFactura.Columns.Add("SUBTOTAL", Type.GetType("System.Decimal"))
        dtDetalleFactura.Columns.Add("IVA", Type.GetType("System.Decimal"))

        ' MaxDate is today at midnight, but MinDate keeps the current time. For example, at 15:00
        ' on day D the picker accepts D-2 from 15:00 up to D at 00:00.
        dtOtrosFecha.MaxDate = CDate(DateTime.Now.ToShortDateString)
        dtOtrosFecha.MinDate = DateTime.Now.AddDays(-2)

        ' Clearing the catalog product fields prevents a product chosen for an earlier line from
        ' carrying over into the next one.
        CatalogoProducto = ""
        CatalogoNombreProducto = ""
        CatalogoPrecioProducto = 0
        CatalogoIEPSProducto = 0
        CatalogoIVAProducto = 0
        CatalogoPTAJEIVAProducto = 0
        CatalogoSUBTOTALProducto = 0
        lblOtrostotal.Text = FormatCurrency(0)

    End Sub

    Public Sub limpiar_valesacredito()

        cargado = False
        dgVCFacturas.DataSource = Nothing
        LBLVCCLIENTE.Text = ""
        LBLVCLETRAFOLIO.Text = ""
        LBLVCNOFACTURA.Text = ""
        LBLVCRFC.Text = ""
        lblVCtotal.Text = "0.00"
        txtVCNoCliente.Text = ""
        txtVCNombreCliente.Text = ""
        txtVCRFC.Text = ""
        cboVCSucursal.DataSource = Nothing
        dtVCFinal.Value = CDate(Now.ToShortDateString)
        dtVCInicial.Value = CDate(Now.ToShortDateString)

        ' The client catalog fields are reset before the grid is reloaded, which fixes the order
        ' of these steps.
        CatalogoCliente = 0
        CatalogoClienteRFC = ""
        CatalogoNombrecliente = ""
        llena_grid_valescredito_procesa()

        cboVCSucursal.Enabled = False

    End Sub

    Private Sub limpiar_tradicional()

        rdTradicionalTelvarex.Checked = True

        dtTradicionalFechaCorte.Value = CDate(Now.ToShortDateString)
        dtTradicionalFechaFactura.Value = CDate(Now.ToShortDateString)
        txtTradicionalCliente.Text = "TODOS"
        txtTradicionalIDCliente.Text = "0"
        txtTradicionalObservaciones.Text = ""

        chkTradicionalFinDeMes.Checked = False
        chkTradicionalIncluirTodo.Checked = False

        datagrids(dgTradicionalFacturas, dgTradicionalDesgloce)

    End Sub

    ''' <summary>
    ''' The three DataTables are shared fields. Calling this for one tab also empties whatever the
    ''' other tab's grids were showing.
    ''' </summary>
    Private Sub datagrids(ByVal facturas As DataGridView, ByVal detalles As DataGridView)

        ' Columns are cleared as well as rows, so the columns added below never pile up as
        ' duplicates across calls.
        DTqrySIO_Sel_MovtosDet.Columns.Clear()
        DTqrySIO_Sel_MovtosDet.Clear()

        DTqrySIO8_Sel_MovtosDetporCte.Columns.Clear()
        DTqrySIO8_Sel_MovtosDetporCte.Clear()

        DTqrySIO_Marino_Sel_MovtosDet.Columns.Clear()
        DTqrySIO_Marino_Sel_MovtosDet.Clear()

        ' Columns added by name only are String columns, so TOTAL and the other amounts are text
        ' in these tables.
        With DTqrySIO_Sel_MovtosDet.Columns
            .Add("CTE")
            .Add("NOMBRE CLIENTE")
            .Add("INTDESG")
            .Add("INTAREA")
            .Add("NOMBRE AREA")
            .Add("INTDEPTO")
            .Add("NOMBRE DEPTO")
            .Add("INTESTACION")
            .Add("TOTAL")
        End With

        ' The marino table is rebuilt here but is not bound to either grid passed in.
        With DTqrySIO_Marino_Sel_MovtosDet.Columns
            .Add("CTE")
            .Add("NOMBRE CLIENTE")
            .Add("INTDESG")
            .Add("INTAREA")
            .Add("NOMBRE AREA")
            .Add("INTDEPTO")
            .Add("NOMBRE DEPTO")
            .Add("INTESTACION")
            .Add("NOMBREBARCO")
            .Add("INTEMPRESA")
            .Add("FOLIO")
            .Add("FECHA_HORA")
            .Add("SUBTOTAL")
            .Add("IEPS")
            .Add("IVA")
            .Add("TOTAL")

        End With

        With DTqrySIO8_Sel_MovtosDetporCte.Columns
            .Add("FECHA")
            .Add("CANTIDAD")
            .Add("PRODUCTO")
            .Add("NOMPRODUCTO")
            .Add("PRECIO")
            .Add("TOTAL")
        End With

        ' The column lookups below depend on the names added above. A missing name makes the
        ' lookup return Nothing, and the property access then fails.
        facturas.DataSource = DTqrySIO_Sel_MovtosDet
        detalles.DataSource = DTqrySIO8_Sel_MovtosDetporCte

        facturas.Columns("INTDESG").Visible = False
        facturas.Columns("INTAREA").Visible = False
        facturas.Columns("INTESTACION").Visible = False
        facturas.Columns("INTDEPTO").Visible = False
        facturas.Columns("TOTAL").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        facturas.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        detalles.Columns("TOTAL").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        detalles.Columns("PRECIO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        detalles.Columns("CANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        detalles.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        With facturas.DefaultCellStyle
            .Font = New Font("Arial", 10)
            .ForeColor = Color.Black
        End With

        With facturas.ColumnHeadersDefaultCellStyle
            .Font = New Font("Arial", 10)
            .ForeColor = Color.Black
        End With

        With detalles.DefaultCellStyle
            .Font = New Font("Arial", 10)
            .ForeColor = Color.Black
        End With

        With detalles.ColumnHeadersDefaultCellStyle
            .Font = New Font("Arial", 10)
            .ForeColor = Color.Black
        End With

    End Sub

    ''' <summary>
    ''' With no As clause the function returns Object. The initial "0" is always replaced by the web
    ''' service's answer for the selected station.
    ''' </summary>
    Public Function revision_polizas()

        Dim r As String = "0"

        ' If no station is selected, CStr turns the empty selection into an empty string.
        r = wsCre.qrySIO8_Revision_Polizas_PorCapturar(CStr(cboEstacion.SelectedValue))

        Return r


    End Function

    ''' <summary>
    ''' Works like revision_polizas, but also passes the year and month to be checked.
    ''' </summary>
    Public Function revision_precios(ByVal anio As Integer, ByVal mes As Integer)

        Dim r As String = "0"

        r = wsCre.qrySIO8_Revision_Precio_del_MES(CStr(cboEstacion.SelectedValue), anio, mes)

        Return r


    End Function

#End Region

End Class
