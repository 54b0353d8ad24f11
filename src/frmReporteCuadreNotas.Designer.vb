<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteCuadreNotas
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chIncluirPolizas = New System.Windows.Forms.CheckBox()
        Me.cboEstacion = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rbFilial = New System.Windows.Forms.RadioButton()
        Me.rbDebito = New System.Windows.Forms.RadioButton()
        Me.rbTelvaRex = New System.Windows.Forms.RadioButton()
        Me.rbTodo = New System.Windows.Forms.RadioButton()
        Me.chNotasDiferencia = New System.Windows.Forms.CheckBox()
        Me.txtDia = New System.Windows.Forms.TextBox()
        Me.cboAnio = New System.Windows.Forms.ComboBox()
        Me.cboMes = New System.Windows.Forms.ComboBox()
        Me.BackVentanaBusqueda = New System.ComponentModel.BackgroundWorker()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(104, 166)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 20)
        Me.Label7.TabIndex = 127
        Me.Label7.Text = "Tipo Reporte:"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(130, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 20)
        Me.Label3.TabIndex = 123
        Me.Label3.Text = "Estación:"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(159, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 20)
        Me.Label5.TabIndex = 121
        Me.Label5.Text = "Mes:"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(159, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 20)
        Me.Label2.TabIndex = 119
        Me.Label2.Text = "Año:"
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
        Me.BarraMenu.Size = New System.Drawing.Size(954, 48)
        Me.BarraMenu.TabIndex = 7
        Me.BarraMenu.Titulo = "App Name"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.87682!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.875!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.229167!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.52083!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.70146!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.70146!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.BarraMenu, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.cboEstacion, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.chNotasDiferencia, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDia, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cboAnio, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cboMes, 1, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.37011!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.37011!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.79359!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 24.91103!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 24.55516!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(960, 276)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(117, 212)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.TabIndex = 140
        Me.Label1.Text = "Tipo Notas:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.chIncluirPolizas)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(203, 159)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(108, 35)
        Me.Panel2.TabIndex = 139
        '
        'chIncluirPolizas
        '
        Me.chIncluirPolizas.AutoSize = True
        Me.chIncluirPolizas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chIncluirPolizas.Location = New System.Drawing.Point(3, 13)
        Me.chIncluirPolizas.Name = "chIncluirPolizas"
        Me.chIncluirPolizas.Size = New System.Drawing.Size(99, 17)
        Me.chIncluirPolizas.TabIndex = 0
        Me.chIncluirPolizas.Text = "Incluir Poliza"
        Me.chIncluirPolizas.UseVisualStyleBackColor = True
        '
        'cboEstacion
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cboEstacion, 5)
        Me.cboEstacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboEstacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstacion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboEstacion.FormattingEnabled = True
        Me.cboEstacion.Location = New System.Drawing.Point(200, 54)
        Me.cboEstacion.Margin = New System.Windows.Forms.Padding(0)
        Me.cboEstacion.Name = "cboEstacion"
        Me.cboEstacion.Size = New System.Drawing.Size(760, 28)
        Me.cboEstacion.TabIndex = 3
        '
        'Panel1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.rbFilial)
        Me.Panel1.Controls.Add(Me.rbDebito)
        Me.Panel1.Controls.Add(Me.rbTelvaRex)
        Me.Panel1.Controls.Add(Me.rbTodo)
        Me.Panel1.Location = New System.Drawing.Point(203, 200)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(187, 44)
        Me.Panel1.TabIndex = 141
        '
        'rbFilial
        '
        Me.rbFilial.AutoSize = True
        Me.rbFilial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbFilial.Location = New System.Drawing.Point(97, 26)
        Me.rbFilial.Name = "rbFilial"
        Me.rbFilial.Size = New System.Drawing.Size(51, 17)
        Me.rbFilial.TabIndex = 3
        Me.rbFilial.Text = "Filial"
        Me.rbFilial.UseVisualStyleBackColor = True
        '
        'rbDebito
        '
        Me.rbDebito.AutoSize = True
        Me.rbDebito.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDebito.Location = New System.Drawing.Point(4, 27)
        Me.rbDebito.Name = "rbDebito"
        Me.rbDebito.Size = New System.Drawing.Size(62, 17)
        Me.rbDebito.TabIndex = 2
        Me.rbDebito.Text = "Debito"
        Me.rbDebito.UseVisualStyleBackColor = True
        '
        'rbTelvaRex
        '
        Me.rbTelvaRex.AutoSize = True
        Me.rbTelvaRex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTelvaRex.Location = New System.Drawing.Point(97, 3)
        Me.rbTelvaRex.Name = "rbTelvaRex"
        Me.rbTelvaRex.Size = New System.Drawing.Size(74, 17)
        Me.rbTelvaRex.TabIndex = 1
        Me.rbTelvaRex.Text = "TelvaRex"
        Me.rbTelvaRex.UseVisualStyleBackColor = True
        '
        'rbTodo
        '
        Me.rbTodo.AutoSize = True
        Me.rbTodo.Checked = True
        Me.rbTodo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTodo.Location = New System.Drawing.Point(4, 4)
        Me.rbTodo.Name = "rbTodo"
        Me.rbTodo.Size = New System.Drawing.Size(54, 17)
        Me.rbTodo.TabIndex = 0
        Me.rbTodo.TabStop = True
        Me.rbTodo.Text = "Todo"
        Me.rbTodo.UseVisualStyleBackColor = True
        '
        'chNotasDiferencia
        '
        Me.chNotasDiferencia.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.chNotasDiferencia.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.chNotasDiferencia, 2)
        Me.chNotasDiferencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chNotasDiferencia.Location = New System.Drawing.Point(119, 253)
        Me.chNotasDiferencia.Name = "chNotasDiferencia"
        Me.chNotasDiferencia.Size = New System.Drawing.Size(192, 17)
        Me.chNotasDiferencia.TabIndex = 142
        Me.chNotasDiferencia.Text = "Notas con diferencia del día:"
        Me.chNotasDiferencia.UseVisualStyleBackColor = True
        '
        'txtDia
        '
        Me.txtDia.Location = New System.Drawing.Point(317, 250)
        Me.txtDia.Name = "txtDia"
        Me.txtDia.ReadOnly = True
        Me.txtDia.Size = New System.Drawing.Size(73, 20)
        Me.txtDia.TabIndex = 143
        '
        'cboAnio
        '
        Me.cboAnio.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cboAnio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnio.FormattingEnabled = True
        Me.cboAnio.Location = New System.Drawing.Point(203, 93)
        Me.cboAnio.Name = "cboAnio"
        Me.cboAnio.Size = New System.Drawing.Size(108, 21)
        Me.cboAnio.TabIndex = 144
        '
        'cboMes
        '
        Me.cboMes.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cboMes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMes.FormattingEnabled = True
        Me.cboMes.Location = New System.Drawing.Point(203, 129)
        Me.cboMes.Name = "cboMes"
        Me.cboMes.Size = New System.Drawing.Size(108, 21)
        Me.cboMes.TabIndex = 145
        '
        'BackVentanaBusqueda
        '
        '
        'frmReporteCuadreNotas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(960, 276)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmReporteCuadreNotas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmReporteListadodeFacturas"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cboEstacion As System.Windows.Forms.ComboBox
    Friend WithEvents BackVentanaBusqueda As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chIncluirPolizas As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rbFilial As System.Windows.Forms.RadioButton
    Friend WithEvents rbDebito As System.Windows.Forms.RadioButton
    Friend WithEvents rbTelvaRex As System.Windows.Forms.RadioButton
    Friend WithEvents rbTodo As System.Windows.Forms.RadioButton
    Friend WithEvents chNotasDiferencia As System.Windows.Forms.CheckBox
    Friend WithEvents txtDia As System.Windows.Forms.TextBox
    Friend WithEvents cboAnio As System.Windows.Forms.ComboBox
    Friend WithEvents cboMes As System.Windows.Forms.ComboBox
End Class
