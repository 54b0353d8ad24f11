' Designer-side part of a Windows Forms user control, apparently for invoicing. It tears down the
' designer's component container and declares the child controls for two tabs, each with filters,
' a results grid and total labels. It also holds private state fields shared with the other
' partial parts of the class. The constructor calls InitializeComponent first, so the controls
' exist before any other code uses them.
Imports System.Data.SqlClient
Imports RG.Functions
Imports RG.Controls
Imports RG.Controls.Messages
Imports clasSAT

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ctrFacturacionCreditos
    Inherits System.Windows.Forms.UserControl

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Dispose still runs even if disposing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True), not during
            ' finalization. The Nothing check covers a control whose designer created no
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bind to these controls through Handles clauses. Replacing a
    ''' field's instance also moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents cboOtrosSucursal As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dtVCFinal As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblVCtotal As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents dgVCFacturas As System.Windows.Forms.DataGridView
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtVCNoCliente As System.Windows.Forms.TextBox
    Friend WithEvents txtVCNombreCliente As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents dtVCInicial As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtVCRFC As System.Windows.Forms.TextBox
    Friend WithEvents cboVCSucursal As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents LBLVCLETRAFOLIO As System.Windows.Forms.Label
    Friend WithEvents LBLVCNOFACTURA As System.Windows.Forms.Label
    Friend WithEvents LBLVCCLIENTE As System.Windows.Forms.Label
    Friend WithEvents LBLVCRFC As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents dgResultadosMarino As System.Windows.Forms.DataGridView
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtIDCliente_Marino As System.Windows.Forms.TextBox
    Friend WithEvents txtComentariosMarino As System.Windows.Forms.TextBox
    Friend WithEvents txtNombreClienteMarino As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalMarino As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents cboMarinoSucursal As System.Windows.Forms.ComboBox
    Friend WithEvents chkOtrosDosDecimales As System.Windows.Forms.CheckBox

#Region "DECLARACION_VARIABLES"
    ''' <summary>
    ''' These state fields start at fixed defaults when the control is built. Note that tipo holds
    ''' the string "0", not a number.
    ''' </summary>
    Private cargado As Boolean = False
    Private dataRow As DataRow
    ''' <summary>
    ''' Created as an empty table with no columns, so code that reads it must add columns or fill it
    ''' first.
    ''' </summary>
    Private dtDetalleFactura As New DataTable
    Private tab_activo As String = ""
    Private fila As Integer = 0
    Private tipo As String = "0"
    Private tipo_tradicional As String = ""
    Private intDiaFact As Integer = 0
    ''' <summary>
    ''' Created when the control is constructed, so it is not Nothing unless something later
    ''' reassigns it.
    ''' </summary>
    Private Empresa_Actual As New wsFactura.Empresa
    'Eventos


#End Region

    ''' <summary>
    ''' InitializeComponent must run before any control field is read, or those fields are still
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
