<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColecta_Despachador
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgColectas = New System.Windows.Forms.DataGridView()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblHorario2 = New System.Windows.Forms.Label()
        Me.lblEstacion = New System.Windows.Forms.Label()
        Me.lblFecha = New System.Windows.Forms.Label()
        Me.lblDespachador = New System.Windows.Forms.Label()
        Me.lblTPV = New System.Windows.Forms.Label()
        Me.lblHorario = New System.Windows.Forms.Label()
        Me.lblCancelacion = New System.Windows.Forms.Label()
        Me.txtCancelacion = New System.Windows.Forms.TextBox()
        Me.lblMonto = New System.Windows.Forms.Label()
        Me.txtMonto = New System.Windows.Forms.TextBox()
        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico()
        Me.lblPropios = New System.Windows.Forms.Label()
        Me.lblFiliales = New System.Windows.Forms.Label()
        Me.txtPropios = New System.Windows.Forms.TextBox()
        Me.txtFiliales = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgColectas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.33503!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 77.66498!))
        Me.TableLayoutPanel1.Controls.Add(Me.dgColectas, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BarraMenu, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 31.35135!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 68.64865!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 258.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(941, 464)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'dgColectas
        '
        Me.dgColectas.AllowUserToAddRows = False
        Me.dgColectas.AllowUserToDeleteRows = False
        Me.dgColectas.AllowUserToResizeColumns = False
        Me.dgColectas.AllowUserToResizeRows = False
        Me.dgColectas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgColectas, 2)
        Me.dgColectas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgColectas.Location = New System.Drawing.Point(3, 208)
        Me.dgColectas.MultiSelect = False
        Me.dgColectas.Name = "dgColectas"
        Me.dgColectas.ReadOnly = True
        Me.dgColectas.RowHeadersVisible = False
        Me.dgColectas.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgColectas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgColectas.ShowCellErrors = False
        Me.dgColectas.ShowCellToolTips = False
        Me.dgColectas.ShowEditingIcon = False
        Me.dgColectas.ShowRowErrors = False
        Me.dgColectas.Size = New System.Drawing.Size(935, 253)
        Me.dgColectas.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 2)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.26448!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 64.73552!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 196.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 169.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblHorario2, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblEstacion, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblFecha, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblDespachador, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTPV, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblHorario, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCancelacion, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.txtCancelacion, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMonto, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMonto, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblPropios, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblFiliales, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.txtPropios, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtFiliales, 3, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 67)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(935, 135)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(131, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Estación:"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(148, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Fecha:"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(104, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 20)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Despachador:"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(159, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "TPV:"
        '
        'lblHorario2
        '
        Me.lblHorario2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHorario2.AutoSize = True
        Me.lblHorario2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorario2.Location = New System.Drawing.Point(139, 84)
        Me.lblHorario2.Name = "lblHorario2"
        Me.lblHorario2.Size = New System.Drawing.Size(59, 20)
        Me.lblHorario2.TabIndex = 5
        Me.lblHorario2.Text = "Horario:"
        '
        'lblEstacion
        '
        Me.lblEstacion.AutoSize = True
        Me.lblEstacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstacion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstacion.Location = New System.Drawing.Point(204, 0)
        Me.lblEstacion.Name = "lblEstacion"
        Me.lblEstacion.Size = New System.Drawing.Size(362, 27)
        Me.lblEstacion.TabIndex = 10
        Me.lblEstacion.Text = "Nombre Estación"
        Me.lblEstacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFecha
        '
        Me.lblFecha.AutoSize = True
        Me.lblFecha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFecha.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.Location = New System.Drawing.Point(204, 27)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(362, 27)
        Me.lblFecha.TabIndex = 7
        Me.lblFecha.Text = "Descripción:"
        Me.lblFecha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDespachador
        '
        Me.lblDespachador.AutoSize = True
        Me.lblDespachador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDespachador.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDespachador.Location = New System.Drawing.Point(204, 54)
        Me.lblDespachador.Name = "lblDespachador"
        Me.lblDespachador.Size = New System.Drawing.Size(362, 27)
        Me.lblDespachador.TabIndex = 11
        Me.lblDespachador.Text = "Descripción:"
        Me.lblDespachador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTPV
        '
        Me.lblTPV.AutoSize = True
        Me.lblTPV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTPV.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTPV.Location = New System.Drawing.Point(204, 108)
        Me.lblTPV.Name = "lblTPV"
        Me.lblTPV.Size = New System.Drawing.Size(362, 27)
        Me.lblTPV.TabIndex = 12
        Me.lblTPV.Text = "Descripción:"
        Me.lblTPV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHorario
        '
        Me.lblHorario.AutoSize = True
        Me.lblHorario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHorario.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorario.Location = New System.Drawing.Point(204, 81)
        Me.lblHorario.Name = "lblHorario"
        Me.lblHorario.Size = New System.Drawing.Size(362, 27)
        Me.lblHorario.TabIndex = 13
        Me.lblHorario.Text = "Descripción:"
        Me.lblHorario.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCancelacion
        '
        Me.lblCancelacion.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblCancelacion, 2)
        Me.lblCancelacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCancelacion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCancelacion.Location = New System.Drawing.Point(572, 81)
        Me.lblCancelacion.Name = "lblCancelacion"
        Me.lblCancelacion.Size = New System.Drawing.Size(360, 27)
        Me.lblCancelacion.TabIndex = 15
        Me.lblCancelacion.Text = "Motivo de Modificación:"
        Me.lblCancelacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCancelacion
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.txtCancelacion, 2)
        Me.txtCancelacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCancelacion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtCancelacion.Location = New System.Drawing.Point(572, 111)
        Me.txtCancelacion.MaxLength = 50
        Me.txtCancelacion.Name = "txtCancelacion"
        Me.txtCancelacion.Size = New System.Drawing.Size(360, 26)
        Me.txtCancelacion.TabIndex = 17
        '
        'lblMonto
        '
        Me.lblMonto.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblMonto.AutoSize = True
        Me.lblMonto.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonto.Location = New System.Drawing.Point(703, 3)
        Me.lblMonto.Name = "lblMonto"
        Me.lblMonto.Size = New System.Drawing.Size(59, 20)
        Me.lblMonto.TabIndex = 18
        Me.lblMonto.Text = "Efectivo"
        '
        'txtMonto
        '
        Me.txtMonto.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtMonto.Location = New System.Drawing.Point(768, 3)
        Me.txtMonto.Name = "txtMonto"
        Me.txtMonto.Size = New System.Drawing.Size(163, 26)
        Me.txtMonto.TabIndex = 19
        '
        'BarraMenu
        '
        Me.BarraMenu.CerrarVisible = False
        Me.TableLayoutPanel1.SetColumnSpan(Me.BarraMenu, 2)
        Me.BarraMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BarraMenu.HomeVisible = False
        Me.BarraMenu.ImprimirVisible = False
        Me.BarraMenu.Location = New System.Drawing.Point(3, 3)
        Me.BarraMenu.MinimizarVisible = False
        Me.BarraMenu.Name = "BarraMenu"
        Me.BarraMenu.OpcionesVisible = False
        Me.BarraMenu.Size = New System.Drawing.Size(935, 58)
        Me.BarraMenu.TabIndex = 101
        Me.BarraMenu.Titulo = "App Name"
        '
        'lblPropios
        '
        Me.lblPropios.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPropios.AutoSize = True
        Me.lblPropios.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropios.Location = New System.Drawing.Point(700, 30)
        Me.lblPropios.Name = "lblPropios"
        Me.lblPropios.Size = New System.Drawing.Size(62, 20)
        Me.lblPropios.TabIndex = 20
        Me.lblPropios.Text = "Propios:"
        '
        'lblFiliales
        '
        Me.lblFiliales.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFiliales.AutoSize = True
        Me.lblFiliales.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFiliales.Location = New System.Drawing.Point(704, 57)
        Me.lblFiliales.Name = "lblFiliales"
        Me.lblFiliales.Size = New System.Drawing.Size(58, 20)
        Me.lblFiliales.TabIndex = 21
        Me.lblFiliales.Text = "Filiales:"
        '
        'txtPropios
        '
        Me.txtPropios.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtPropios.Location = New System.Drawing.Point(768, 30)
        Me.txtPropios.Name = "txtPropios"
        Me.txtPropios.Size = New System.Drawing.Size(163, 26)
        Me.txtPropios.TabIndex = 22
        '
        'txtFiliales
        '
        Me.txtFiliales.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtFiliales.Location = New System.Drawing.Point(768, 57)
        Me.txtFiliales.Name = "txtFiliales"
        Me.txtFiliales.Size = New System.Drawing.Size(163, 26)
        Me.txtFiliales.TabIndex = 23
        '
        'frmColecta_Despachador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(941, 464)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmColecta_Despachador"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmColecta_Despachador"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.dgColectas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dgColectas As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblHorario2 As System.Windows.Forms.Label
    Friend WithEvents lblEstacion As System.Windows.Forms.Label
    Friend WithEvents lblFecha As System.Windows.Forms.Label
    Friend WithEvents lblDespachador As System.Windows.Forms.Label
    Friend WithEvents lblTPV As System.Windows.Forms.Label
    Friend WithEvents lblHorario As System.Windows.Forms.Label
    Friend WithEvents lblCancelacion As System.Windows.Forms.Label
    Friend WithEvents txtCancelacion As System.Windows.Forms.TextBox
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents lblMonto As System.Windows.Forms.Label
    Friend WithEvents txtMonto As System.Windows.Forms.TextBox
    Friend WithEvents lblPropios As System.Windows.Forms.Label
    Friend WithEvents lblFiliales As System.Windows.Forms.Label
    Friend WithEvents txtPropios As System.Windows.Forms.TextBox
    Friend WithEvents txtFiliales As System.Windows.Forms.TextBox
End Class
