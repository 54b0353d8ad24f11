<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPopUpGuardaFactura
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
        Me.CtrBarraMenus1 = New RG.Controls.ctrBarraMenus()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.datosDir = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblFechaConsumo = New System.Windows.Forms.Label()
        Me.txtDescripcion = New System.Windows.Forms.TextBox()
        Me.txtNoVale = New System.Windows.Forms.TextBox()
        Me.lblreferencia = New System.Windows.Forms.Label()
        Me.txtefectivo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.datFechaConsumo = New System.Windows.Forms.DateTimePicker()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.datosDir.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.CtrBarraMenus1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(773, 226)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'CtrBarraMenus1
        '
        Me.CtrBarraMenus1.CerrarVisible = False
        Me.TableLayoutPanel1.SetColumnSpan(Me.CtrBarraMenus1, 2)
        Me.CtrBarraMenus1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CtrBarraMenus1.HomeVisible = False
        Me.CtrBarraMenus1.ImprimirVisible = False
        Me.CtrBarraMenus1.Location = New System.Drawing.Point(3, 18)
        Me.CtrBarraMenus1.MinimizarVisible = False
        Me.CtrBarraMenus1.Name = "CtrBarraMenus1"
        Me.CtrBarraMenus1.Opcion1Image = Nothing
        Me.CtrBarraMenus1.Opcion1Texto = ""
        Me.CtrBarraMenus1.Opcion1Visible = False
        Me.CtrBarraMenus1.Opcion2Image = Nothing
        Me.CtrBarraMenus1.Opcion2Texto = ""
        Me.CtrBarraMenus1.Opcion2Visible = False
        Me.CtrBarraMenus1.Opcion3Image = Nothing
        Me.CtrBarraMenus1.Opcion3Texto = ""
        Me.CtrBarraMenus1.Opcion3Visible = False
        Me.CtrBarraMenus1.Opcion4Image = Nothing
        Me.CtrBarraMenus1.Opcion4Texto = ""
        Me.CtrBarraMenus1.Opcion4Visible = False
        Me.CtrBarraMenus1.Opcion5Image = Nothing
        Me.CtrBarraMenus1.Opcion5Texto = ""
        Me.CtrBarraMenus1.Opcion5Visible = False
        Me.CtrBarraMenus1.OpcionesVisible = False
        Me.CtrBarraMenus1.Size = New System.Drawing.Size(767, 48)
        Me.CtrBarraMenus1.TabIndex = 0
        Me.CtrBarraMenus1.Titulo = "App Name"
        '
        'Panel1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.datosDir)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 72)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(767, 151)
        Me.Panel1.TabIndex = 1
        '
        'datosDir
        '
        Me.datosDir.ColumnCount = 4
        Me.datosDir.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.datosDir.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.datosDir.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.datosDir.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 267.0!))
        Me.datosDir.Controls.Add(Me.Label3, 2, 0)
        Me.datosDir.Controls.Add(Me.lblFechaConsumo, 0, 2)
        Me.datosDir.Controls.Add(Me.txtDescripcion, 1, 3)
        Me.datosDir.Controls.Add(Me.txtNoVale, 1, 0)
        Me.datosDir.Controls.Add(Me.lblreferencia, 0, 0)
        Me.datosDir.Controls.Add(Me.txtefectivo, 3, 0)
        Me.datosDir.Controls.Add(Me.datFechaConsumo, 1, 2)
        Me.datosDir.Controls.Add(Me.Label1, 0, 3)
        Me.datosDir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.datosDir.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datosDir.Location = New System.Drawing.Point(0, 0)
        Me.datosDir.Name = "datosDir"
        Me.datosDir.RowCount = 4
        Me.datosDir.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.datosDir.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.datosDir.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.datosDir.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.datosDir.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.datosDir.Size = New System.Drawing.Size(767, 151)
        Me.datosDir.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(431, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 23)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Efectivo:"
        '
        'lblFechaConsumo
        '
        Me.lblFechaConsumo.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFechaConsumo.AutoSize = True
        Me.lblFechaConsumo.Location = New System.Drawing.Point(3, 41)
        Me.lblFechaConsumo.Name = "lblFechaConsumo"
        Me.lblFechaConsumo.Size = New System.Drawing.Size(131, 23)
        Me.lblFechaConsumo.TabIndex = 1
        Me.lblFechaConsumo.Text = "Fecha Consumo:"
        '
        'txtDescripcion
        '
        Me.datosDir.SetColumnSpan(Me.txtDescripcion, 3)
        Me.txtDescripcion.Location = New System.Drawing.Point(140, 73)
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(624, 71)
        Me.txtDescripcion.TabIndex = 9
        '
        'txtNoVale
        '
        Me.txtNoVale.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNoVale.Location = New System.Drawing.Point(140, 3)
        Me.txtNoVale.Name = "txtNoVale"
        Me.txtNoVale.Size = New System.Drawing.Size(285, 29)
        Me.txtNoVale.TabIndex = 16
        '
        'lblreferencia
        '
        Me.lblreferencia.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblreferencia.AutoSize = True
        Me.lblreferencia.Location = New System.Drawing.Point(38, 6)
        Me.lblreferencia.Name = "lblreferencia"
        Me.lblreferencia.Size = New System.Drawing.Size(96, 23)
        Me.lblreferencia.TabIndex = 14
        Me.lblreferencia.Text = "No. de Vale:"
        '
        'txtefectivo
        '
        Me.txtefectivo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtefectivo.Location = New System.Drawing.Point(503, 3)
        Me.txtefectivo.Name = "txtefectivo"
        Me.txtefectivo.Size = New System.Drawing.Size(261, 29)
        Me.txtefectivo.TabIndex = 17
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 23)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Observaciones:"
        '
        'datFechaConsumo
        '
        Me.datFechaConsumo.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.datFechaConsumo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datFechaConsumo.Location = New System.Drawing.Point(140, 38)
        Me.datFechaConsumo.Name = "datFechaConsumo"
        Me.datFechaConsumo.Size = New System.Drawing.Size(122, 29)
        Me.datFechaConsumo.TabIndex = 19
        '
        'frmPopUpGuardaFactura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(773, 226)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPopUpGuardaFactura"
        Me.ShowInTaskbar = False
        Me.Text = "frmPopUpGuardarFactura"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.datosDir.ResumeLayout(False)
        Me.datosDir.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CtrBarraMenus1 As RG.Controls.ctrBarraMenus
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents datosDir As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblFechaConsumo As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As System.Windows.Forms.TextBox
    Friend WithEvents txtNoVale As System.Windows.Forms.TextBox
    Friend WithEvents lblreferencia As System.Windows.Forms.Label
    Friend WithEvents txtefectivo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents datFechaConsumo As System.Windows.Forms.DateTimePicker
End Class
