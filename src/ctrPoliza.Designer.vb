<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrPoliza
    Inherits System.Windows.Forms.UserControl

    'UserControl1 reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblEstacion = New System.Windows.Forms.Label()
        Me.lblTipopoliza = New System.Windows.Forms.Label()
        Me.lblFecha = New System.Windows.Forms.Label()
        Me.cboEstacionesPoliza = New System.Windows.Forms.ComboBox()
        Me.dtFecha = New System.Windows.Forms.DateTimePicker()
        Me.lblCuenta = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmdAgregar = New System.Windows.Forms.Button()
        Me.txtCuenta = New System.Windows.Forms.TextBox()
        Me.txtDescripcion = New System.Windows.Forms.TextBox()
        Me.txtIDCuenta = New System.Windows.Forms.TextBox()
        Me.txtReferencia = New System.Windows.Forms.TextBox()
        Me.txtDebe = New System.Windows.Forms.TextBox()
        Me.txtHaber = New System.Windows.Forms.TextBox()
        Me.cmdAyuda = New System.Windows.Forms.Button()
        Me.dgResultados = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSumaDebe = New System.Windows.Forms.TextBox()
        Me.txtSumaHaber = New System.Windows.Forms.TextBox()
        Me.rdVentaPiso = New System.Windows.Forms.RadioButton()
        Me.rdVentaVales = New System.Windows.Forms.RadioButton()
        Me.txtDiferencia = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblPolizaTransmitida = New System.Windows.Forms.Label()
        Me.lblVentaRegistrada = New System.Windows.Forms.Label()
        Me.Procesando = New System.ComponentModel.BackgroundWorker()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgResultados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblEstacion, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTipopoliza, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFecha, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cboEstacionesPoliza, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.dtFecha, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCuenta, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdAgregar, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCuenta, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDescripcion, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIDCuenta, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtReferencia, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDebe, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtHaber, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdAyuda, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.dgResultados, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSumaDebe, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSumaHaber, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.rdVentaPiso, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.rdVentaVales, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDiferencia, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPolizaTransmitida, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVentaRegistrada, 4, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(738, 470)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblEstacion
        '
        Me.lblEstacion.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEstacion.AutoSize = True
        Me.lblEstacion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblEstacion.Location = New System.Drawing.Point(34, 2)
        Me.lblEstacion.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEstacion.Name = "lblEstacion"
        Me.lblEstacion.Size = New System.Drawing.Size(67, 20)
        Me.lblEstacion.TabIndex = 2
        Me.lblEstacion.Text = "Estación:"
        '
        'lblTipopoliza
        '
        Me.lblTipopoliza.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTipopoliza.AutoSize = True
        Me.lblTipopoliza.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTipopoliza.Location = New System.Drawing.Point(18, 27)
        Me.lblTipopoliza.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTipopoliza.Name = "lblTipopoliza"
        Me.lblTipopoliza.Size = New System.Drawing.Size(83, 20)
        Me.lblTipopoliza.TabIndex = 3
        Me.lblTipopoliza.Text = "Tipo Poliza:"
        '
        'lblFecha
        '
        Me.lblFecha.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFecha.AutoSize = True
        Me.lblFecha.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblFecha.Location = New System.Drawing.Point(51, 52)
        Me.lblFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(50, 20)
        Me.lblFecha.TabIndex = 4
        Me.lblFecha.Text = "Fecha:"
        '
        'cboEstacionesPoliza
        '
        Me.cboEstacionesPoliza.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboEstacionesPoliza.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TableLayoutPanel1.SetColumnSpan(Me.cboEstacionesPoliza, 3)
        Me.cboEstacionesPoliza.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboEstacionesPoliza.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstacionesPoliza.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboEstacionesPoliza.FormattingEnabled = True
        Me.cboEstacionesPoliza.Location = New System.Drawing.Point(101, 0)
        Me.cboEstacionesPoliza.Margin = New System.Windows.Forms.Padding(0)
        Me.cboEstacionesPoliza.Name = "cboEstacionesPoliza"
        Me.cboEstacionesPoliza.Size = New System.Drawing.Size(355, 28)
        Me.cboEstacionesPoliza.TabIndex = 1
        '
        'dtFecha
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.dtFecha, 2)
        Me.dtFecha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtFecha.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.dtFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFecha.Location = New System.Drawing.Point(101, 50)
        Me.dtFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.dtFecha.Name = "dtFecha"
        Me.dtFecha.Size = New System.Drawing.Size(262, 26)
        Me.dtFecha.TabIndex = 4
        '
        'lblCuenta
        '
        Me.lblCuenta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCuenta.AutoSize = True
        Me.lblCuenta.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblCuenta.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCuenta.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblCuenta.Location = New System.Drawing.Point(0, 75)
        Me.lblCuenta.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCuenta.Name = "lblCuenta"
        Me.lblCuenta.Size = New System.Drawing.Size(101, 25)
        Me.lblCuenta.TabIndex = 9
        Me.lblCuenta.Text = "Cuenta"
        Me.lblCuenta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(194, 75)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 25)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Descripción"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(363, 75)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 25)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Referencia"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label4.Location = New System.Drawing.Point(456, 75)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 25)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Debe"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label5.Location = New System.Drawing.Point(549, 75)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 25)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Haber"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdAgregar
        '
        Me.cmdAgregar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdAgregar.Location = New System.Drawing.Point(642, 75)
        Me.cmdAgregar.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdAgregar.Name = "cmdAgregar"
        Me.TableLayoutPanel1.SetRowSpan(Me.cmdAgregar, 2)
        Me.cmdAgregar.Size = New System.Drawing.Size(96, 50)
        Me.cmdAgregar.TabIndex = 10
        Me.cmdAgregar.Text = "Agregar"
        Me.cmdAgregar.UseVisualStyleBackColor = True
        '
        'txtCuenta
        '
        Me.txtCuenta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCuenta.Enabled = False
        Me.txtCuenta.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtCuenta.Location = New System.Drawing.Point(1, 101)
        Me.txtCuenta.Margin = New System.Windows.Forms.Padding(1)
        Me.txtCuenta.Name = "txtCuenta"
        Me.txtCuenta.Size = New System.Drawing.Size(99, 26)
        Me.txtCuenta.TabIndex = 16
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescripcion.Enabled = False
        Me.txtDescripcion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtDescripcion.Location = New System.Drawing.Point(195, 101)
        Me.txtDescripcion.Margin = New System.Windows.Forms.Padding(1)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(167, 26)
        Me.txtDescripcion.TabIndex = 17
        '
        'txtIDCuenta
        '
        Me.txtIDCuenta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIDCuenta.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtIDCuenta.Location = New System.Drawing.Point(102, 101)
        Me.txtIDCuenta.Margin = New System.Windows.Forms.Padding(1)
        Me.txtIDCuenta.Name = "txtIDCuenta"
        Me.txtIDCuenta.Size = New System.Drawing.Size(91, 26)
        Me.txtIDCuenta.TabIndex = 6
        Me.txtIDCuenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtReferencia
        '
        Me.txtReferencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtReferencia.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtReferencia.Location = New System.Drawing.Point(364, 101)
        Me.txtReferencia.Margin = New System.Windows.Forms.Padding(1)
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(91, 26)
        Me.txtReferencia.TabIndex = 7
        '
        'txtDebe
        '
        Me.txtDebe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDebe.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtDebe.Location = New System.Drawing.Point(457, 101)
        Me.txtDebe.Margin = New System.Windows.Forms.Padding(1)
        Me.txtDebe.Name = "txtDebe"
        Me.txtDebe.Size = New System.Drawing.Size(91, 26)
        Me.txtDebe.TabIndex = 8
        Me.txtDebe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHaber
        '
        Me.txtHaber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHaber.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtHaber.Location = New System.Drawing.Point(550, 101)
        Me.txtHaber.Margin = New System.Windows.Forms.Padding(1)
        Me.txtHaber.Name = "txtHaber"
        Me.txtHaber.Size = New System.Drawing.Size(91, 26)
        Me.txtHaber.TabIndex = 9
        Me.txtHaber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdAyuda
        '
        Me.cmdAyuda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdAyuda.Location = New System.Drawing.Point(101, 75)
        Me.cmdAyuda.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdAyuda.Name = "cmdAyuda"
        Me.cmdAyuda.Size = New System.Drawing.Size(93, 25)
        Me.cmdAyuda.TabIndex = 5
        Me.cmdAyuda.Text = "?"
        Me.cmdAyuda.UseVisualStyleBackColor = True
        '
        'dgResultados
        '
        Me.dgResultados.AllowUserToAddRows = False
        Me.dgResultados.AllowUserToDeleteRows = False
        Me.dgResultados.AllowUserToResizeColumns = False
        Me.dgResultados.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgResultados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgResultados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgResultados, 7)
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgResultados.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgResultados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgResultados.Location = New System.Drawing.Point(0, 125)
        Me.dgResultados.Margin = New System.Windows.Forms.Padding(0)
        Me.dgResultados.Name = "dgResultados"
        Me.dgResultados.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgResultados.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgResultados.RowHeadersVisible = False
        Me.dgResultados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgResultados.Size = New System.Drawing.Size(738, 320)
        Me.dgResultados.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(369, 447)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 20)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Suma Debe:"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(590, 445)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 25)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Suma Haber:"
        '
        'txtSumaDebe
        '
        Me.txtSumaDebe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSumaDebe.Enabled = False
        Me.txtSumaDebe.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtSumaDebe.Location = New System.Drawing.Point(459, 448)
        Me.txtSumaDebe.Name = "txtSumaDebe"
        Me.txtSumaDebe.Size = New System.Drawing.Size(87, 26)
        Me.txtSumaDebe.TabIndex = 26
        Me.txtSumaDebe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSumaHaber
        '
        Me.txtSumaHaber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSumaHaber.Enabled = False
        Me.txtSumaHaber.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtSumaHaber.Location = New System.Drawing.Point(645, 448)
        Me.txtSumaHaber.Name = "txtSumaHaber"
        Me.txtSumaHaber.Size = New System.Drawing.Size(90, 26)
        Me.txtSumaHaber.TabIndex = 27
        Me.txtSumaHaber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdVentaPiso
        '
        Me.rdVentaPiso.AutoSize = True
        Me.rdVentaPiso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdVentaPiso.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.rdVentaPiso.Location = New System.Drawing.Point(104, 28)
        Me.rdVentaPiso.Name = "rdVentaPiso"
        Me.rdVentaPiso.Size = New System.Drawing.Size(87, 19)
        Me.rdVentaPiso.TabIndex = 2
        Me.rdVentaPiso.TabStop = True
        Me.rdVentaPiso.Text = "Venta Piso"
        Me.rdVentaPiso.UseVisualStyleBackColor = True
        '
        'rdVentaVales
        '
        Me.rdVentaVales.AutoSize = True
        Me.rdVentaVales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdVentaVales.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.rdVentaVales.Location = New System.Drawing.Point(197, 28)
        Me.rdVentaVales.Name = "rdVentaVales"
        Me.rdVentaVales.Size = New System.Drawing.Size(163, 19)
        Me.rdVentaVales.TabIndex = 3
        Me.rdVentaVales.TabStop = True
        Me.rdVentaVales.Text = "Venta Vales"
        Me.rdVentaVales.UseVisualStyleBackColor = True
        '
        'txtDiferencia
        '
        Me.txtDiferencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDiferencia.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtDiferencia.Location = New System.Drawing.Point(197, 448)
        Me.txtDiferencia.Name = "txtDiferencia"
        Me.txtDiferencia.ReadOnly = True
        Me.txtDiferencia.Size = New System.Drawing.Size(163, 26)
        Me.txtDiferencia.TabIndex = 30
        Me.txtDiferencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(104, 445)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 25)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Diferencia:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPolizaTransmitida
        '
        Me.lblPolizaTransmitida.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblPolizaTransmitida, 3)
        Me.lblPolizaTransmitida.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPolizaTransmitida.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPolizaTransmitida.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.lblPolizaTransmitida.Location = New System.Drawing.Point(459, 25)
        Me.lblPolizaTransmitida.Name = "lblPolizaTransmitida"
        Me.lblPolizaTransmitida.Size = New System.Drawing.Size(276, 25)
        Me.lblPolizaTransmitida.TabIndex = 32
        Me.lblPolizaTransmitida.Text = "Poliza Transmitida!"
        Me.lblPolizaTransmitida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVentaRegistrada
        '
        Me.lblVentaRegistrada.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblVentaRegistrada, 3)
        Me.lblVentaRegistrada.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVentaRegistrada.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblVentaRegistrada.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblVentaRegistrada.Location = New System.Drawing.Point(459, 0)
        Me.lblVentaRegistrada.Name = "lblVentaRegistrada"
        Me.lblVentaRegistrada.Size = New System.Drawing.Size(276, 25)
        Me.lblVentaRegistrada.TabIndex = 33
        Me.lblVentaRegistrada.Text = "Venta Registrada!"
        Me.lblVentaRegistrada.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Procesando
        '
        Me.Procesando.WorkerReportsProgress = True
        '
        'ctrPoliza
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ctrPoliza"
        Me.Size = New System.Drawing.Size(738, 470)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgResultados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblEstacion As System.Windows.Forms.Label
    Friend WithEvents lblTipopoliza As System.Windows.Forms.Label
    Friend WithEvents lblFecha As System.Windows.Forms.Label
    Friend WithEvents cboEstacionesPoliza As System.Windows.Forms.ComboBox
    Friend WithEvents dtFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblCuenta As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdAgregar As System.Windows.Forms.Button
    Friend WithEvents txtCuenta As System.Windows.Forms.TextBox
    Friend WithEvents txtDescripcion As System.Windows.Forms.TextBox
    Friend WithEvents txtIDCuenta As System.Windows.Forms.TextBox
    Friend WithEvents txtReferencia As System.Windows.Forms.TextBox
    Friend WithEvents txtDebe As System.Windows.Forms.TextBox
    Friend WithEvents txtHaber As System.Windows.Forms.TextBox
    Friend WithEvents cmdAyuda As System.Windows.Forms.Button
    Friend WithEvents dgResultados As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSumaDebe As System.Windows.Forms.TextBox
    Friend WithEvents txtSumaHaber As System.Windows.Forms.TextBox
    Friend WithEvents rdVentaPiso As System.Windows.Forms.RadioButton
    Friend WithEvents rdVentaVales As System.Windows.Forms.RadioButton
    Friend WithEvents Procesando As System.ComponentModel.BackgroundWorker
    Friend WithEvents txtDiferencia As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblPolizaTransmitida As System.Windows.Forms.Label
    Friend WithEvents lblVentaRegistrada As System.Windows.Forms.Label

End Class
