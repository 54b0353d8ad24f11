<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrReportes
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnListadodeNotasPagadas = New System.Windows.Forms.Button
        Me.btnComisiondeVales = New System.Windows.Forms.Button
        Me.btnValesdelMes = New System.Windows.Forms.Button
        Me.btnBalancedeVales = New System.Windows.Forms.Button
        Me.btnListadodeCuadredeNotas = New System.Windows.Forms.Button
        Me.btnListadodeTransacciones = New System.Windows.Forms.Button
        Me.btnListadodeFacturas = New System.Windows.Forms.Button
        Me.btnListadodeNotas = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnListadodeCuadredeNotas, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnListadodeTransacciones, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnListadodeFacturas, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnListadodeNotas, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnBalancedeVales, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnComisiondeVales, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnValesdelMes, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnListadodeNotasPagadas, 1, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(644, 483)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnListadodeNotasPagadas
        '
        Me.btnListadodeNotasPagadas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnListadodeNotasPagadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnListadodeNotasPagadas.Location = New System.Drawing.Point(325, 207)
        Me.btnListadodeNotasPagadas.Name = "btnListadodeNotasPagadas"
        Me.btnListadodeNotasPagadas.Size = New System.Drawing.Size(316, 62)
        Me.btnListadodeNotasPagadas.TabIndex = 12
        Me.btnListadodeNotasPagadas.Text = "Listado de Notas Pagadas"
        Me.btnListadodeNotasPagadas.UseVisualStyleBackColor = True
        '
        'btnComisiondeVales
        '
        Me.btnComisiondeVales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnComisiondeVales.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComisiondeVales.Location = New System.Drawing.Point(3, 207)
        Me.btnComisiondeVales.Name = "btnComisiondeVales"
        Me.btnComisiondeVales.Size = New System.Drawing.Size(316, 62)
        Me.btnComisiondeVales.TabIndex = 8
        Me.btnComisiondeVales.Text = "Comisión de Vales"
        Me.btnComisiondeVales.UseVisualStyleBackColor = True
        '
        'btnValesdelMes
        '
        Me.btnValesdelMes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnValesdelMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnValesdelMes.Location = New System.Drawing.Point(325, 139)
        Me.btnValesdelMes.Name = "btnValesdelMes"
        Me.btnValesdelMes.Size = New System.Drawing.Size(316, 62)
        Me.btnValesdelMes.TabIndex = 7
        Me.btnValesdelMes.Text = "Vales del Mes"
        Me.btnValesdelMes.UseVisualStyleBackColor = True
        '
        'btnBalancedeVales
        '
        Me.btnBalancedeVales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBalancedeVales.Enabled = False
        Me.btnBalancedeVales.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBalancedeVales.Location = New System.Drawing.Point(3, 139)
        Me.btnBalancedeVales.Name = "btnBalancedeVales"
        Me.btnBalancedeVales.Size = New System.Drawing.Size(316, 62)
        Me.btnBalancedeVales.TabIndex = 6
        Me.btnBalancedeVales.Text = "Balance de Vales"
        Me.btnBalancedeVales.UseVisualStyleBackColor = True
        '
        'btnListadodeCuadredeNotas
        '
        Me.btnListadodeCuadredeNotas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnListadodeCuadredeNotas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnListadodeCuadredeNotas.Location = New System.Drawing.Point(325, 71)
        Me.btnListadodeCuadredeNotas.Name = "btnListadodeCuadredeNotas"
        Me.btnListadodeCuadredeNotas.Size = New System.Drawing.Size(316, 62)
        Me.btnListadodeCuadredeNotas.TabIndex = 3
        Me.btnListadodeCuadredeNotas.Text = "Listado de Cuadre de Notas"
        Me.btnListadodeCuadredeNotas.UseVisualStyleBackColor = True
        '
        'btnListadodeTransacciones
        '
        Me.btnListadodeTransacciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnListadodeTransacciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnListadodeTransacciones.Location = New System.Drawing.Point(3, 71)
        Me.btnListadodeTransacciones.Name = "btnListadodeTransacciones"
        Me.btnListadodeTransacciones.Size = New System.Drawing.Size(316, 62)
        Me.btnListadodeTransacciones.TabIndex = 2
        Me.btnListadodeTransacciones.Text = "Listado de Transacciones UG"
        Me.btnListadodeTransacciones.UseVisualStyleBackColor = True
        '
        'btnListadodeFacturas
        '
        Me.btnListadodeFacturas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnListadodeFacturas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnListadodeFacturas.Location = New System.Drawing.Point(325, 3)
        Me.btnListadodeFacturas.Name = "btnListadodeFacturas"
        Me.btnListadodeFacturas.Size = New System.Drawing.Size(316, 62)
        Me.btnListadodeFacturas.TabIndex = 1
        Me.btnListadodeFacturas.Text = "Listado de Facturas"
        Me.btnListadodeFacturas.UseVisualStyleBackColor = True
        '
        'btnListadodeNotas
        '
        Me.btnListadodeNotas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnListadodeNotas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnListadodeNotas.Location = New System.Drawing.Point(3, 3)
        Me.btnListadodeNotas.Name = "btnListadodeNotas"
        Me.btnListadodeNotas.Size = New System.Drawing.Size(316, 62)
        Me.btnListadodeNotas.TabIndex = 0
        Me.btnListadodeNotas.Text = "Listado de Notas"
        Me.btnListadodeNotas.UseVisualStyleBackColor = True
        '
        'usrReportes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "usrReportes"
        Me.Size = New System.Drawing.Size(644, 483)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnListadodeNotasPagadas As System.Windows.Forms.Button
    Friend WithEvents btnComisiondeVales As System.Windows.Forms.Button
    Friend WithEvents btnValesdelMes As System.Windows.Forms.Button
    Friend WithEvents btnBalancedeVales As System.Windows.Forms.Button
    Friend WithEvents btnListadodeCuadredeNotas As System.Windows.Forms.Button
    Friend WithEvents btnListadodeTransacciones As System.Windows.Forms.Button
    Friend WithEvents btnListadodeFacturas As System.Windows.Forms.Button
    Friend WithEvents btnListadodeNotas As System.Windows.Forms.Button

End Class
