Partial Class ctrFacturacionCreditos
    Inherits System.Windows.Forms.UserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.datCorte = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rdVales = New System.Windows.Forms.RadioButton()
        Me.rdNotas = New System.Windows.Forms.RadioButton()
        Me.rdDebito = New System.Windows.Forms.RadioButton()
        Me.datFechaFactura = New System.Windows.Forms.DateTimePicker()
        Me.dgResultadosFacturas = New System.Windows.Forms.DataGridView()
        Me.dgResultadosDetalle = New System.Windows.Forms.DataGridView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtTradicionalFechaCorte = New System.Windows.Forms.DateTimePicker()
        Me.dgTradicionalFacturas = New System.Windows.Forms.DataGridView()
        Me.dgTradicionalDesgloce = New System.Windows.Forms.DataGridView()
        Me.lblTradicionalCliente = New System.Windows.Forms.Label()
        Me.dtTradicionalFechaFactura = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.rdTradicionalTelvarex = New System.Windows.Forms.RadioButton()
        Me.rdTradicionalCredito = New System.Windows.Forms.RadioButton()
        Me.txtTradicionalIDCliente = New System.Windows.Forms.TextBox()
        Me.txtTradicionalObservaciones = New System.Windows.Forms.TextBox()
        Me.chkTradicionalIncluirTodo = New System.Windows.Forms.CheckBox()
        Me.chkTradicionalFinDeMes = New System.Windows.Forms.CheckBox()
        Me.txtTradicionalCliente = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblOtrostotal = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dgOtrosConceptos = New System.Windows.Forms.DataGridView()
        Me.lblOtrosCliente = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtOtrosNocliente = New System.Windows.Forms.TextBox()
        Me.txtOtrosCliente = New System.Windows.Forms.TextBox()
        Me.lblOtrosSucursal = New System.Windows.Forms.Label()
        Me.dtOtrosFecha = New System.Windows.Forms.DateTimePicker()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtOtrosTotalFactura = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtOtrosformaPago = New System.Windows.Forms.TextBox()
        Me.txtOtrosCuentaPago = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblOtrosProducto = New System.Windows.Forms.Label()
        Me.lblOtrosPreciosProductos = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtOtrosCantidad = New System.Windows.Forms.TextBox()
        Me.txtOtrosProducto = New System.Windows.Forms.TextBox()
        Me.txtOtrosPrecio = New System.Windows.Forms.TextBox()
        Me.txtOtrosImporte = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtOtrosObservaciones = New System.Windows.Forms.TextBox()
        Me.cboOtrosSucursal = New System.Windows.Forms.ComboBox()
        Me.chkOtrosDosDecimales = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.dtVCFinal = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblVCtotal = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.dgVCFacturas = New System.Windows.Forms.DataGridView()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtVCNoCliente = New System.Windows.Forms.TextBox()
        Me.txtVCNombreCliente = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.dtVCInicial = New System.Windows.Forms.DateTimePicker()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtVCRFC = New System.Windows.Forms.TextBox()
        Me.cboVCSucursal = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.LBLVCLETRAFOLIO = New System.Windows.Forms.Label()
        Me.LBLVCNOFACTURA = New System.Windows.Forms.Label()
        Me.LBLVCCLIENTE = New System.Windows.Forms.Label()
        Me.LBLVCRFC = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.dgResultadosMarino = New System.Windows.Forms.DataGridView()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtIDCliente_Marino = New System.Windows.Forms.TextBox()
        Me.txtComentariosMarino = New System.Windows.Forms.TextBox()
        Me.txtNombreClienteMarino = New System.Windows.Forms.TextBox()
        Me.lblTotalMarino = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cboMarinoSucursal = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblEstacion = New System.Windows.Forms.Label()
        Me.cboEstacion = New System.Windows.Forms.ComboBox()
        Me.chkImpresion = New System.Windows.Forms.CheckBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.dgResultadosFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgResultadosDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.dgTradicionalFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTradicionalDesgloce, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.dgOtrosConceptos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.dgVCFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.dgResultadosMarino, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TabControl1, 3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.TabControl1.Location = New System.Drawing.Point(3, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(845, 555)
        Me.TabControl1.TabIndex = 1017
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(837, 527)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "FILIALES"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label4, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.datCorte, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.rdVales, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.rdNotas, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.rdDebito, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.datFechaFactura, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.dgResultadosFacturas, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.dgResultadosDetalle, 0, 6)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(831, 521)
        Me.TableLayoutPanel3.TabIndex = 1015
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label4, 5)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 297)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(821, 22)
        Me.Label4.TabIndex = 100
        Me.Label4.Text = "DESGLOCE"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label3, 5)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(821, 22)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "DETALLE DE FACTURAS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 20)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Fecha de Factura:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Fecha de Corte:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'datCorte
        '
        Me.datCorte.CustomFormat = "dd/mm/YYYY"
        Me.datCorte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.datCorte.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datCorte.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datCorte.Location = New System.Drawing.Point(132, 5)
        Me.datCorte.Name = "datCorte"
        Me.datCorte.Size = New System.Drawing.Size(167, 26)
        Me.datCorte.TabIndex = 92
        Me.datCorte.Value = New Date(2014, 5, 28, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 20)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Tipo de Facturas:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdVales
        '
        Me.rdVales.AutoSize = True
        Me.rdVales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdVales.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.rdVales.Location = New System.Drawing.Point(132, 29)
        Me.rdVales.Name = "rdVales"
        Me.rdVales.Size = New System.Drawing.Size(167, 16)
        Me.rdVales.TabIndex = 94
        Me.rdVales.TabStop = True
        Me.rdVales.Text = "Vales"
        Me.rdVales.UseVisualStyleBackColor = True
        '
        'rdNotas
        '
        Me.rdNotas.AutoSize = True
        Me.rdNotas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdNotas.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.rdNotas.Location = New System.Drawing.Point(307, 29)
        Me.rdNotas.Name = "rdNotas"
        Me.rdNotas.Size = New System.Drawing.Size(167, 16)
        Me.rdNotas.TabIndex = 95
        Me.rdNotas.TabStop = True
        Me.rdNotas.Text = "Notas"
        Me.rdNotas.UseVisualStyleBackColor = True
        '
        'rdDebito
        '
        Me.rdDebito.AutoSize = True
        Me.rdDebito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdDebito.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.rdDebito.Location = New System.Drawing.Point(482, 29)
        Me.rdDebito.Name = "rdDebito"
        Me.rdDebito.Size = New System.Drawing.Size(167, 16)
        Me.rdDebito.TabIndex = 96
        Me.rdDebito.TabStop = True
        Me.rdDebito.Text = "Débito"
        Me.rdDebito.UseVisualStyleBackColor = True
        '
        'datFechaFactura
        '
        Me.datFechaFactura.CustomFormat = "dd/mm/YYYY"
        Me.datFechaFactura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.datFechaFactura.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datFechaFactura.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datFechaFactura.Location = New System.Drawing.Point(132, 53)
        Me.datFechaFactura.Name = "datFechaFactura"
        Me.datFechaFactura.Size = New System.Drawing.Size(167, 26)
        Me.datFechaFactura.TabIndex = 97
        Me.datFechaFactura.Value = New Date(2014, 5, 28, 0, 0, 0, 0)
        '
        'dgResultadosFacturas
        '
        Me.dgResultadosFacturas.AllowUserToAddRows = False
        Me.dgResultadosFacturas.AllowUserToDeleteRows = False
        Me.dgResultadosFacturas.AllowUserToResizeColumns = False
        Me.dgResultadosFacturas.AllowUserToResizeRows = False
        Me.dgResultadosFacturas.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgResultadosFacturas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel3.SetColumnSpan(Me.dgResultadosFacturas, 5)
        Me.dgResultadosFacturas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgResultadosFacturas.Location = New System.Drawing.Point(5, 101)
        Me.dgResultadosFacturas.MultiSelect = False
        Me.dgResultadosFacturas.Name = "dgResultadosFacturas"
        Me.dgResultadosFacturas.ReadOnly = True
        Me.dgResultadosFacturas.RowHeadersVisible = False
        Me.dgResultadosFacturas.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgResultadosFacturas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgResultadosFacturas.ShowCellErrors = False
        Me.dgResultadosFacturas.ShowCellToolTips = False
        Me.dgResultadosFacturas.ShowEditingIcon = False
        Me.dgResultadosFacturas.ShowRowErrors = False
        Me.dgResultadosFacturas.Size = New System.Drawing.Size(821, 191)
        Me.dgResultadosFacturas.TabIndex = 98
        '
        'dgResultadosDetalle
        '
        Me.dgResultadosDetalle.AllowUserToAddRows = False
        Me.dgResultadosDetalle.AllowUserToDeleteRows = False
        Me.dgResultadosDetalle.AllowUserToResizeColumns = False
        Me.dgResultadosDetalle.AllowUserToResizeRows = False
        Me.dgResultadosDetalle.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgResultadosDetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel3.SetColumnSpan(Me.dgResultadosDetalle, 5)
        Me.dgResultadosDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgResultadosDetalle.Location = New System.Drawing.Point(5, 324)
        Me.dgResultadosDetalle.MultiSelect = False
        Me.dgResultadosDetalle.Name = "dgResultadosDetalle"
        Me.dgResultadosDetalle.ReadOnly = True
        Me.dgResultadosDetalle.RowHeadersVisible = False
        Me.dgResultadosDetalle.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgResultadosDetalle.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgResultadosDetalle.ShowCellErrors = False
        Me.dgResultadosDetalle.ShowCellToolTips = False
        Me.dgResultadosDetalle.ShowEditingIcon = False
        Me.dgResultadosDetalle.ShowRowErrors = False
        Me.dgResultadosDetalle.Size = New System.Drawing.Size(821, 192)
        Me.dgResultadosDetalle.TabIndex = 101
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(837, 527)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TRADICIONAL"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.dtTradicionalFechaCorte, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.dgTradicionalFacturas, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.dgTradicionalDesgloce, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTradicionalCliente, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.dtTradicionalFechaFactura, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.rdTradicionalTelvarex, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.rdTradicionalCredito, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.txtTradicionalIDCliente, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtTradicionalObservaciones, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.chkTradicionalIncluirTodo, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.chkTradicionalFinDeMes, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtTradicionalCliente, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 9
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(831, 521)
        Me.TableLayoutPanel2.TabIndex = 1016
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label5, 5)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 319)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(821, 22)
        Me.Label5.TabIndex = 100
        Me.Label5.Text = "DESGLOCE"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label6, 5)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 118)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(821, 22)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "DETALLE DE FACTURAS"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(119, 22)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Fecha de Corte:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtTradicionalFechaCorte
        '
        Me.dtTradicionalFechaCorte.CustomFormat = "dd/mm/YYYY"
        Me.dtTradicionalFechaCorte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtTradicionalFechaCorte.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTradicionalFechaCorte.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtTradicionalFechaCorte.Location = New System.Drawing.Point(132, 27)
        Me.dtTradicionalFechaCorte.Name = "dtTradicionalFechaCorte"
        Me.dtTradicionalFechaCorte.Size = New System.Drawing.Size(167, 26)
        Me.dtTradicionalFechaCorte.TabIndex = 92
        Me.dtTradicionalFechaCorte.Value = New Date(2014, 5, 28, 0, 0, 0, 0)
        '
        'dgTradicionalFacturas
        '
        Me.dgTradicionalFacturas.AllowUserToAddRows = False
        Me.dgTradicionalFacturas.AllowUserToDeleteRows = False
        Me.dgTradicionalFacturas.AllowUserToResizeColumns = False
        Me.dgTradicionalFacturas.AllowUserToResizeRows = False
        Me.dgTradicionalFacturas.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgTradicionalFacturas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel2.SetColumnSpan(Me.dgTradicionalFacturas, 5)
        Me.dgTradicionalFacturas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgTradicionalFacturas.Location = New System.Drawing.Point(5, 145)
        Me.dgTradicionalFacturas.MultiSelect = False
        Me.dgTradicionalFacturas.Name = "dgTradicionalFacturas"
        Me.dgTradicionalFacturas.ReadOnly = True
        Me.dgTradicionalFacturas.RowHeadersVisible = False
        Me.dgTradicionalFacturas.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgTradicionalFacturas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTradicionalFacturas.ShowCellErrors = False
        Me.dgTradicionalFacturas.ShowCellToolTips = False
        Me.dgTradicionalFacturas.ShowEditingIcon = False
        Me.dgTradicionalFacturas.ShowRowErrors = False
        Me.dgTradicionalFacturas.Size = New System.Drawing.Size(821, 169)
        Me.dgTradicionalFacturas.TabIndex = 98
        '
        'dgTradicionalDesgloce
        '
        Me.dgTradicionalDesgloce.AllowUserToAddRows = False
        Me.dgTradicionalDesgloce.AllowUserToDeleteRows = False
        Me.dgTradicionalDesgloce.AllowUserToResizeColumns = False
        Me.dgTradicionalDesgloce.AllowUserToResizeRows = False
        Me.dgTradicionalDesgloce.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgTradicionalDesgloce.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel2.SetColumnSpan(Me.dgTradicionalDesgloce, 5)
        Me.dgTradicionalDesgloce.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgTradicionalDesgloce.Location = New System.Drawing.Point(5, 346)
        Me.dgTradicionalDesgloce.MultiSelect = False
        Me.dgTradicionalDesgloce.Name = "dgTradicionalDesgloce"
        Me.dgTradicionalDesgloce.ReadOnly = True
        Me.dgTradicionalDesgloce.RowHeadersVisible = False
        Me.dgTradicionalDesgloce.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgTradicionalDesgloce.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTradicionalDesgloce.ShowCellErrors = False
        Me.dgTradicionalDesgloce.ShowCellToolTips = False
        Me.dgTradicionalDesgloce.ShowEditingIcon = False
        Me.dgTradicionalDesgloce.ShowRowErrors = False
        Me.dgTradicionalDesgloce.Size = New System.Drawing.Size(821, 170)
        Me.dgTradicionalDesgloce.TabIndex = 101
        '
        'lblTradicionalCliente
        '
        Me.lblTradicionalCliente.AutoSize = True
        Me.lblTradicionalCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTradicionalCliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTradicionalCliente.Image = My.Resources.Resources.lupa
        Me.lblTradicionalCliente.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTradicionalCliente.Location = New System.Drawing.Point(5, 2)
        Me.lblTradicionalCliente.Name = "lblTradicionalCliente"
        Me.lblTradicionalCliente.Size = New System.Drawing.Size(119, 20)
        Me.lblTradicionalCliente.TabIndex = 102
        Me.lblTradicionalCliente.Text = "No Cliente:        "
        Me.lblTradicionalCliente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtTradicionalFechaFactura
        '
        Me.dtTradicionalFechaFactura.CustomFormat = "dd/mm/YYYY"
        Me.dtTradicionalFechaFactura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtTradicionalFechaFactura.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTradicionalFechaFactura.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtTradicionalFechaFactura.Location = New System.Drawing.Point(132, 51)
        Me.dtTradicionalFechaFactura.Name = "dtTradicionalFechaFactura"
        Me.dtTradicionalFechaFactura.Size = New System.Drawing.Size(167, 26)
        Me.dtTradicionalFechaFactura.TabIndex = 97
        Me.dtTradicionalFechaFactura.Value = New Date(2014, 5, 28, 0, 0, 0, 0)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 22)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Fecha de Factura:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 94)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(119, 22)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "Observaciones:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(119, 20)
        Me.Label10.TabIndex = 93
        Me.Label10.Text = "Tipo de Factura:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdTradicionalTelvarex
        '
        Me.rdTradicionalTelvarex.AutoSize = True
        Me.rdTradicionalTelvarex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdTradicionalTelvarex.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.rdTradicionalTelvarex.Location = New System.Drawing.Point(132, 75)
        Me.rdTradicionalTelvarex.Name = "rdTradicionalTelvarex"
        Me.rdTradicionalTelvarex.Size = New System.Drawing.Size(167, 14)
        Me.rdTradicionalTelvarex.TabIndex = 94
        Me.rdTradicionalTelvarex.TabStop = True
        Me.rdTradicionalTelvarex.Text = "Telvarex"
        Me.rdTradicionalTelvarex.UseVisualStyleBackColor = True
        '
        'rdTradicionalCredito
        '
        Me.rdTradicionalCredito.AutoSize = True
        Me.rdTradicionalCredito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdTradicionalCredito.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.rdTradicionalCredito.Location = New System.Drawing.Point(307, 75)
        Me.rdTradicionalCredito.Name = "rdTradicionalCredito"
        Me.rdTradicionalCredito.Size = New System.Drawing.Size(167, 14)
        Me.rdTradicionalCredito.TabIndex = 95
        Me.rdTradicionalCredito.TabStop = True
        Me.rdTradicionalCredito.Text = "Credito"
        Me.rdTradicionalCredito.UseVisualStyleBackColor = True
        '
        'txtTradicionalIDCliente
        '
        Me.txtTradicionalIDCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTradicionalIDCliente.Enabled = False
        Me.txtTradicionalIDCliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTradicionalIDCliente.Location = New System.Drawing.Point(132, 5)
        Me.txtTradicionalIDCliente.MaxLength = 50
        Me.txtTradicionalIDCliente.Name = "txtTradicionalIDCliente"
        Me.txtTradicionalIDCliente.Size = New System.Drawing.Size(167, 26)
        Me.txtTradicionalIDCliente.TabIndex = 104
        '
        'txtTradicionalObservaciones
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.txtTradicionalObservaciones, 4)
        Me.txtTradicionalObservaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTradicionalObservaciones.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTradicionalObservaciones.Location = New System.Drawing.Point(132, 97)
        Me.txtTradicionalObservaciones.MaxLength = 50
        Me.txtTradicionalObservaciones.Name = "txtTradicionalObservaciones"
        Me.txtTradicionalObservaciones.Size = New System.Drawing.Size(694, 26)
        Me.txtTradicionalObservaciones.TabIndex = 105
        '
        'chkTradicionalIncluirTodo
        '
        Me.chkTradicionalIncluirTodo.AutoSize = True
        Me.chkTradicionalIncluirTodo.BackColor = System.Drawing.Color.Transparent
        Me.chkTradicionalIncluirTodo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkTradicionalIncluirTodo.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTradicionalIncluirTodo.Location = New System.Drawing.Point(307, 51)
        Me.chkTradicionalIncluirTodo.Name = "chkTradicionalIncluirTodo"
        Me.chkTradicionalIncluirTodo.Size = New System.Drawing.Size(167, 16)
        Me.chkTradicionalIncluirTodo.TabIndex = 107
        Me.chkTradicionalIncluirTodo.Text = "Incluir Todo"
        Me.chkTradicionalIncluirTodo.UseVisualStyleBackColor = False
        '
        'chkTradicionalFinDeMes
        '
        Me.chkTradicionalFinDeMes.AutoSize = True
        Me.chkTradicionalFinDeMes.BackColor = System.Drawing.Color.Transparent
        Me.chkTradicionalFinDeMes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkTradicionalFinDeMes.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTradicionalFinDeMes.Location = New System.Drawing.Point(307, 27)
        Me.chkTradicionalFinDeMes.Name = "chkTradicionalFinDeMes"
        Me.chkTradicionalFinDeMes.Size = New System.Drawing.Size(167, 16)
        Me.chkTradicionalFinDeMes.TabIndex = 106
        Me.chkTradicionalFinDeMes.Text = "Fin de Mes"
        Me.chkTradicionalFinDeMes.UseVisualStyleBackColor = False
        '
        'txtTradicionalCliente
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.txtTradicionalCliente, 3)
        Me.txtTradicionalCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTradicionalCliente.Enabled = False
        Me.txtTradicionalCliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTradicionalCliente.Location = New System.Drawing.Point(307, 5)
        Me.txtTradicionalCliente.MaxLength = 50
        Me.txtTradicionalCliente.Name = "txtTradicionalCliente"
        Me.txtTradicionalCliente.Size = New System.Drawing.Size(519, 26)
        Me.txtTradicionalCliente.TabIndex = 108
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(837, 527)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "OTROS"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel4.ColumnCount = 5
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.1831!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.53521!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.lblOtrostotal, 4, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Label24, 0, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Label11, 0, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.dgOtrosConceptos, 0, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.lblOtrosCliente, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label18, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.txtOtrosNocliente, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.txtOtrosCliente, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblOtrosSucursal, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.dtOtrosFecha, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label16, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.txtOtrosTotalFactura, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label14, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.txtOtrosformaPago, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.txtOtrosCuentaPago, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label19, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label20, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.lblOtrosProducto, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.lblOtrosPreciosProductos, 3, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label23, 4, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.txtOtrosCantidad, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.txtOtrosProducto, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.txtOtrosPrecio, 3, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.txtOtrosImporte, 4, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label17, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.txtOtrosObservaciones, 3, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.cboOtrosSucursal, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.chkOtrosDosDecimales, 4, 3)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 10
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(831, 521)
        Me.TableLayoutPanel4.TabIndex = 1017
        '
        'lblOtrostotal
        '
        Me.lblOtrostotal.AutoSize = True
        Me.lblOtrostotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOtrostotal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtrostotal.Location = New System.Drawing.Point(654, 494)
        Me.lblOtrostotal.Name = "lblOtrostotal"
        Me.lblOtrostotal.Size = New System.Drawing.Size(172, 25)
        Me.lblOtrostotal.TabIndex = 126
        Me.lblOtrostotal.Text = "0.00"
        Me.lblOtrostotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label24, 4)
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(5, 494)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(641, 25)
        Me.Label24.TabIndex = 125
        Me.Label24.Text = "Sumatoria:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label11, 5)
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 191)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(821, 25)
        Me.Label11.TabIndex = 100
        Me.Label11.Text = "CONCEPTOS DE LA FACTURA"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgOtrosConceptos
        '
        Me.dgOtrosConceptos.AllowUserToAddRows = False
        Me.dgOtrosConceptos.AllowUserToDeleteRows = False
        Me.dgOtrosConceptos.AllowUserToResizeColumns = False
        Me.dgOtrosConceptos.AllowUserToResizeRows = False
        Me.dgOtrosConceptos.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgOtrosConceptos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel4.SetColumnSpan(Me.dgOtrosConceptos, 5)
        Me.dgOtrosConceptos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgOtrosConceptos.Location = New System.Drawing.Point(5, 221)
        Me.dgOtrosConceptos.MultiSelect = False
        Me.dgOtrosConceptos.Name = "dgOtrosConceptos"
        Me.dgOtrosConceptos.ReadOnly = True
        Me.dgOtrosConceptos.RowHeadersVisible = False
        Me.dgOtrosConceptos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgOtrosConceptos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgOtrosConceptos.ShowCellErrors = False
        Me.dgOtrosConceptos.ShowCellToolTips = False
        Me.dgOtrosConceptos.ShowEditingIcon = False
        Me.dgOtrosConceptos.ShowRowErrors = False
        Me.dgOtrosConceptos.Size = New System.Drawing.Size(821, 268)
        Me.dgOtrosConceptos.TabIndex = 101
        '
        'lblOtrosCliente
        '
        Me.lblOtrosCliente.AutoSize = True
        Me.lblOtrosCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOtrosCliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtrosCliente.Image = My.Resources.Resources.lupa
        Me.lblOtrosCliente.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOtrosCliente.Location = New System.Drawing.Point(5, 2)
        Me.lblOtrosCliente.Name = "lblOtrosCliente"
        Me.lblOtrosCliente.Size = New System.Drawing.Size(111, 25)
        Me.lblOtrosCliente.TabIndex = 102
        Me.lblOtrosCliente.Text = "No Cliente:        "
        Me.lblOtrosCliente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(5, 56)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(111, 25)
        Me.Label18.TabIndex = 93
        Me.Label18.Text = "Total Factura:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOtrosNocliente
        '
        Me.txtOtrosNocliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOtrosNocliente.Enabled = False
        Me.txtOtrosNocliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtrosNocliente.Location = New System.Drawing.Point(124, 5)
        Me.txtOtrosNocliente.MaxLength = 50
        Me.txtOtrosNocliente.Name = "txtOtrosNocliente"
        Me.txtOtrosNocliente.Size = New System.Drawing.Size(169, 26)
        Me.txtOtrosNocliente.TabIndex = 104
        '
        'txtOtrosCliente
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.txtOtrosCliente, 3)
        Me.txtOtrosCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOtrosCliente.Enabled = False
        Me.txtOtrosCliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtrosCliente.Location = New System.Drawing.Point(301, 5)
        Me.txtOtrosCliente.MaxLength = 50
        Me.txtOtrosCliente.Name = "txtOtrosCliente"
        Me.txtOtrosCliente.Size = New System.Drawing.Size(525, 26)
        Me.txtOtrosCliente.TabIndex = 108
        '
        'lblOtrosSucursal
        '
        Me.lblOtrosSucursal.AutoSize = True
        Me.lblOtrosSucursal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOtrosSucursal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtrosSucursal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOtrosSucursal.Location = New System.Drawing.Point(5, 29)
        Me.lblOtrosSucursal.Name = "lblOtrosSucursal"
        Me.lblOtrosSucursal.Size = New System.Drawing.Size(111, 25)
        Me.lblOtrosSucursal.TabIndex = 109
        Me.lblOtrosSucursal.Text = "Sucursal: "
        Me.lblOtrosSucursal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtOtrosFecha
        '
        Me.dtOtrosFecha.CustomFormat = "dd/mm/YYYY"
        Me.dtOtrosFecha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtOtrosFecha.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtOtrosFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtOtrosFecha.Location = New System.Drawing.Point(423, 86)
        Me.dtOtrosFecha.Name = "dtOtrosFecha"
        Me.dtOtrosFecha.Size = New System.Drawing.Size(223, 26)
        Me.dtOtrosFecha.TabIndex = 97
        Me.dtOtrosFecha.Value = New Date(2014, 5, 28, 0, 0, 0, 0)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(301, 83)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(114, 25)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Fecha de Factura:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOtrosTotalFactura
        '
        Me.txtOtrosTotalFactura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOtrosTotalFactura.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtrosTotalFactura.Location = New System.Drawing.Point(124, 59)
        Me.txtOtrosTotalFactura.MaxLength = 50
        Me.txtOtrosTotalFactura.Name = "txtOtrosTotalFactura"
        Me.txtOtrosTotalFactura.Size = New System.Drawing.Size(169, 26)
        Me.txtOtrosTotalFactura.TabIndex = 112
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(111, 25)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Forma de Pago:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOtrosformaPago
        '
        Me.txtOtrosformaPago.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOtrosformaPago.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtrosformaPago.Location = New System.Drawing.Point(124, 86)
        Me.txtOtrosformaPago.MaxLength = 50
        Me.txtOtrosformaPago.Name = "txtOtrosformaPago"
        Me.txtOtrosformaPago.Size = New System.Drawing.Size(169, 26)
        Me.txtOtrosformaPago.TabIndex = 113
        '
        'txtOtrosCuentaPago
        '
        Me.txtOtrosCuentaPago.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOtrosCuentaPago.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtrosCuentaPago.Location = New System.Drawing.Point(124, 113)
        Me.txtOtrosCuentaPago.MaxLength = 50
        Me.txtOtrosCuentaPago.Name = "txtOtrosCuentaPago"
        Me.txtOtrosCuentaPago.Size = New System.Drawing.Size(169, 26)
        Me.txtOtrosCuentaPago.TabIndex = 114
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 110)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(111, 25)
        Me.Label19.TabIndex = 115
        Me.Label19.Text = "Cuenta de Pago:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(2, 137)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(117, 25)
        Me.Label20.TabIndex = 116
        Me.Label20.Text = "Cantidad"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOtrosProducto
        '
        Me.lblOtrosProducto.AutoSize = True
        Me.lblOtrosProducto.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel4.SetColumnSpan(Me.lblOtrosProducto, 2)
        Me.lblOtrosProducto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOtrosProducto.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtrosProducto.Image = My.Resources.Resources.lupa
        Me.lblOtrosProducto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOtrosProducto.Location = New System.Drawing.Point(121, 137)
        Me.lblOtrosProducto.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOtrosProducto.Name = "lblOtrosProducto"
        Me.lblOtrosProducto.Size = New System.Drawing.Size(297, 25)
        Me.lblOtrosProducto.TabIndex = 117
        Me.lblOtrosProducto.Text = "Producto"
        Me.lblOtrosProducto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOtrosPreciosProductos
        '
        Me.lblOtrosPreciosProductos.AutoSize = True
        Me.lblOtrosPreciosProductos.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblOtrosPreciosProductos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOtrosPreciosProductos.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtrosPreciosProductos.Image = My.Resources.Resources.precio1
        Me.lblOtrosPreciosProductos.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblOtrosPreciosProductos.Location = New System.Drawing.Point(420, 137)
        Me.lblOtrosPreciosProductos.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOtrosPreciosProductos.Name = "lblOtrosPreciosProductos"
        Me.lblOtrosPreciosProductos.Size = New System.Drawing.Size(229, 25)
        Me.lblOtrosPreciosProductos.TabIndex = 118
        Me.lblOtrosPreciosProductos.Text = "Precio Unitario"
        Me.lblOtrosPreciosProductos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(651, 137)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(178, 25)
        Me.Label23.TabIndex = 119
        Me.Label23.Text = "Importe"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtOtrosCantidad
        '
        Me.txtOtrosCantidad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOtrosCantidad.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtrosCantidad.Location = New System.Drawing.Point(5, 167)
        Me.txtOtrosCantidad.MaxLength = 50
        Me.txtOtrosCantidad.Name = "txtOtrosCantidad"
        Me.txtOtrosCantidad.Size = New System.Drawing.Size(111, 26)
        Me.txtOtrosCantidad.TabIndex = 120
        '
        'txtOtrosProducto
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.txtOtrosProducto, 2)
        Me.txtOtrosProducto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOtrosProducto.Enabled = False
        Me.txtOtrosProducto.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtrosProducto.Location = New System.Drawing.Point(124, 167)
        Me.txtOtrosProducto.MaxLength = 50
        Me.txtOtrosProducto.Name = "txtOtrosProducto"
        Me.txtOtrosProducto.Size = New System.Drawing.Size(291, 26)
        Me.txtOtrosProducto.TabIndex = 121
        '
        'txtOtrosPrecio
        '
        Me.txtOtrosPrecio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOtrosPrecio.Enabled = False
        Me.txtOtrosPrecio.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtrosPrecio.Location = New System.Drawing.Point(423, 167)
        Me.txtOtrosPrecio.MaxLength = 50
        Me.txtOtrosPrecio.Name = "txtOtrosPrecio"
        Me.txtOtrosPrecio.Size = New System.Drawing.Size(223, 26)
        Me.txtOtrosPrecio.TabIndex = 123
        '
        'txtOtrosImporte
        '
        Me.txtOtrosImporte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOtrosImporte.Enabled = False
        Me.txtOtrosImporte.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtrosImporte.Location = New System.Drawing.Point(654, 167)
        Me.txtOtrosImporte.MaxLength = 50
        Me.txtOtrosImporte.Name = "txtOtrosImporte"
        Me.txtOtrosImporte.Size = New System.Drawing.Size(172, 26)
        Me.txtOtrosImporte.TabIndex = 124
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(301, 110)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(114, 25)
        Me.Label17.TabIndex = 103
        Me.Label17.Text = "Observaciones:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOtrosObservaciones
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.txtOtrosObservaciones, 2)
        Me.txtOtrosObservaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOtrosObservaciones.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtrosObservaciones.Location = New System.Drawing.Point(423, 113)
        Me.txtOtrosObservaciones.MaxLength = 4000
        Me.txtOtrosObservaciones.Name = "txtOtrosObservaciones"
        Me.txtOtrosObservaciones.Size = New System.Drawing.Size(403, 26)
        Me.txtOtrosObservaciones.TabIndex = 105
        '
        'cboOtrosSucursal
        '
        Me.cboOtrosSucursal.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOtrosSucursal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboOtrosSucursal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TableLayoutPanel4.SetColumnSpan(Me.cboOtrosSucursal, 4)
        Me.cboOtrosSucursal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOtrosSucursal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboOtrosSucursal.FormattingEnabled = True
        Me.cboOtrosSucursal.Location = New System.Drawing.Point(121, 29)
        Me.cboOtrosSucursal.Margin = New System.Windows.Forms.Padding(0)
        Me.cboOtrosSucursal.Name = "cboOtrosSucursal"
        Me.cboOtrosSucursal.Size = New System.Drawing.Size(708, 28)
        Me.cboOtrosSucursal.TabIndex = 129
        '
        'chkOtrosDosDecimales
        '
        Me.chkOtrosDosDecimales.AutoSize = True
        Me.chkOtrosDosDecimales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkOtrosDosDecimales.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkOtrosDosDecimales.Location = New System.Drawing.Point(654, 86)
        Me.chkOtrosDosDecimales.Name = "chkOtrosDosDecimales"
        Me.chkOtrosDosDecimales.Size = New System.Drawing.Size(172, 19)
        Me.chkOtrosDosDecimales.TabIndex = 130
        Me.chkOtrosDosDecimales.Text = "Factura 2 Decimales"
        Me.chkOtrosDosDecimales.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(837, 527)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "VALES A CREDITO"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.1831!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.53521!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.dtVCFinal, 4, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label15, 3, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.lblVCtotal, 4, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.Label21, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.dgVCFacturas, 0, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.Label22, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label25, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.txtVCNoCliente, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.txtVCNombreCliente, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label26, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.dtVCInicial, 4, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label27, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.txtVCRFC, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.cboVCSucursal, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label13, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label28, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label29, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label30, 2, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.LBLVCLETRAFOLIO, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.LBLVCNOFACTURA, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.LBLVCCLIENTE, 3, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.LBLVCRFC, 3, 4)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 10
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(831, 521)
        Me.TableLayoutPanel5.TabIndex = 1018
        '
        'dtVCFinal
        '
        Me.dtVCFinal.CustomFormat = "dd/mm/YYYY"
        Me.dtVCFinal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtVCFinal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVCFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtVCFinal.Location = New System.Drawing.Point(654, 59)
        Me.dtVCFinal.Name = "dtVCFinal"
        Me.dtVCFinal.Size = New System.Drawing.Size(172, 26)
        Me.dtVCFinal.TabIndex = 131
        Me.dtVCFinal.Value = New Date(2014, 5, 28, 0, 0, 0, 0)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(423, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(223, 25)
        Me.Label15.TabIndex = 130
        Me.Label15.Text = "Fecha Final:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVCtotal
        '
        Me.lblVCtotal.AutoSize = True
        Me.lblVCtotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVCtotal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVCtotal.Location = New System.Drawing.Point(654, 494)
        Me.lblVCtotal.Name = "lblVCtotal"
        Me.lblVCtotal.Size = New System.Drawing.Size(172, 25)
        Me.lblVCtotal.TabIndex = 126
        Me.lblVCtotal.Text = "0.00"
        Me.lblVCtotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel5.SetColumnSpan(Me.Label21, 5)
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 137)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(821, 25)
        Me.Label21.TabIndex = 100
        Me.Label21.Text = "FACTURAS VALES EMITIDAS"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgVCFacturas
        '
        Me.dgVCFacturas.AllowUserToAddRows = False
        Me.dgVCFacturas.AllowUserToDeleteRows = False
        Me.dgVCFacturas.AllowUserToResizeColumns = False
        Me.dgVCFacturas.AllowUserToResizeRows = False
        Me.dgVCFacturas.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgVCFacturas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel5.SetColumnSpan(Me.dgVCFacturas, 5)
        Me.dgVCFacturas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgVCFacturas.Location = New System.Drawing.Point(5, 167)
        Me.dgVCFacturas.MultiSelect = False
        Me.dgVCFacturas.Name = "dgVCFacturas"
        Me.dgVCFacturas.ReadOnly = True
        Me.dgVCFacturas.RowHeadersVisible = False
        Me.dgVCFacturas.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TableLayoutPanel5.SetRowSpan(Me.dgVCFacturas, 3)
        Me.dgVCFacturas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgVCFacturas.ShowCellErrors = False
        Me.dgVCFacturas.ShowCellToolTips = False
        Me.dgVCFacturas.ShowEditingIcon = False
        Me.dgVCFacturas.ShowRowErrors = False
        Me.dgVCFacturas.Size = New System.Drawing.Size(821, 322)
        Me.dgVCFacturas.TabIndex = 101
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Image = My.Resources.Resources.lupa
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label22.Location = New System.Drawing.Point(5, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(109, 25)
        Me.Label22.TabIndex = 102
        Me.Label22.Text = "No Cliente:        "
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(5, 29)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(109, 25)
        Me.Label25.TabIndex = 93
        Me.Label25.Text = "RFC:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVCNoCliente
        '
        Me.txtVCNoCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtVCNoCliente.Enabled = False
        Me.txtVCNoCliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVCNoCliente.Location = New System.Drawing.Point(122, 5)
        Me.txtVCNoCliente.MaxLength = 50
        Me.txtVCNoCliente.Name = "txtVCNoCliente"
        Me.txtVCNoCliente.Size = New System.Drawing.Size(170, 26)
        Me.txtVCNoCliente.TabIndex = 104
        '
        'txtVCNombreCliente
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.txtVCNombreCliente, 3)
        Me.txtVCNombreCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtVCNombreCliente.Enabled = False
        Me.txtVCNombreCliente.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVCNombreCliente.Location = New System.Drawing.Point(300, 5)
        Me.txtVCNombreCliente.MaxLength = 50
        Me.txtVCNombreCliente.Name = "txtVCNombreCliente"
        Me.txtVCNombreCliente.Size = New System.Drawing.Size(526, 26)
        Me.txtVCNombreCliente.TabIndex = 108
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label26.Location = New System.Drawing.Point(5, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(109, 25)
        Me.Label26.TabIndex = 109
        Me.Label26.Text = "Sucursal: "
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtVCInicial
        '
        Me.dtVCInicial.CustomFormat = "dd/mm/YYYY"
        Me.dtVCInicial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtVCInicial.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVCInicial.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtVCInicial.Location = New System.Drawing.Point(654, 32)
        Me.dtVCInicial.Name = "dtVCInicial"
        Me.dtVCInicial.Size = New System.Drawing.Size(172, 26)
        Me.dtVCInicial.TabIndex = 97
        Me.dtVCInicial.Value = New Date(2014, 5, 28, 0, 0, 0, 0)
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(423, 29)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(223, 25)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "Fecha inicial:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVCRFC
        '
        Me.txtVCRFC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtVCRFC.Enabled = False
        Me.txtVCRFC.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVCRFC.Location = New System.Drawing.Point(122, 32)
        Me.txtVCRFC.MaxLength = 50
        Me.txtVCRFC.Name = "txtVCRFC"
        Me.txtVCRFC.Size = New System.Drawing.Size(170, 26)
        Me.txtVCRFC.TabIndex = 112
        '
        'cboVCSucursal
        '
        Me.cboVCSucursal.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboVCSucursal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboVCSucursal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TableLayoutPanel5.SetColumnSpan(Me.cboVCSucursal, 2)
        Me.cboVCSucursal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVCSucursal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboVCSucursal.FormattingEnabled = True
        Me.cboVCSucursal.Location = New System.Drawing.Point(119, 56)
        Me.cboVCSucursal.Margin = New System.Windows.Forms.Padding(0)
        Me.cboVCSucursal.Name = "cboVCSucursal"
        Me.cboVCSucursal.Size = New System.Drawing.Size(299, 28)
        Me.cboVCSucursal.TabIndex = 129
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 25)
        Me.Label13.TabIndex = 132
        Me.Label13.Text = "LF:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(5, 110)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(109, 25)
        Me.Label28.TabIndex = 133
        Me.Label28.Text = "NO FACTURA:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(300, 83)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(115, 25)
        Me.Label29.TabIndex = 134
        Me.Label29.Text = "CLIENTE:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(300, 110)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(115, 25)
        Me.Label30.TabIndex = 135
        Me.Label30.Text = "RFC:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLVCLETRAFOLIO
        '
        Me.LBLVCLETRAFOLIO.AutoSize = True
        Me.LBLVCLETRAFOLIO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLVCLETRAFOLIO.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLVCLETRAFOLIO.Location = New System.Drawing.Point(122, 83)
        Me.LBLVCLETRAFOLIO.Name = "LBLVCLETRAFOLIO"
        Me.LBLVCLETRAFOLIO.Size = New System.Drawing.Size(170, 25)
        Me.LBLVCLETRAFOLIO.TabIndex = 136
        Me.LBLVCLETRAFOLIO.Text = "RFC:"
        Me.LBLVCLETRAFOLIO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLVCNOFACTURA
        '
        Me.LBLVCNOFACTURA.AutoSize = True
        Me.LBLVCNOFACTURA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLVCNOFACTURA.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLVCNOFACTURA.Location = New System.Drawing.Point(122, 110)
        Me.LBLVCNOFACTURA.Name = "LBLVCNOFACTURA"
        Me.LBLVCNOFACTURA.Size = New System.Drawing.Size(170, 25)
        Me.LBLVCNOFACTURA.TabIndex = 137
        Me.LBLVCNOFACTURA.Text = "RFC:"
        Me.LBLVCNOFACTURA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLVCCLIENTE
        '
        Me.LBLVCCLIENTE.AutoSize = True
        Me.TableLayoutPanel5.SetColumnSpan(Me.LBLVCCLIENTE, 2)
        Me.LBLVCCLIENTE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLVCCLIENTE.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLVCCLIENTE.Location = New System.Drawing.Point(423, 83)
        Me.LBLVCCLIENTE.Name = "LBLVCCLIENTE"
        Me.LBLVCCLIENTE.Size = New System.Drawing.Size(403, 25)
        Me.LBLVCCLIENTE.TabIndex = 138
        Me.LBLVCCLIENTE.Text = "RFC:"
        Me.LBLVCCLIENTE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBLVCRFC
        '
        Me.LBLVCRFC.AutoSize = True
        Me.LBLVCRFC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLVCRFC.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLVCRFC.Location = New System.Drawing.Point(423, 110)
        Me.LBLVCRFC.Name = "LBLVCRFC"
        Me.LBLVCRFC.Size = New System.Drawing.Size(223, 25)
        Me.LBLVCRFC.TabIndex = 139
        Me.LBLVCRFC.Text = "RFC:"
        Me.LBLVCRFC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel6)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(837, 527)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "MARINO"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel6.ColumnCount = 5
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label32, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.dgResultadosMarino, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.Label34, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label36, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.txtIDCliente_Marino, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.txtComentariosMarino, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.txtNombreClienteMarino, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.lblTotalMarino, 4, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.Label33, 3, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.Label31, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.cboMarinoSucursal, 1, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 6
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(837, 527)
        Me.TableLayoutPanel6.TabIndex = 1017
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel6.SetColumnSpan(Me.Label32, 5)
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(5, 74)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(827, 22)
        Me.Label32.TabIndex = 99
        Me.Label32.Text = "NOTAS PENDIENTES POR FACTURAR"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgResultadosMarino
        '
        Me.dgResultadosMarino.AllowUserToAddRows = False
        Me.dgResultadosMarino.AllowUserToDeleteRows = False
        Me.dgResultadosMarino.AllowUserToResizeColumns = False
        Me.dgResultadosMarino.AllowUserToResizeRows = False
        Me.dgResultadosMarino.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgResultadosMarino.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel6.SetColumnSpan(Me.dgResultadosMarino, 5)
        Me.dgResultadosMarino.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgResultadosMarino.Location = New System.Drawing.Point(5, 101)
        Me.dgResultadosMarino.MultiSelect = False
        Me.dgResultadosMarino.Name = "dgResultadosMarino"
        Me.dgResultadosMarino.ReadOnly = True
        Me.dgResultadosMarino.RowHeadersVisible = False
        Me.dgResultadosMarino.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgResultadosMarino.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgResultadosMarino.ShowCellErrors = False
        Me.dgResultadosMarino.ShowCellToolTips = False
        Me.dgResultadosMarino.ShowEditingIcon = False
        Me.dgResultadosMarino.ShowRowErrors = False
        Me.dgResultadosMarino.Size = New System.Drawing.Size(827, 397)
        Me.dgResultadosMarino.TabIndex = 98
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Image = My.Resources.Resources.lupa
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label34.Location = New System.Drawing.Point(5, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(109, 22)
        Me.Label34.TabIndex = 102
        Me.Label34.Text = "No Cliente:        "
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(5, 50)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(109, 22)
        Me.Label36.TabIndex = 103
        Me.Label36.Text = "Observaciones:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIDCliente_Marino
        '
        Me.txtIDCliente_Marino.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIDCliente_Marino.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIDCliente_Marino.Location = New System.Drawing.Point(122, 5)
        Me.txtIDCliente_Marino.MaxLength = 8
        Me.txtIDCliente_Marino.Name = "txtIDCliente_Marino"
        Me.txtIDCliente_Marino.Size = New System.Drawing.Size(171, 26)
        Me.txtIDCliente_Marino.TabIndex = 104
        '
        'txtComentariosMarino
        '
        Me.txtComentariosMarino.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel6.SetColumnSpan(Me.txtComentariosMarino, 4)
        Me.txtComentariosMarino.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComentariosMarino.Location = New System.Drawing.Point(122, 53)
        Me.txtComentariosMarino.MaxLength = 5000
        Me.txtComentariosMarino.Name = "txtComentariosMarino"
        Me.txtComentariosMarino.Size = New System.Drawing.Size(710, 26)
        Me.txtComentariosMarino.TabIndex = 105
        '
        'txtNombreClienteMarino
        '
        Me.txtNombreClienteMarino.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel6.SetColumnSpan(Me.txtNombreClienteMarino, 3)
        Me.txtNombreClienteMarino.Enabled = False
        Me.txtNombreClienteMarino.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreClienteMarino.Location = New System.Drawing.Point(301, 5)
        Me.txtNombreClienteMarino.MaxLength = 50
        Me.txtNombreClienteMarino.Name = "txtNombreClienteMarino"
        Me.txtNombreClienteMarino.Size = New System.Drawing.Size(531, 26)
        Me.txtNombreClienteMarino.TabIndex = 108
        '
        'lblTotalMarino
        '
        Me.lblTotalMarino.AutoSize = True
        Me.lblTotalMarino.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTotalMarino.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalMarino.Location = New System.Drawing.Point(659, 503)
        Me.lblTotalMarino.Name = "lblTotalMarino"
        Me.lblTotalMarino.Size = New System.Drawing.Size(173, 22)
        Me.lblTotalMarino.TabIndex = 109
        Me.lblTotalMarino.Text = "0.00"
        Me.lblTotalMarino.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(480, 503)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(171, 22)
        Me.Label33.TabIndex = 110
        Me.Label33.Text = "Total:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(5, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(109, 22)
        Me.Label31.TabIndex = 111
        Me.Label31.Text = "Sucursal:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboMarinoSucursal
        '
        Me.cboMarinoSucursal.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboMarinoSucursal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboMarinoSucursal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TableLayoutPanel6.SetColumnSpan(Me.cboMarinoSucursal, 3)
        Me.cboMarinoSucursal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMarinoSucursal.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboMarinoSucursal.FormattingEnabled = True
        Me.cboMarinoSucursal.Location = New System.Drawing.Point(119, 26)
        Me.cboMarinoSucursal.Margin = New System.Windows.Forms.Padding(0)
        Me.cboMarinoSucursal.Name = "cboMarinoSucursal"
        Me.cboMarinoSucursal.Size = New System.Drawing.Size(535, 28)
        Me.cboMarinoSucursal.TabIndex = 130
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 228.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEstacion, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cboEstacion, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.chkImpresion, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(851, 583)
        Me.TableLayoutPanel1.TabIndex = 1018
        '
        'lblEstacion
        '
        Me.lblEstacion.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEstacion.AutoSize = True
        Me.lblEstacion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblEstacion.Location = New System.Drawing.Point(0, 1)
        Me.lblEstacion.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEstacion.Name = "lblEstacion"
        Me.lblEstacion.Size = New System.Drawing.Size(67, 20)
        Me.lblEstacion.TabIndex = 1018
        Me.lblEstacion.Text = "Estación:"
        '
        'cboEstacion
        '
        Me.cboEstacion.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboEstacion.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboEstacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboEstacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstacion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboEstacion.FormattingEnabled = True
        Me.cboEstacion.Location = New System.Drawing.Point(67, 0)
        Me.cboEstacion.Margin = New System.Windows.Forms.Padding(0)
        Me.cboEstacion.Name = "cboEstacion"
        Me.cboEstacion.Size = New System.Drawing.Size(556, 28)
        Me.cboEstacion.TabIndex = 1019
        '
        'chkImpresion
        '
        Me.chkImpresion.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.chkImpresion.AutoSize = True
        Me.chkImpresion.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkImpresion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkImpresion.Location = New System.Drawing.Point(661, 3)
        Me.chkImpresion.Name = "chkImpresion"
        Me.chkImpresion.Size = New System.Drawing.Size(187, 16)
        Me.chkImpresion.TabIndex = 1020
        Me.chkImpresion.Text = "Imprimir Original y Copia"
        Me.chkImpresion.UseVisualStyleBackColor = True
        '
        'ctrFacturacionCreditos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ctrFacturacionCreditos"
        Me.Size = New System.Drawing.Size(851, 583)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.dgResultadosFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgResultadosDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.dgTradicionalFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTradicionalDesgloce, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.dgOtrosConceptos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.dgVCFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.dgResultadosMarino, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
