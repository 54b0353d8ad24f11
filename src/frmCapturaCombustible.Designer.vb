<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCapturaCombustible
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
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPrecioMagna = New System.Windows.Forms.TextBox()
        Me.txtPrecioPremium = New System.Windows.Forms.TextBox()
        Me.txtPrecioDiesel = New System.Windows.Forms.TextBox()
        Me.txtLitrosMagna = New System.Windows.Forms.TextBox()
        Me.txtLitrosPremium = New System.Windows.Forms.TextBox()
        Me.txtLitrosDiesel = New System.Windows.Forms.TextBox()
        Me.txtPesosDiesel = New System.Windows.Forms.TextBox()
        Me.txtPesosPremium = New System.Windows.Forms.TextBox()
        Me.txtPesosMagna = New System.Windows.Forms.TextBox()
        Me.txtDevMagna = New System.Windows.Forms.TextBox()
        Me.txtDevPremium = New System.Windows.Forms.TextBox()
        Me.txtDevDiesel = New System.Windows.Forms.TextBox()
        Me.txtPesosMarino = New System.Windows.Forms.TextBox()
        Me.txtDevMarino = New System.Windows.Forms.TextBox()
        Me.txtPrecioMarino = New System.Windows.Forms.TextBox()
        Me.txtLitrosMarino = New System.Windows.Forms.TextBox()
        Me.lblNoPrecio = New System.Windows.Forms.Label()
        Me.cmbPrecio = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.BarraMenu, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 24.21525!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 75.78475!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(924, 247)
        Me.TableLayoutPanel2.TabIndex = 5
        '
        'BarraMenu
        '
        Me.BarraMenu.CerrarVisible = False
        Me.BarraMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BarraMenu.HomeVisible = False
        Me.BarraMenu.ImprimirVisible = False
        Me.BarraMenu.Location = New System.Drawing.Point(3, 3)
        Me.BarraMenu.MinimizarVisible = False
        Me.BarraMenu.Name = "BarraMenu"
        Me.BarraMenu.OpcionesVisible = False
        Me.BarraMenu.Size = New System.Drawing.Size(918, 53)
        Me.BarraMenu.TabIndex = 100
        Me.BarraMenu.Titulo = "App Name"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.40659!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.05494!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.74176!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.73684!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.86466!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPrecioMagna, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPrecioPremium, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPrecioDiesel, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtLitrosMagna, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtLitrosPremium, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtLitrosDiesel, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPesosDiesel, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPesosPremium, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPesosMagna, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDevMagna, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDevPremium, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDevDiesel, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPesosMarino, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDevMarino, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPrecioMarino, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtLitrosMarino, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNoPrecio, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbPrecio, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 62)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(918, 182)
        Me.TableLayoutPanel1.TabIndex = 101
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.Location = New System.Drawing.Point(0, 149)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(169, 33)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Marino:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(0, 53)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(169, 32)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Magna:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(0, 85)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(169, 32)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Premium:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(0, 117)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 32)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Diesel:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(169, 33)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Precio"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(353, 33)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(190, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Litros"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(543, 33)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(181, 20)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Pesos"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(724, 33)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(194, 20)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Devoluciones"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPrecioMagna
        '
        Me.txtPrecioMagna.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPrecioMagna.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioMagna.Location = New System.Drawing.Point(172, 56)
        Me.txtPrecioMagna.MaxLength = 8
        Me.txtPrecioMagna.Name = "txtPrecioMagna"
        Me.txtPrecioMagna.Size = New System.Drawing.Size(178, 26)
        Me.txtPrecioMagna.TabIndex = 1
        Me.txtPrecioMagna.Tag = "-1"
        '
        'txtPrecioPremium
        '
        Me.txtPrecioPremium.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPrecioPremium.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioPremium.Location = New System.Drawing.Point(172, 88)
        Me.txtPrecioPremium.MaxLength = 8
        Me.txtPrecioPremium.Name = "txtPrecioPremium"
        Me.txtPrecioPremium.Size = New System.Drawing.Size(178, 26)
        Me.txtPrecioPremium.TabIndex = 2
        Me.txtPrecioPremium.Tag = "-1"
        '
        'txtPrecioDiesel
        '
        Me.txtPrecioDiesel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPrecioDiesel.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioDiesel.Location = New System.Drawing.Point(172, 120)
        Me.txtPrecioDiesel.MaxLength = 8
        Me.txtPrecioDiesel.Name = "txtPrecioDiesel"
        Me.txtPrecioDiesel.Size = New System.Drawing.Size(178, 26)
        Me.txtPrecioDiesel.TabIndex = 3
        Me.txtPrecioDiesel.Tag = "-1"
        '
        'txtLitrosMagna
        '
        Me.txtLitrosMagna.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLitrosMagna.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitrosMagna.Location = New System.Drawing.Point(356, 56)
        Me.txtLitrosMagna.MaxLength = 8
        Me.txtLitrosMagna.Name = "txtLitrosMagna"
        Me.txtLitrosMagna.Size = New System.Drawing.Size(184, 26)
        Me.txtLitrosMagna.TabIndex = 5
        Me.txtLitrosMagna.Tag = "-1"
        '
        'txtLitrosPremium
        '
        Me.txtLitrosPremium.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLitrosPremium.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitrosPremium.Location = New System.Drawing.Point(356, 88)
        Me.txtLitrosPremium.MaxLength = 8
        Me.txtLitrosPremium.Name = "txtLitrosPremium"
        Me.txtLitrosPremium.Size = New System.Drawing.Size(184, 26)
        Me.txtLitrosPremium.TabIndex = 6
        Me.txtLitrosPremium.Tag = "-1"
        '
        'txtLitrosDiesel
        '
        Me.txtLitrosDiesel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLitrosDiesel.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitrosDiesel.Location = New System.Drawing.Point(356, 120)
        Me.txtLitrosDiesel.MaxLength = 8
        Me.txtLitrosDiesel.Name = "txtLitrosDiesel"
        Me.txtLitrosDiesel.Size = New System.Drawing.Size(184, 26)
        Me.txtLitrosDiesel.TabIndex = 7
        Me.txtLitrosDiesel.Tag = "-1"
        '
        'txtPesosDiesel
        '
        Me.txtPesosDiesel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPesosDiesel.Enabled = False
        Me.txtPesosDiesel.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtPesosDiesel.Location = New System.Drawing.Point(546, 120)
        Me.txtPesosDiesel.MaxLength = 8
        Me.txtPesosDiesel.Name = "txtPesosDiesel"
        Me.txtPesosDiesel.Size = New System.Drawing.Size(175, 26)
        Me.txtPesosDiesel.TabIndex = 11
        '
        'txtPesosPremium
        '
        Me.txtPesosPremium.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPesosPremium.Enabled = False
        Me.txtPesosPremium.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtPesosPremium.Location = New System.Drawing.Point(546, 88)
        Me.txtPesosPremium.MaxLength = 8
        Me.txtPesosPremium.Name = "txtPesosPremium"
        Me.txtPesosPremium.Size = New System.Drawing.Size(175, 26)
        Me.txtPesosPremium.TabIndex = 10
        '
        'txtPesosMagna
        '
        Me.txtPesosMagna.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPesosMagna.Enabled = False
        Me.txtPesosMagna.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtPesosMagna.Location = New System.Drawing.Point(546, 56)
        Me.txtPesosMagna.MaxLength = 8
        Me.txtPesosMagna.Name = "txtPesosMagna"
        Me.txtPesosMagna.Size = New System.Drawing.Size(175, 26)
        Me.txtPesosMagna.TabIndex = 9
        '
        'txtDevMagna
        '
        Me.txtDevMagna.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDevMagna.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtDevMagna.Location = New System.Drawing.Point(727, 56)
        Me.txtDevMagna.MaxLength = 8
        Me.txtDevMagna.Name = "txtDevMagna"
        Me.txtDevMagna.Size = New System.Drawing.Size(188, 26)
        Me.txtDevMagna.TabIndex = 13
        Me.txtDevMagna.Tag = "-1"
        '
        'txtDevPremium
        '
        Me.txtDevPremium.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDevPremium.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtDevPremium.Location = New System.Drawing.Point(727, 88)
        Me.txtDevPremium.MaxLength = 8
        Me.txtDevPremium.Name = "txtDevPremium"
        Me.txtDevPremium.Size = New System.Drawing.Size(188, 26)
        Me.txtDevPremium.TabIndex = 14
        Me.txtDevPremium.Tag = "-1"
        '
        'txtDevDiesel
        '
        Me.txtDevDiesel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDevDiesel.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtDevDiesel.Location = New System.Drawing.Point(727, 120)
        Me.txtDevDiesel.MaxLength = 8
        Me.txtDevDiesel.Name = "txtDevDiesel"
        Me.txtDevDiesel.Size = New System.Drawing.Size(188, 26)
        Me.txtDevDiesel.TabIndex = 15
        Me.txtDevDiesel.Tag = "-1"
        '
        'txtPesosMarino
        '
        Me.txtPesosMarino.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPesosMarino.Enabled = False
        Me.txtPesosMarino.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtPesosMarino.Location = New System.Drawing.Point(546, 152)
        Me.txtPesosMarino.MaxLength = 8
        Me.txtPesosMarino.Name = "txtPesosMarino"
        Me.txtPesosMarino.Size = New System.Drawing.Size(175, 26)
        Me.txtPesosMarino.TabIndex = 12
        '
        'txtDevMarino
        '
        Me.txtDevMarino.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDevMarino.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtDevMarino.Location = New System.Drawing.Point(727, 152)
        Me.txtDevMarino.MaxLength = 8
        Me.txtDevMarino.Name = "txtDevMarino"
        Me.txtDevMarino.Size = New System.Drawing.Size(188, 26)
        Me.txtDevMarino.TabIndex = 16
        Me.txtDevMarino.Tag = "-1"
        '
        'txtPrecioMarino
        '
        Me.txtPrecioMarino.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPrecioMarino.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioMarino.Location = New System.Drawing.Point(172, 152)
        Me.txtPrecioMarino.MaxLength = 8
        Me.txtPrecioMarino.Name = "txtPrecioMarino"
        Me.txtPrecioMarino.Size = New System.Drawing.Size(178, 26)
        Me.txtPrecioMarino.TabIndex = 4
        Me.txtPrecioMarino.Tag = "-1"
        '
        'txtLitrosMarino
        '
        Me.txtLitrosMarino.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLitrosMarino.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLitrosMarino.Location = New System.Drawing.Point(356, 152)
        Me.txtLitrosMarino.MaxLength = 8
        Me.txtLitrosMarino.Name = "txtLitrosMarino"
        Me.txtLitrosMarino.Size = New System.Drawing.Size(184, 26)
        Me.txtLitrosMarino.TabIndex = 8
        Me.txtLitrosMarino.Tag = "-1"
        '
        'lblNoPrecio
        '
        Me.lblNoPrecio.AutoSize = True
        Me.lblNoPrecio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNoPrecio.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblNoPrecio.Location = New System.Drawing.Point(3, 0)
        Me.lblNoPrecio.Name = "lblNoPrecio"
        Me.lblNoPrecio.Size = New System.Drawing.Size(163, 33)
        Me.lblNoPrecio.TabIndex = 19
        Me.lblNoPrecio.Text = "Número de Precio:"
        Me.lblNoPrecio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbPrecio
        '
        Me.cmbPrecio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbPrecio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrecio.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbPrecio.FormattingEnabled = True
        Me.cmbPrecio.Location = New System.Drawing.Point(172, 3)
        Me.cmbPrecio.Name = "cmbPrecio"
        Me.cmbPrecio.Size = New System.Drawing.Size(178, 28)
        Me.cmbPrecio.TabIndex = 18
        '
        'frmCapturaCombustible
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(924, 247)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmCapturaCombustible"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmCapturaCombustible"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPrecioMagna As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecioPremium As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecioDiesel As System.Windows.Forms.TextBox
    Friend WithEvents txtLitrosMagna As System.Windows.Forms.TextBox
    Friend WithEvents txtLitrosPremium As System.Windows.Forms.TextBox
    Friend WithEvents txtLitrosDiesel As System.Windows.Forms.TextBox
    Friend WithEvents txtPesosDiesel As System.Windows.Forms.TextBox
    Friend WithEvents txtPesosPremium As System.Windows.Forms.TextBox
    Friend WithEvents txtPesosMagna As System.Windows.Forms.TextBox
    Friend WithEvents txtDevMagna As System.Windows.Forms.TextBox
    Friend WithEvents txtDevPremium As System.Windows.Forms.TextBox
    Friend WithEvents txtDevDiesel As System.Windows.Forms.TextBox
    Friend WithEvents txtPesosMarino As System.Windows.Forms.TextBox
    Friend WithEvents txtDevMarino As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecioMarino As System.Windows.Forms.TextBox
    Friend WithEvents txtLitrosMarino As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbPrecio As System.Windows.Forms.ComboBox
    Friend WithEvents lblNoPrecio As System.Windows.Forms.Label
End Class
