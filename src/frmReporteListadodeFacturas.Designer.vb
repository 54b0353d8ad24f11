<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteListadodeFacturas
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtCliente = New System.Windows.Forms.TextBox()
        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico()
        Me.cboOrdenadoPor = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboEstatus = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFolioFinal = New System.Windows.Forms.TextBox()
        Me.dtFechaFinal = New System.Windows.Forms.DateTimePicker()
        Me.txtIDCliente = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboEstacion = New System.Windows.Forms.ComboBox()
        Me.dtFechaInicial = New System.Windows.Forms.DateTimePicker()
        Me.txtFolioInicial = New System.Windows.Forms.TextBox()
        Me.chkEfectivo = New System.Windows.Forms.CheckBox()
        Me.chkOtros = New System.Windows.Forms.CheckBox()
        Me.chkFilialDebito = New System.Windows.Forms.CheckBox()
        Me.chkVales = New System.Windows.Forms.CheckBox()
        Me.chkCredito = New System.Windows.Forms.CheckBox()
        Me.chkDebito = New System.Windows.Forms.CheckBox()
        Me.chkValesCredito = New System.Windows.Forms.CheckBox()
        Me.chkFilialNotas = New System.Windows.Forms.CheckBox()
        Me.chkFilialVales = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtCliente, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BarraMenu, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cboOrdenadoPor, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.cboEstatus, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFolioFinal, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.dtFechaFinal, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIDCliente, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cboEstacion, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.dtFechaInicial, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFolioInicial, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.chkEfectivo, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.chkOtros, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.chkFilialDebito, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.chkVales, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.chkCredito, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.chkDebito, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.chkValesCredito, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.chkFilialNotas, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.chkFilialVales, 4, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(960, 358)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'txtCliente
        '
        Me.txtCliente.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtCliente, 4)
        Me.txtCliente.Enabled = False
        Me.txtCliente.Font = New System.Drawing.Font("Arial Narrow", 14.0!, System.Drawing.FontStyle.Bold)
        Me.txtCliente.Location = New System.Drawing.Point(318, 108)
        Me.txtCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCliente.MaxLength = 50
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New System.Drawing.Size(642, 29)
        Me.txtCliente.TabIndex = 129
        '
        'BarraMenu
        '
        Me.BarraMenu.CerrarVisible = False
        Me.TableLayoutPanel1.SetColumnSpan(Me.BarraMenu, 6)
        Me.BarraMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BarraMenu.HomeVisible = False
        Me.BarraMenu.ImprimirVisible = False
        Me.BarraMenu.Location = New System.Drawing.Point(3, 3)
        Me.BarraMenu.MinimizarVisible = False
        Me.BarraMenu.Name = "BarraMenu"
        Me.BarraMenu.OpcionesVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.BarraMenu, 2)
        Me.BarraMenu.Size = New System.Drawing.Size(954, 64)
        Me.BarraMenu.TabIndex = 101
        Me.BarraMenu.Titulo = "App Name"
        '
        'cboOrdenadoPor
        '
        Me.cboOrdenadoPor.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.cboOrdenadoPor, 2)
        Me.cboOrdenadoPor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrdenadoPor.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboOrdenadoPor.FormattingEnabled = True
        Me.cboOrdenadoPor.Location = New System.Drawing.Point(159, 322)
        Me.cboOrdenadoPor.Margin = New System.Windows.Forms.Padding(0)
        Me.cboOrdenadoPor.Name = "cboOrdenadoPor"
        Me.cboOrdenadoPor.Size = New System.Drawing.Size(318, 28)
        Me.cboOrdenadoPor.TabIndex = 117
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(56, 326)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = "Ordenado Por:"
        '
        'cboEstatus
        '
        Me.cboEstatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.cboEstatus, 2)
        Me.cboEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstatus.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboEstatus.FormattingEnabled = True
        Me.cboEstatus.Location = New System.Drawing.Point(159, 283)
        Me.cboEstatus.Margin = New System.Windows.Forms.Padding(0)
        Me.cboEstatus.Name = "cboEstatus"
        Me.cboEstatus.Size = New System.Drawing.Size(318, 28)
        Me.cboEstatus.TabIndex = 116
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(97, 287)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 20)
        Me.Label6.TabIndex = 106
        Me.Label6.Text = "Estatus:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 210)
        Me.Label4.Name = "Label4"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label4, 2)
        Me.Label4.Size = New System.Drawing.Size(153, 70)
        Me.Label4.TabIndex = 104
        Me.Label4.Text = "Tipo Documento:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(69, 182)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 20)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "Folio Inicial:"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(64, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 20)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "Fecha Inicial:"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(100, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Cliente:"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(546, 182)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 20)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "Folio Inicial:"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(548, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 20)
        Me.Label5.TabIndex = 111
        Me.Label5.Text = "Fecha Final:"
        '
        'txtFolioFinal
        '
        Me.txtFolioFinal.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFolioFinal.Enabled = False
        Me.txtFolioFinal.Font = New System.Drawing.Font("Arial Narrow", 14.0!, System.Drawing.FontStyle.Bold)
        Me.txtFolioFinal.Location = New System.Drawing.Point(636, 178)
        Me.txtFolioFinal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFolioFinal.MaxLength = 50
        Me.txtFolioFinal.Name = "txtFolioFinal"
        Me.txtFolioFinal.Size = New System.Drawing.Size(159, 29)
        Me.txtFolioFinal.TabIndex = 115
        '
        'dtFechaFinal
        '
        Me.dtFechaFinal.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.dtFechaFinal, 2)
        Me.dtFechaFinal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.dtFechaFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFechaFinal.Location = New System.Drawing.Point(636, 144)
        Me.dtFechaFinal.Margin = New System.Windows.Forms.Padding(0)
        Me.dtFechaFinal.Name = "dtFechaFinal"
        Me.dtFechaFinal.Size = New System.Drawing.Size(324, 26)
        Me.dtFechaFinal.TabIndex = 112
        '
        'txtIDCliente
        '
        Me.txtIDCliente.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIDCliente.Enabled = False
        Me.txtIDCliente.Font = New System.Drawing.Font("Arial Narrow", 14.0!, System.Drawing.FontStyle.Bold)
        Me.txtIDCliente.Location = New System.Drawing.Point(159, 108)
        Me.txtIDCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.txtIDCliente.MaxLength = 50
        Me.txtIDCliente.Name = "txtIDCliente"
        Me.txtIDCliente.Size = New System.Drawing.Size(159, 29)
        Me.txtIDCliente.TabIndex = 109
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(89, 77)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 20)
        Me.Label9.TabIndex = 118
        Me.Label9.Text = "Estacion:"
        '
        'cboEstacion
        '
        Me.cboEstacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.cboEstacion, 5)
        Me.cboEstacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstacion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboEstacion.FormattingEnabled = True
        Me.cboEstacion.Location = New System.Drawing.Point(159, 73)
        Me.cboEstacion.Margin = New System.Windows.Forms.Padding(0)
        Me.cboEstacion.Name = "cboEstacion"
        Me.cboEstacion.Size = New System.Drawing.Size(801, 28)
        Me.cboEstacion.TabIndex = 119
        '
        'dtFechaInicial
        '
        Me.dtFechaInicial.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.dtFechaInicial, 2)
        Me.dtFechaInicial.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.dtFechaInicial.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFechaInicial.Location = New System.Drawing.Point(159, 144)
        Me.dtFechaInicial.Margin = New System.Windows.Forms.Padding(0)
        Me.dtFechaInicial.Name = "dtFechaInicial"
        Me.dtFechaInicial.Size = New System.Drawing.Size(318, 26)
        Me.dtFechaInicial.TabIndex = 110
        '
        'txtFolioInicial
        '
        Me.txtFolioInicial.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFolioInicial.Enabled = False
        Me.txtFolioInicial.Font = New System.Drawing.Font("Arial Narrow", 14.0!, System.Drawing.FontStyle.Bold)
        Me.txtFolioInicial.Location = New System.Drawing.Point(159, 178)
        Me.txtFolioInicial.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFolioInicial.MaxLength = 50
        Me.txtFolioInicial.Name = "txtFolioInicial"
        Me.txtFolioInicial.Size = New System.Drawing.Size(159, 29)
        Me.txtFolioInicial.TabIndex = 113
        '
        'chkEfectivo
        '
        Me.chkEfectivo.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkEfectivo.AutoSize = True
        Me.chkEfectivo.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkEfectivo.Location = New System.Drawing.Point(162, 215)
        Me.chkEfectivo.Name = "chkEfectivo"
        Me.chkEfectivo.Size = New System.Drawing.Size(113, 24)
        Me.chkEfectivo.TabIndex = 120
        Me.chkEfectivo.Text = "1.- EFECTIVO"
        Me.chkEfectivo.UseVisualStyleBackColor = True
        '
        'chkOtros
        '
        Me.chkOtros.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkOtros.AutoSize = True
        Me.chkOtros.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkOtros.Location = New System.Drawing.Point(480, 250)
        Me.chkOtros.Name = "chkOtros"
        Me.chkOtros.Size = New System.Drawing.Size(93, 24)
        Me.chkOtros.TabIndex = 125
        Me.chkOtros.Text = "5.- OTROS"
        Me.chkOtros.UseVisualStyleBackColor = True
        '
        'chkFilialDebito
        '
        Me.chkFilialDebito.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkFilialDebito.AutoSize = True
        Me.chkFilialDebito.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkFilialDebito.Location = New System.Drawing.Point(639, 250)
        Me.chkFilialDebito.Name = "chkFilialDebito"
        Me.chkFilialDebito.Size = New System.Drawing.Size(141, 24)
        Me.chkFilialDebito.TabIndex = 126
        Me.chkFilialDebito.Text = "8.- FILIAL DEBITO"
        Me.chkFilialDebito.UseVisualStyleBackColor = True
        '
        'chkVales
        '
        Me.chkVales.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkVales.AutoSize = True
        Me.chkVales.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkVales.Location = New System.Drawing.Point(321, 215)
        Me.chkVales.Name = "chkVales"
        Me.chkVales.Size = New System.Drawing.Size(91, 24)
        Me.chkVales.TabIndex = 121
        Me.chkVales.Text = "2.- VALES"
        Me.chkVales.UseVisualStyleBackColor = True
        '
        'chkCredito
        '
        Me.chkCredito.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkCredito.AutoSize = True
        Me.chkCredito.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkCredito.Location = New System.Drawing.Point(162, 250)
        Me.chkCredito.Name = "chkCredito"
        Me.chkCredito.Size = New System.Drawing.Size(105, 24)
        Me.chkCredito.TabIndex = 123
        Me.chkCredito.Text = "3.- CREDITO"
        Me.chkCredito.UseVisualStyleBackColor = True
        '
        'chkDebito
        '
        Me.chkDebito.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkDebito.AutoSize = True
        Me.chkDebito.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkDebito.Location = New System.Drawing.Point(480, 215)
        Me.chkDebito.Name = "chkDebito"
        Me.chkDebito.Size = New System.Drawing.Size(96, 24)
        Me.chkDebito.TabIndex = 122
        Me.chkDebito.Text = "4.- DEBITO"
        Me.chkDebito.UseVisualStyleBackColor = True
        '
        'chkValesCredito
        '
        Me.chkValesCredito.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkValesCredito.AutoSize = True
        Me.chkValesCredito.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkValesCredito.Location = New System.Drawing.Point(321, 250)
        Me.chkValesCredito.Name = "chkValesCredito"
        Me.chkValesCredito.Size = New System.Drawing.Size(153, 24)
        Me.chkValesCredito.TabIndex = 124
        Me.chkValesCredito.Text = "4.- VALES CREDITO"
        Me.chkValesCredito.UseVisualStyleBackColor = True
        '
        'chkFilialNotas
        '
        Me.chkFilialNotas.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkFilialNotas.AutoSize = True
        Me.chkFilialNotas.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkFilialNotas.Location = New System.Drawing.Point(798, 215)
        Me.chkFilialNotas.Name = "chkFilialNotas"
        Me.chkFilialNotas.Size = New System.Drawing.Size(144, 24)
        Me.chkFilialNotas.TabIndex = 128
        Me.chkFilialNotas.Text = "12.- FILIAL NOTAS"
        Me.chkFilialNotas.UseVisualStyleBackColor = True
        '
        'chkFilialVales
        '
        Me.chkFilialVales.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkFilialVales.AutoSize = True
        Me.chkFilialVales.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkFilialVales.Location = New System.Drawing.Point(639, 215)
        Me.chkFilialVales.Name = "chkFilialVales"
        Me.chkFilialVales.Size = New System.Drawing.Size(143, 24)
        Me.chkFilialVales.TabIndex = 127
        Me.chkFilialVales.Text = "11.- FILIAL VALES"
        Me.chkFilialVales.UseVisualStyleBackColor = True
        '
        'frmReporteListadodeFacturas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(960, 358)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmReporteListadodeFacturas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmReporteListadodeFacturas"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtIDCliente As System.Windows.Forms.TextBox
    Friend WithEvents dtFechaFinal As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtFechaInicial As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtFolioInicial As System.Windows.Forms.TextBox
    Friend WithEvents txtFolioFinal As System.Windows.Forms.TextBox
    Friend WithEvents cboEstatus As System.Windows.Forms.ComboBox
    Friend WithEvents cboOrdenadoPor As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboEstacion As System.Windows.Forms.ComboBox
    Friend WithEvents chkEfectivo As System.Windows.Forms.CheckBox
    Friend WithEvents chkVales As System.Windows.Forms.CheckBox
    Friend WithEvents chkDebito As System.Windows.Forms.CheckBox
    Friend WithEvents chkCredito As System.Windows.Forms.CheckBox
    Friend WithEvents chkValesCredito As System.Windows.Forms.CheckBox
    Friend WithEvents chkOtros As System.Windows.Forms.CheckBox
    Friend WithEvents chkFilialDebito As System.Windows.Forms.CheckBox
    Friend WithEvents chkFilialVales As System.Windows.Forms.CheckBox
    Friend WithEvents chkFilialNotas As System.Windows.Forms.CheckBox
    Friend WithEvents txtCliente As System.Windows.Forms.TextBox
End Class
