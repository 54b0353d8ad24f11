<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrColectas
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.lblEstacion = New System.Windows.Forms.Label()
        Me.cboEstacionesColectas = New System.Windows.Forms.ComboBox()
        Me.lblTipopoliza = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtFecha = New System.Windows.Forms.DateTimePicker()
        Me.dgcolectas = New System.Windows.Forms.DataGridView()
        Me.cboTurno = New System.Windows.Forms.ComboBox()
        Me.btnDespachadores = New System.Windows.Forms.Button()
        Me.btnHoja = New System.Windows.Forms.Button()
        Me.lblFolios = New System.Windows.Forms.Label()
        Me.lblConsulta = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgcolectas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblEstacion, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cboEstacionesColectas, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTipopoliza, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.dtFecha, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.dgcolectas, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cboTurno, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnDespachadores, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnHoja, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFolios, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblConsulta, 2, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(843, 418)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblEstacion
        '
        Me.lblEstacion.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEstacion.AutoSize = True
        Me.lblEstacion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblEstacion.Location = New System.Drawing.Point(0, 2)
        Me.lblEstacion.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEstacion.Name = "lblEstacion"
        Me.lblEstacion.Size = New System.Drawing.Size(67, 20)
        Me.lblEstacion.TabIndex = 3
        Me.lblEstacion.Text = "Estación:"
        '
        'cboEstacionesColectas
        '
        Me.cboEstacionesColectas.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboEstacionesColectas.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TableLayoutPanel1.SetColumnSpan(Me.cboEstacionesColectas, 3)
        Me.cboEstacionesColectas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboEstacionesColectas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstacionesColectas.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboEstacionesColectas.FormattingEnabled = True
        Me.cboEstacionesColectas.Location = New System.Drawing.Point(67, 0)
        Me.cboEstacionesColectas.Margin = New System.Windows.Forms.Padding(0)
        Me.cboEstacionesColectas.Name = "cboEstacionesColectas"
        Me.cboEstacionesColectas.Size = New System.Drawing.Size(776, 28)
        Me.cboEstacionesColectas.TabIndex = 4
        '
        'lblTipopoliza
        '
        Me.lblTipopoliza.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTipopoliza.AutoSize = True
        Me.lblTipopoliza.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTipopoliza.Location = New System.Drawing.Point(17, 27)
        Me.lblTipopoliza.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTipopoliza.Name = "lblTipopoliza"
        Me.lblTipopoliza.Size = New System.Drawing.Size(50, 20)
        Me.lblTipopoliza.TabIndex = 5
        Me.lblTipopoliza.Text = "Fecha:"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(17, 52)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Turno:"
        '
        'dtFecha
        '
        Me.dtFecha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtFecha.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.dtFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFecha.Location = New System.Drawing.Point(67, 25)
        Me.dtFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.dtFecha.Name = "dtFecha"
        Me.dtFecha.Size = New System.Drawing.Size(253, 26)
        Me.dtFecha.TabIndex = 7
        '
        'dgcolectas
        '
        Me.dgcolectas.AllowUserToAddRows = False
        Me.dgcolectas.AllowUserToDeleteRows = False
        Me.dgcolectas.AllowUserToResizeColumns = False
        Me.dgcolectas.AllowUserToResizeRows = False
        Me.dgcolectas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgcolectas, 4)
        Me.dgcolectas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgcolectas.Location = New System.Drawing.Point(3, 78)
        Me.dgcolectas.MultiSelect = False
        Me.dgcolectas.Name = "dgcolectas"
        Me.dgcolectas.ReadOnly = True
        Me.dgcolectas.RowHeadersVisible = False
        Me.dgcolectas.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgcolectas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgcolectas.ShowCellErrors = False
        Me.dgcolectas.ShowCellToolTips = False
        Me.dgcolectas.ShowEditingIcon = False
        Me.dgcolectas.ShowRowErrors = False
        Me.dgcolectas.Size = New System.Drawing.Size(837, 337)
        Me.dgcolectas.TabIndex = 8
        '
        'cboTurno
        '
        Me.cboTurno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboTurno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTurno.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cboTurno.FormattingEnabled = True
        Me.cboTurno.Location = New System.Drawing.Point(70, 53)
        Me.cboTurno.Name = "cboTurno"
        Me.cboTurno.Size = New System.Drawing.Size(247, 28)
        Me.cboTurno.TabIndex = 18
        '
        'btnDespachadores
        '
        Me.btnDespachadores.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnDespachadores.AutoSize = True
        Me.btnDespachadores.Location = New System.Drawing.Point(701, 28)
        Me.btnDespachadores.Name = "btnDespachadores"
        Me.btnDespachadores.Size = New System.Drawing.Size(139, 19)
        Me.btnDespachadores.TabIndex = 20
        Me.btnDespachadores.Text = "Obtener Despachadores"
        Me.btnDespachadores.UseVisualStyleBackColor = True
        '
        'btnHoja
        '
        Me.btnHoja.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnHoja.AutoSize = True
        Me.btnHoja.Location = New System.Drawing.Point(701, 53)
        Me.btnHoja.Name = "btnHoja"
        Me.btnHoja.Size = New System.Drawing.Size(139, 19)
        Me.btnHoja.TabIndex = 19
        Me.btnHoja.Text = "Generar Hoja de Traslado"
        Me.btnHoja.UseVisualStyleBackColor = True
        '
        'lblFolios
        '
        Me.lblFolios.AutoSize = True
        Me.lblFolios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFolios.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblFolios.Location = New System.Drawing.Point(320, 50)
        Me.lblFolios.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFolios.Name = "lblFolios"
        Me.lblFolios.Size = New System.Drawing.Size(349, 25)
        Me.lblFolios.TabIndex = 21
        Me.lblFolios.Text = "Turno:"
        Me.lblFolios.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConsulta
        '
        Me.lblConsulta.AutoSize = True
        Me.lblConsulta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblConsulta.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblConsulta.Location = New System.Drawing.Point(323, 25)
        Me.lblConsulta.Name = "lblConsulta"
        Me.lblConsulta.Size = New System.Drawing.Size(343, 25)
        Me.lblConsulta.TabIndex = 22
        Me.lblConsulta.Text = "Consulta"
        Me.lblConsulta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'usrColectas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "usrColectas"
        Me.Size = New System.Drawing.Size(843, 418)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgcolectas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblEstacion As System.Windows.Forms.Label
    Friend WithEvents cboEstacionesColectas As System.Windows.Forms.ComboBox
    Friend WithEvents lblTipopoliza As System.Windows.Forms.Label
    Friend WithEvents dtFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgcolectas As System.Windows.Forms.DataGridView
    Friend WithEvents btnHoja As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboTurno As System.Windows.Forms.ComboBox
    Friend WithEvents btnDespachadores As System.Windows.Forms.Button
    Friend WithEvents lblFolios As System.Windows.Forms.Label
    Friend WithEvents lblConsulta As System.Windows.Forms.Label

End Class
