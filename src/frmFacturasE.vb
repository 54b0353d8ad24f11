' Declares the controls and per-instance state of an invoice form built on
' RG.Controls.frmPlantilla. The state covers WithEvents controls and grid columns, report service
' objects, permission flags, and working fields for searches, printing and the rentals grid.
' Fields declared with New are created when the instance is built, before the constructor body
' runs. Control fields stay Nothing until they are assigned. A second group of fields ending in 1
' keeps its own calendar, search, filter and client state apart from the unsuffixed group.
Imports RG.ModFunciones
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFacturasE
    Inherits RG.Controls.frmPlantilla

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the component container
        ' throws.
        Try
            ' Components are released only on an explicit dispose. When disposing is False, as
            ' from a finalizer, they are left alone, and a Nothing container is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtCuenta_Renta As System.Windows.Forms.TextBox
    Friend WithEvents txtTipo_Rentas As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because these fields are WithEvents, Handles clauses attach to whatever instance is stored
    ''' in them, and reassigning a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents dgrentas As System.Windows.Forms.DataGridView
    Friend WithEvents BackgroundWorker5 As System.ComponentModel.BackgroundWorker
    Friend WithEvents colTransaccion_Rentas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFecha_Rentas As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents colProducto_Rentas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colUnidad_Rentas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCantidad_Rentas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPrecio_Rentas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colIVA_Rentas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMontoIVA_Rentas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSubtotal_Rentas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTotal_Rentas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColPrecio_Rentas2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPredial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CtrDatos1 As DalmeVel.ctrDatos
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents CtrPoliza1 As DalmeVel.ctrPoliza
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents CtrCapturaNotas1 As DalmeVel.ctrCapturaNotas
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents UsrCapturaVales1 As DalmeVel.usrCapturaVales
    Friend WithEvents colNumero1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFecha1 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents colDescripcion1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colUnidad1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCantidad1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPrecio1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colIVA1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMonto1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSubtotal1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTotal1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPrecio2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents UsrReportes1 As DalmeVel.usrReportes
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents UsrColectas1 As DalmeVel.usrColectas
    Friend WithEvents lblServidor As System.Windows.Forms.Label
    Friend WithEvents lblping As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents CtrFacturacionCreditos2 As DalmeVel.ctrFacturacionCreditos

    ''' <summary>
    ''' These are created at construction, so they are never Nothing before first use. emp, emp1,
    ''' clienteCredito and clienteCredito1 start as Nothing.
    ''' </summary>
    Dim Empresa_Actual As New wsFactura.Empresa
    Dim cliente_actual As New wsFactura.Cliente
    Dim clientecredito_actual As New wsFactura.ClienteCredito
    Dim Area As Integer = 0
    ''' <summary>
    ''' Lugar has no initializer and starts at 0, the same value Area sets explicitly.
    ''' </summary>
    Dim Lugar As Integer
    Private dtFacturas As New DataTable
    ''' <summary>
    ''' Both viewer forms are instantiated together with this form, before InitializeComponent runs.
    ''' Being WithEvents, their events can be handled in this class.
    ''' </summary>
    Private WithEvents frmReporte As New RG.Reports.frmViewer
    Private WithEvents frmReporteVisualizador As New frmReporteMain

    Dim Permisos As New wsFactura.Permisos
    Dim PathReportes As String

    ''' <summary>
    ''' Field initializers run before this body, so InitializeComponent can use them. Control fields
    ''' are Nothing until it returns.
    ''' </summary>
    Public Sub New()
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

#Region " VARIABLES GLOBALES"
    ''' <summary>
    ''' This list starts empty rather than Nothing, so it can be added to or counted without a null
    ''' check.
    ''' </summary>
    Dim Transacciones As New List(Of DalmeVel.wsFactura.Ticket)
    Public NoFactura As Integer
    Public LetraFolio As String
    Public RFCEmpresa As String
    Public correo_envios As String = ""
#End Region

#Region " CONSULTAS DE REPORTE "
    Dim dtReporte As New DataTable
    ''' <summary>
    ''' The service proxy and its parameter object are held for the lifetime of the form.
    ''' </summary>
    Dim wsReport As New wsRep.Service1
    Dim Parametros As New wsRep.pa_RTransacciones_Param
    ''' <summary>
    ''' Both paths start as empty strings rather than Nothing.
    ''' </summary>
    Private Ruta_archivo_Soporte As String = ""
    Private Ruta_archivo_Factura As String = ""
    ''' <summary>
    ''' This is an HTML message body. It contains a literal #### marker inside its first sentence.
    ''' </summary>
    Private Firma As String = "<font face=Arial size=3>Buen día;<BR>Adjunto archivos de la factura #### con el soporte de la misma.<BR>Cualquier duda quedo a sus ordenes.<BR>Nota: al realizar su pago favor de enviar comprobante a los siguientes correos: pagos@empresa.example y cuentas@empresa.example.<BR><BR>Saludos cordiales<BR><img src='http://www.empresa.example/images/logo.png' /><BR>NOMBRE DEL EJECUTIVO<BR>cuentas@empresa.example<BR>(55)5555-0100 y (55)5555-0101<BR>(044) 555-000-0000</font><BR><BR><BR><HR><font face=Arial size=1>LA EMPRESA tiene su domicilio ubicado en la Calle Ejemplo número 100, colonia Centro, en Ciudad Ejemplo, Estado Ejemplo, y utilizará sus datos personales para fines de identificación y contacto. Para mayor información acerca del tratamiento de sus datos personales, consulte nuestro Aviso de Privacidad Integral en nuestro portal de Internet www.empresa.example</font>"

#End Region

#Region " PERMISOS DE PANTALLAS "
    ''' <summary>
    ''' Boolean fields default to False, so every screen and option flag reads as denied until it is
    ''' set.
    ''' </summary>
    Private PantallaEnvios As Boolean
    Private PantallaRentas As Boolean
    Private PantallaCastores As Boolean
    Private PantallaPolizas As Boolean
    Private PantallaNotas As Boolean
    Private PantallaReportes As Boolean
    Private PantallaColectas As Boolean
    Private PantallaCapturaVales As Boolean
    Private PermisoManualVales As Boolean
    Private PermisoDesgloseColectas As Boolean
    Private PermisoFacturacionCreditos As Boolean
#End Region

#Region " CONSULTAS DE LA APLICACION "

    Dim frm As Form
    ''' <summary>
    ''' btn holds no calendar until one is stored here. Its Handles clauses take effect only once an
    ''' instance is assigned.
    ''' </summary>
    Private WithEvents btn As MonthCalendar
    Dim Columna As Integer
    Dim Fila As Integer
    Dim emp As wsFactura.Empresa

    Dim cliente As New wsFactura.Cliente
    Dim PrecioProd As Decimal
    ''' <summary>
    ''' This is an array field with no bounds, and it is Nothing until assigned.
    ''' </summary>
    Dim credito() As String

    Private WithEvents busqueda As RG.Controls.frmBuscar

    Dim dtb As New DataTable
    Private _filtro As String
    Dim _tipo As Integer

    Dim clienteCredito As DalmeVel.wsFactura.ClienteCredito

#End Region

#Region " VARIABLES NECESARIAS PARA EL MODULO DE CONSULTAS AUTOMATICAS "
    ''' <summary>
    ''' seleccionados is a flag and hay_seleccionados is an Integer count. They start at False and
    ''' 0.
    ''' </summary>
    Private seleccionados As Boolean = False
    Private hay_seleccionados As Integer = 0
#End Region

#Region " VARIABLES DEL MODULO DE IMPRESION DE NOTAS "

    Dim TextoFactura As String
    ''' <summary>
    ''' Errores, procesadas and correctas have no initializer and start at 0.
    ''' </summary>
    Dim Errores As Integer
    Dim procesadas As Integer
    Dim correctas As Integer

    ''' <summary>
    ''' The print popup is created together with the form.
    ''' </summary>
    Dim frmImp As New frmPopUpImpresion
    ''' <summary>
    ''' Salir and CFDI start False, and TIPOFACTURA starts at 0.
    ''' </summary>
    Private Salir As Boolean = False
    Dim CFDI As Boolean = False
    Dim TIPOFACTURA As Integer

#End Region

#Region " CONSULTAS DE LA APLICACION (RENTAS) "

    Dim frm1 As Form
    ''' <summary>
    ''' This is a separate calendar field, so its instance and handlers are independent of btn.
    ''' </summary>
    Private WithEvents btn1 As MonthCalendar
    Dim Columna1 As Integer
    Dim Fila1 As Integer
    Dim emp1 As wsFactura.Empresa

    ''' <summary>
    ''' The rentals client, price and search fields start like their counterparts: cliente1 and dtb1
    ''' are created, while emp1, credito1 and clienteCredito1 are Nothing.
    ''' </summary>
    Dim cliente1 As New wsFactura.Cliente
    Dim PrecioProd1 As Decimal
    Dim credito1() As String

    Private WithEvents busqueda1 As RG.Controls.frmBuscar

    Dim dtb1 As New DataTable
    Private _filtro1 As String
    Dim _tipo1 As Integer

    Dim clienteCredito1 As DalmeVel.wsFactura.ClienteCredito

#End Region

End Class
