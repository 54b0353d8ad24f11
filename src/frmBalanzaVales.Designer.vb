<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBalanzaVales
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
            <System.Diagnostics.DebuggerStepThrough()>
            Private Sub InitializeComponent()
                        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
                        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico()
                        Me.cboMes = New System.Windows.Forms.ComboBox()
                        Me.Label8 = New System.Windows.Forms.Label()
                        Me.cboAño = New System.Windows.Forms.ComboBox()
                        Me.Label6 = New System.Windows.Forms.Label()
                        Me.TableLayoutPanel1.SuspendLayout()
                        Me.SuspendLayout()
                        '
                        'TableLayoutPanel1
                        '
                        Me.TableLayoutPanel1.ColumnCount = 3
                        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.53819!))
                        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 63.58792!))
                        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
                        Me.TableLayoutPanel1.Controls.Add(Me.BarraMenu, 0, 0)
                        Me.TableLayoutPanel1.Controls.Add(Me.cboAño, 1, 2)
                        Me.TableLayoutPanel1.Controls.Add(Me.cboMes, 1, 3)
                        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 2)
                        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 3)
                        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
                        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
                        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
                        Me.TableLayoutPanel1.RowCount = 4
                        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
                        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
                        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
                        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
                        Me.TableLayoutPanel1.Size = New System.Drawing.Size(563, 174)
                        Me.TableLayoutPanel1.TabIndex = 1
                        '
                        'BarraMenu
                        '
                        Me.BarraMenu.CerrarVisible = False
                        Me.TableLayoutPanel1.SetColumnSpan(Me.BarraMenu, 3)
                        Me.BarraMenu.Dock = System.Windows.Forms.DockStyle.Fill
                        Me.BarraMenu.HomeVisible = False
                        Me.BarraMenu.ImprimirVisible = False
                        Me.BarraMenu.Location = New System.Drawing.Point(3, 3)
                        Me.BarraMenu.MinimizarVisible = False
                        Me.BarraMenu.Name = "BarraMenu"
                        Me.BarraMenu.OpcionesVisible = False
                        Me.TableLayoutPanel1.SetRowSpan(Me.BarraMenu, 2)
                        Me.BarraMenu.Size = New System.Drawing.Size(557, 80)
                        Me.BarraMenu.TabIndex = 101
                        Me.BarraMenu.Titulo = "App Name"
                        '
                        'cboMes
                        '
                        Me.cboMes.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
                        Me.TableLayoutPanel1.SetColumnSpan(Me.cboMes, 2)
                        Me.cboMes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
                        Me.cboMes.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
                        Me.cboMes.FormattingEnabled = True
                        Me.cboMes.Location = New System.Drawing.Point(110, 137)
                        Me.cboMes.Margin = New System.Windows.Forms.Padding(0)
                        Me.cboMes.Name = "cboMes"
                        Me.cboMes.Size = New System.Drawing.Size(453, 28)
                        Me.cboMes.TabIndex = 117
                        '
                        'Label8
                        '
                        Me.Label8.AutoSize = True
                        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
                        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                        Me.Label8.Location = New System.Drawing.Point(3, 129)
                        Me.Label8.Name = "Label8"
                        Me.Label8.Size = New System.Drawing.Size(104, 45)
                        Me.Label8.TabIndex = 108
                        Me.Label8.Text = "Mes:"
                        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
                        '
                        'cboAño
                        '
                        Me.cboAño.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
                        Me.TableLayoutPanel1.SetColumnSpan(Me.cboAño, 2)
                        Me.cboAño.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
                        Me.cboAño.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
                        Me.cboAño.FormattingEnabled = True
                        Me.cboAño.Location = New System.Drawing.Point(110, 93)
                        Me.cboAño.Margin = New System.Windows.Forms.Padding(0)
                        Me.cboAño.Name = "cboAño"
                        Me.cboAño.Size = New System.Drawing.Size(453, 28)
                        Me.cboAño.TabIndex = 116
                        '
                        'Label6
                        '
                        Me.Label6.AutoSize = True
                        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
                        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                        Me.Label6.Location = New System.Drawing.Point(3, 86)
                        Me.Label6.Name = "Label6"
                        Me.Label6.Size = New System.Drawing.Size(104, 43)
                        Me.Label6.TabIndex = 106
                        Me.Label6.Text = "Año:"
                        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
                        '
                        'frmBalanzaVales
                        '
                        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
                        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
                        Me.ClientSize = New System.Drawing.Size(563, 174)
                        Me.Controls.Add(Me.TableLayoutPanel1)
                        Me.KeyPreview = True
                        Me.MaximizeBox = False
                        Me.MinimizeBox = False
                        Me.Name = "frmBalanzaVales"
                        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
                        Me.Text = "frmBalanzaVales"
                        Me.TableLayoutPanel1.ResumeLayout(False)
                        Me.TableLayoutPanel1.PerformLayout()
                        Me.ResumeLayout(False)

            End Sub
            Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
            Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
            Friend WithEvents cboAño As System.Windows.Forms.ComboBox
            Friend WithEvents cboMes As System.Windows.Forms.ComboBox
            Friend WithEvents Label6 As System.Windows.Forms.Label
            Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
