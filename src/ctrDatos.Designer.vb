<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrDatos
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.components = New System.ComponentModel.Container()
        Me.gbEstacion = New System.Windows.Forms.GroupBox()
        Me.cboEstaciones = New System.Windows.Forms.ComboBox()
        Me.btnNuevo = New System.Windows.Forms.Button()
        Me.lblEmpresa = New System.Windows.Forms.Label()
        Me.gbCliente = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtRFC = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtClienteUnico = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNombreFiscal = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblCorreo = New System.Windows.Forms.Label()
        Me.gbDirecciones = New System.Windows.Forms.GroupBox()
        Me.flpDirecciones = New System.Windows.Forms.FlowLayoutPanel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.gbEstacion.SuspendLayout()
        Me.gbCliente.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbDirecciones.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbEstacion
        '
        Me.gbEstacion.Controls.Add(Me.cboEstaciones)
        Me.gbEstacion.Controls.Add(Me.btnNuevo)
        Me.gbEstacion.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbEstacion.Location = New System.Drawing.Point(0, 0)
        Me.gbEstacion.Name = "gbEstacion"
        Me.gbEstacion.Padding = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.gbEstacion.Size = New System.Drawing.Size(941, 62)
        Me.gbEstacion.TabIndex = 0
        Me.gbEstacion.TabStop = False
        Me.gbEstacion.Text = "Estacion"
        '
        'cboEstaciones
        '
        Me.cboEstaciones.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboEstaciones.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboEstaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboEstaciones.FormattingEnabled = True
        Me.cboEstaciones.Location = New System.Drawing.Point(4, 25)
        Me.cboEstaciones.Name = "cboEstaciones"
        Me.cboEstaciones.Size = New System.Drawing.Size(793, 28)
        Me.cboEstaciones.TabIndex = 0
        '
        'btnNuevo
        '
        Me.btnNuevo.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnNuevo.Location = New System.Drawing.Point(797, 25)
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(140, 31)
        Me.btnNuevo.TabIndex = 1
        Me.btnNuevo.Text = "Nueva Factura"
        Me.btnNuevo.UseVisualStyleBackColor = True
        Me.btnNuevo.Visible = False
        '
        'lblEmpresa
        '
        Me.lblEmpresa.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblEmpresa.Location = New System.Drawing.Point(0, 62)
        Me.lblEmpresa.Name = "lblEmpresa"
        Me.lblEmpresa.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.lblEmpresa.Size = New System.Drawing.Size(941, 22)
        Me.lblEmpresa.TabIndex = 1
        '
        'gbCliente
        '
        Me.gbCliente.Controls.Add(Me.TableLayoutPanel1)
        Me.gbCliente.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbCliente.Enabled = False
        Me.gbCliente.Location = New System.Drawing.Point(0, 84)
        Me.gbCliente.Name = "gbCliente"
        Me.gbCliente.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.gbCliente.Size = New System.Drawing.Size(941, 112)
        Me.gbCliente.TabIndex = 2
        Me.gbCliente.TabStop = False
        Me.gbCliente.Text = "Cliente"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtRFC, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtClienteUnico, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNombreFiscal, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCorreo, 1, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(4, 21)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(933, 89)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "RFC:"
        '
        'txtRFC
        '
        Me.txtRFC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRFC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRFC.Margin = New System.Windows.Forms.Padding(1)
        Me.txtRFC.MaxLength = 13
        Me.txtRFC.Name = "txtRFC"
        Me.txtRFC.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtRFC, "Capture el RFC del Cliente o Presione F4 para busqueda Avanzada")
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "# ClienteUnico:"
        '
        'txtClienteUnico
        '
        Me.txtClienteUnico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtClienteUnico.Margin = New System.Windows.Forms.Padding(1)
        Me.txtClienteUnico.Name = "txtClienteUnico"
        Me.txtClienteUnico.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.txtClienteUnico, "Capture el numero de Cliente o Presione F4 para busqueda Avanzada")
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Nombre Fiscal:"
        '
        'txtNombreFiscal
        '
        Me.txtNombreFiscal.BackColor = System.Drawing.Color.White
        Me.txtNombreFiscal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtNombreFiscal, 3)
        Me.txtNombreFiscal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNombreFiscal.Margin = New System.Windows.Forms.Padding(1)
        Me.txtNombreFiscal.Name = "txtNombreFiscal"
        Me.txtNombreFiscal.ReadOnly = True
        Me.txtNombreFiscal.TabIndex = 5
        Me.txtNombreFiscal.TabStop = False
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Correo:"
        '
        'lblCorreo
        '
        Me.lblCorreo.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblCorreo, 3)
        Me.lblCorreo.Name = "lblCorreo"
        Me.lblCorreo.TabIndex = 7
        '
        'gbDirecciones
        '
        Me.gbDirecciones.Controls.Add(Me.flpDirecciones)
        Me.gbDirecciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbDirecciones.Enabled = False
        Me.gbDirecciones.Location = New System.Drawing.Point(0, 196)
        Me.gbDirecciones.Name = "gbDirecciones"
        Me.gbDirecciones.Size = New System.Drawing.Size(941, 82)
        Me.gbDirecciones.TabIndex = 3
        Me.gbDirecciones.TabStop = False
        Me.gbDirecciones.Text = "Direcciones"
        '
        'flpDirecciones
        '
        Me.flpDirecciones.AutoScroll = True
        Me.flpDirecciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpDirecciones.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.flpDirecciones.Name = "flpDirecciones"
        Me.flpDirecciones.TabIndex = 0
        Me.flpDirecciones.WrapContents = False
        '
        'ctrDatos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.gbDirecciones)
        Me.Controls.Add(Me.gbCliente)
        Me.Controls.Add(Me.lblEmpresa)
        Me.Controls.Add(Me.gbEstacion)
        Me.Name = "ctrDatos"
        Me.Size = New System.Drawing.Size(941, 278)
        Me.gbEstacion.ResumeLayout(False)
        Me.gbCliente.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.gbDirecciones.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbEstacion As System.Windows.Forms.GroupBox
    Friend WithEvents cboEstaciones As System.Windows.Forms.ComboBox
    Friend WithEvents btnNuevo As System.Windows.Forms.Button
    Friend WithEvents lblEmpresa As System.Windows.Forms.Label
    Friend WithEvents gbCliente As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRFC As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtClienteUnico As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNombreFiscal As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblCorreo As System.Windows.Forms.Label
    Friend WithEvents gbDirecciones As System.Windows.Forms.GroupBox
    Friend WithEvents flpDirecciones As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
End Class
