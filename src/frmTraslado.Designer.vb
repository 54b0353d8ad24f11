<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTraslado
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
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSumaColectas = New System.Windows.Forms.Label()
        Me.lblSumaMontoLIQ = New System.Windows.Forms.Label()
        Me.lblSumaDiferencia = New System.Windows.Forms.Label()
        Me.lblturno2 = New System.Windows.Forms.Label()
        Me.chkturno2 = New System.Windows.Forms.CheckBox()
        Me.chkturno3 = New System.Windows.Forms.CheckBox()
        Me.lblturno3 = New System.Windows.Forms.Label()
        Me.lblturno4 = New System.Windows.Forms.Label()
        Me.chkturno4 = New System.Windows.Forms.CheckBox()
        Me.lblFoliosLIQ2 = New System.Windows.Forms.Label()
        Me.lblFoliosLIQ3 = New System.Windows.Forms.Label()
        Me.lblFoliosLIQ4 = New System.Windows.Forms.Label()
        Me.lblMontoLIQ2 = New System.Windows.Forms.Label()
        Me.lblMontoLIQ3 = New System.Windows.Forms.Label()
        Me.lblMontoLIQ4 = New System.Windows.Forms.Label()
        Me.lblColectas2 = New System.Windows.Forms.Label()
        Me.lblColectas3 = New System.Windows.Forms.Label()
        Me.lblColectas4 = New System.Windows.Forms.Label()
        Me.lblDiferencia2 = New System.Windows.Forms.Label()
        Me.lblDiferencia3 = New System.Windows.Forms.Label()
        Me.lblDiferencia4 = New System.Windows.Forms.Label()
        Me.lblRemisionT2 = New System.Windows.Forms.Label()
        Me.lblRemisionT3 = New System.Windows.Forms.Label()
        Me.lblRemisionT4 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblMontoLIQACT2 = New System.Windows.Forms.Label()
        Me.lblMontoLIQACT4 = New System.Windows.Forms.Label()
        Me.lblSumaMontoLIQACT = New System.Windows.Forms.Label()
        Me.lblMontoLIQACT3 = New System.Windows.Forms.Label()
        Me.chkturno1 = New System.Windows.Forms.CheckBox()
        Me.lblturno1 = New System.Windows.Forms.Label()
        Me.lblFoliosLIQ1 = New System.Windows.Forms.Label()
        Me.lblMontoLIQ1 = New System.Windows.Forms.Label()
        Me.lblMontoLIQACT1 = New System.Windows.Forms.Label()
        Me.lblColectas1 = New System.Windows.Forms.Label()
        Me.lblDiferencia1 = New System.Windows.Forms.Label()
        Me.lblRemisionT1 = New System.Windows.Forms.Label()
        Me.txtNoRemision = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSellos = New System.Windows.Forms.TextBox()
        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.33503!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 77.66498!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BarraMenu, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.4386!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 74.5614!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1037, 346)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 8
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 2)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label19, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 7, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSumaColectas, 5, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSumaMontoLIQ, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSumaDiferencia, 6, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.lblturno2, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.chkturno2, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.chkturno3, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblturno3, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblturno4, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.chkturno4, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblFoliosLIQ2, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblFoliosLIQ3, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblFoliosLIQ4, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMontoLIQ2, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMontoLIQ3, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMontoLIQ4, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblColectas2, 5, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblColectas3, 5, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblColectas4, 5, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblDiferencia2, 6, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblDiferencia3, 6, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblDiferencia4, 6, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblRemisionT2, 7, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblRemisionT3, 7, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblRemisionT4, 7, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMontoLIQACT2, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMontoLIQACT4, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSumaMontoLIQACT, 4, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMontoLIQACT3, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.chkturno1, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblturno1, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblFoliosLIQ1, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMontoLIQ1, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMontoLIQACT1, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblColectas1, 5, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblDiferencia1, 6, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblRemisionT1, 7, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.txtNoRemision, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtSellos, 6, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 91)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 8
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1031, 252)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label16, 2)
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(3, 62)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(405, 31)
        Me.Label16.TabIndex = 43
        Me.Label16.Text = "TURNOS"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(414, 62)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 31)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "FOLIOS LIQ"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(517, 62)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(97, 31)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "$ LIQ"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(723, 62)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(97, 31)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "COLECTAS"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(929, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 31)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "No Remision"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(826, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 31)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "DIFERENCIA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSumaColectas
        '
        Me.lblSumaColectas.AutoSize = True
        Me.lblSumaColectas.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblSumaColectas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSumaColectas.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumaColectas.ForeColor = System.Drawing.SystemColors.Control
        Me.lblSumaColectas.Location = New System.Drawing.Point(723, 217)
        Me.lblSumaColectas.Name = "lblSumaColectas"
        Me.lblSumaColectas.Size = New System.Drawing.Size(97, 35)
        Me.lblSumaColectas.TabIndex = 60
        Me.lblSumaColectas.Text = "0.00"
        Me.lblSumaColectas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaMontoLIQ
        '
        Me.lblSumaMontoLIQ.AutoSize = True
        Me.lblSumaMontoLIQ.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblSumaMontoLIQ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSumaMontoLIQ.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumaMontoLIQ.ForeColor = System.Drawing.SystemColors.Control
        Me.lblSumaMontoLIQ.Location = New System.Drawing.Point(517, 217)
        Me.lblSumaMontoLIQ.Name = "lblSumaMontoLIQ"
        Me.lblSumaMontoLIQ.Size = New System.Drawing.Size(97, 35)
        Me.lblSumaMontoLIQ.TabIndex = 61
        Me.lblSumaMontoLIQ.Text = "0.00"
        Me.lblSumaMontoLIQ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaDiferencia
        '
        Me.lblSumaDiferencia.AutoSize = True
        Me.lblSumaDiferencia.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblSumaDiferencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSumaDiferencia.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumaDiferencia.ForeColor = System.Drawing.SystemColors.Control
        Me.lblSumaDiferencia.Location = New System.Drawing.Point(826, 217)
        Me.lblSumaDiferencia.Name = "lblSumaDiferencia"
        Me.lblSumaDiferencia.Size = New System.Drawing.Size(97, 35)
        Me.lblSumaDiferencia.TabIndex = 62
        Me.lblSumaDiferencia.Text = "0.00"
        Me.lblSumaDiferencia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblturno2
        '
        Me.lblturno2.AutoSize = True
        Me.lblturno2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblturno2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblturno2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblturno2.Location = New System.Drawing.Point(33, 124)
        Me.lblturno2.Name = "lblturno2"
        Me.lblturno2.Size = New System.Drawing.Size(375, 31)
        Me.lblturno2.TabIndex = 8
        Me.lblturno2.Text = "Turno 2"
        Me.lblturno2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkturno2
        '
        Me.chkturno2.AutoSize = True
        Me.chkturno2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkturno2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkturno2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkturno2.Location = New System.Drawing.Point(3, 127)
        Me.chkturno2.Name = "chkturno2"
        Me.chkturno2.Size = New System.Drawing.Size(24, 25)
        Me.chkturno2.TabIndex = 28
        Me.chkturno2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkturno2.UseVisualStyleBackColor = False
        '
        'chkturno3
        '
        Me.chkturno3.AutoSize = True
        Me.chkturno3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkturno3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkturno3.Location = New System.Drawing.Point(3, 158)
        Me.chkturno3.Name = "chkturno3"
        Me.chkturno3.Size = New System.Drawing.Size(24, 25)
        Me.chkturno3.TabIndex = 29
        Me.chkturno3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkturno3.UseVisualStyleBackColor = True
        '
        'lblturno3
        '
        Me.lblturno3.AutoSize = True
        Me.lblturno3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblturno3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblturno3.Location = New System.Drawing.Point(33, 155)
        Me.lblturno3.Name = "lblturno3"
        Me.lblturno3.Size = New System.Drawing.Size(375, 31)
        Me.lblturno3.TabIndex = 9
        Me.lblturno3.Text = "Turno 3"
        Me.lblturno3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblturno4
        '
        Me.lblturno4.AutoSize = True
        Me.lblturno4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblturno4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblturno4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblturno4.Location = New System.Drawing.Point(33, 186)
        Me.lblturno4.Name = "lblturno4"
        Me.lblturno4.Size = New System.Drawing.Size(375, 31)
        Me.lblturno4.TabIndex = 5
        Me.lblturno4.Text = "Turno 4"
        Me.lblturno4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkturno4
        '
        Me.chkturno4.AutoSize = True
        Me.chkturno4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkturno4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkturno4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkturno4.Location = New System.Drawing.Point(3, 189)
        Me.chkturno4.Name = "chkturno4"
        Me.chkturno4.Size = New System.Drawing.Size(24, 25)
        Me.chkturno4.TabIndex = 47
        Me.chkturno4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkturno4.UseVisualStyleBackColor = False
        '
        'lblFoliosLIQ2
        '
        Me.lblFoliosLIQ2.AutoSize = True
        Me.lblFoliosLIQ2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblFoliosLIQ2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFoliosLIQ2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoliosLIQ2.Location = New System.Drawing.Point(414, 124)
        Me.lblFoliosLIQ2.Name = "lblFoliosLIQ2"
        Me.lblFoliosLIQ2.Size = New System.Drawing.Size(97, 31)
        Me.lblFoliosLIQ2.TabIndex = 32
        Me.lblFoliosLIQ2.Text = "0"
        Me.lblFoliosLIQ2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFoliosLIQ3
        '
        Me.lblFoliosLIQ3.AutoSize = True
        Me.lblFoliosLIQ3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFoliosLIQ3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoliosLIQ3.Location = New System.Drawing.Point(414, 155)
        Me.lblFoliosLIQ3.Name = "lblFoliosLIQ3"
        Me.lblFoliosLIQ3.Size = New System.Drawing.Size(97, 31)
        Me.lblFoliosLIQ3.TabIndex = 33
        Me.lblFoliosLIQ3.Text = "0"
        Me.lblFoliosLIQ3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFoliosLIQ4
        '
        Me.lblFoliosLIQ4.AutoSize = True
        Me.lblFoliosLIQ4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblFoliosLIQ4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFoliosLIQ4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoliosLIQ4.Location = New System.Drawing.Point(414, 186)
        Me.lblFoliosLIQ4.Name = "lblFoliosLIQ4"
        Me.lblFoliosLIQ4.Size = New System.Drawing.Size(97, 31)
        Me.lblFoliosLIQ4.TabIndex = 34
        Me.lblFoliosLIQ4.Text = "0"
        Me.lblFoliosLIQ4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMontoLIQ2
        '
        Me.lblMontoLIQ2.AutoSize = True
        Me.lblMontoLIQ2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblMontoLIQ2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontoLIQ2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoLIQ2.Location = New System.Drawing.Point(517, 124)
        Me.lblMontoLIQ2.Name = "lblMontoLIQ2"
        Me.lblMontoLIQ2.Size = New System.Drawing.Size(97, 31)
        Me.lblMontoLIQ2.TabIndex = 36
        Me.lblMontoLIQ2.Text = "0.00"
        Me.lblMontoLIQ2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMontoLIQ3
        '
        Me.lblMontoLIQ3.AutoSize = True
        Me.lblMontoLIQ3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontoLIQ3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoLIQ3.Location = New System.Drawing.Point(517, 155)
        Me.lblMontoLIQ3.Name = "lblMontoLIQ3"
        Me.lblMontoLIQ3.Size = New System.Drawing.Size(97, 31)
        Me.lblMontoLIQ3.TabIndex = 37
        Me.lblMontoLIQ3.Text = "0.00"
        Me.lblMontoLIQ3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMontoLIQ4
        '
        Me.lblMontoLIQ4.AutoSize = True
        Me.lblMontoLIQ4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblMontoLIQ4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontoLIQ4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoLIQ4.Location = New System.Drawing.Point(517, 186)
        Me.lblMontoLIQ4.Name = "lblMontoLIQ4"
        Me.lblMontoLIQ4.Size = New System.Drawing.Size(97, 31)
        Me.lblMontoLIQ4.TabIndex = 38
        Me.lblMontoLIQ4.Text = "0.00"
        Me.lblMontoLIQ4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblColectas2
        '
        Me.lblColectas2.AutoSize = True
        Me.lblColectas2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblColectas2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColectas2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColectas2.Location = New System.Drawing.Point(723, 124)
        Me.lblColectas2.Name = "lblColectas2"
        Me.lblColectas2.Size = New System.Drawing.Size(97, 31)
        Me.lblColectas2.TabIndex = 40
        Me.lblColectas2.Text = "0.00"
        Me.lblColectas2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblColectas3
        '
        Me.lblColectas3.AutoSize = True
        Me.lblColectas3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColectas3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColectas3.Location = New System.Drawing.Point(723, 155)
        Me.lblColectas3.Name = "lblColectas3"
        Me.lblColectas3.Size = New System.Drawing.Size(97, 31)
        Me.lblColectas3.TabIndex = 41
        Me.lblColectas3.Text = "0.00"
        Me.lblColectas3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblColectas4
        '
        Me.lblColectas4.AutoSize = True
        Me.lblColectas4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblColectas4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColectas4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColectas4.Location = New System.Drawing.Point(723, 186)
        Me.lblColectas4.Name = "lblColectas4"
        Me.lblColectas4.Size = New System.Drawing.Size(97, 31)
        Me.lblColectas4.TabIndex = 42
        Me.lblColectas4.Text = "0.00"
        Me.lblColectas4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDiferencia2
        '
        Me.lblDiferencia2.AutoSize = True
        Me.lblDiferencia2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblDiferencia2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDiferencia2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiferencia2.Location = New System.Drawing.Point(826, 124)
        Me.lblDiferencia2.Name = "lblDiferencia2"
        Me.lblDiferencia2.Size = New System.Drawing.Size(97, 31)
        Me.lblDiferencia2.TabIndex = 57
        Me.lblDiferencia2.Text = "0.00"
        Me.lblDiferencia2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDiferencia3
        '
        Me.lblDiferencia3.AutoSize = True
        Me.lblDiferencia3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDiferencia3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiferencia3.Location = New System.Drawing.Point(826, 155)
        Me.lblDiferencia3.Name = "lblDiferencia3"
        Me.lblDiferencia3.Size = New System.Drawing.Size(97, 31)
        Me.lblDiferencia3.TabIndex = 58
        Me.lblDiferencia3.Text = "0.00"
        Me.lblDiferencia3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDiferencia4
        '
        Me.lblDiferencia4.AutoSize = True
        Me.lblDiferencia4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblDiferencia4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDiferencia4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiferencia4.Location = New System.Drawing.Point(826, 186)
        Me.lblDiferencia4.Name = "lblDiferencia4"
        Me.lblDiferencia4.Size = New System.Drawing.Size(97, 31)
        Me.lblDiferencia4.TabIndex = 59
        Me.lblDiferencia4.Text = "0.00"
        Me.lblDiferencia4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRemisionT2
        '
        Me.lblRemisionT2.AutoSize = True
        Me.lblRemisionT2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblRemisionT2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRemisionT2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemisionT2.Location = New System.Drawing.Point(929, 124)
        Me.lblRemisionT2.Name = "lblRemisionT2"
        Me.lblRemisionT2.Size = New System.Drawing.Size(99, 31)
        Me.lblRemisionT2.TabIndex = 52
        Me.lblRemisionT2.Text = "-"
        Me.lblRemisionT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRemisionT3
        '
        Me.lblRemisionT3.AutoSize = True
        Me.lblRemisionT3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRemisionT3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemisionT3.Location = New System.Drawing.Point(929, 155)
        Me.lblRemisionT3.Name = "lblRemisionT3"
        Me.lblRemisionT3.Size = New System.Drawing.Size(99, 31)
        Me.lblRemisionT3.TabIndex = 53
        Me.lblRemisionT3.Text = "-"
        Me.lblRemisionT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRemisionT4
        '
        Me.lblRemisionT4.AutoSize = True
        Me.lblRemisionT4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblRemisionT4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRemisionT4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemisionT4.Location = New System.Drawing.Point(929, 186)
        Me.lblRemisionT4.Name = "lblRemisionT4"
        Me.lblRemisionT4.Size = New System.Drawing.Size(99, 31)
        Me.lblRemisionT4.TabIndex = 54
        Me.lblRemisionT4.Text = "-"
        Me.lblRemisionT4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(620, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 31)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "$ LIQ ACT"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMontoLIQACT2
        '
        Me.lblMontoLIQACT2.AutoSize = True
        Me.lblMontoLIQACT2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblMontoLIQACT2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontoLIQACT2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoLIQACT2.Location = New System.Drawing.Point(620, 124)
        Me.lblMontoLIQACT2.Name = "lblMontoLIQACT2"
        Me.lblMontoLIQACT2.Size = New System.Drawing.Size(97, 31)
        Me.lblMontoLIQACT2.TabIndex = 64
        Me.lblMontoLIQACT2.Text = "0.00"
        Me.lblMontoLIQACT2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMontoLIQACT4
        '
        Me.lblMontoLIQACT4.AutoSize = True
        Me.lblMontoLIQACT4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblMontoLIQACT4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontoLIQACT4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoLIQACT4.Location = New System.Drawing.Point(620, 186)
        Me.lblMontoLIQACT4.Name = "lblMontoLIQACT4"
        Me.lblMontoLIQACT4.Size = New System.Drawing.Size(97, 31)
        Me.lblMontoLIQACT4.TabIndex = 65
        Me.lblMontoLIQACT4.Text = "0.00"
        Me.lblMontoLIQACT4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaMontoLIQACT
        '
        Me.lblSumaMontoLIQACT.AutoSize = True
        Me.lblSumaMontoLIQACT.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblSumaMontoLIQACT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSumaMontoLIQACT.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumaMontoLIQACT.ForeColor = System.Drawing.SystemColors.Control
        Me.lblSumaMontoLIQACT.Location = New System.Drawing.Point(620, 217)
        Me.lblSumaMontoLIQACT.Name = "lblSumaMontoLIQACT"
        Me.lblSumaMontoLIQACT.Size = New System.Drawing.Size(97, 35)
        Me.lblSumaMontoLIQACT.TabIndex = 66
        Me.lblSumaMontoLIQACT.Text = "0.00"
        Me.lblSumaMontoLIQACT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMontoLIQACT3
        '
        Me.lblMontoLIQACT3.AutoSize = True
        Me.lblMontoLIQACT3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontoLIQACT3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoLIQACT3.Location = New System.Drawing.Point(620, 155)
        Me.lblMontoLIQACT3.Name = "lblMontoLIQACT3"
        Me.lblMontoLIQACT3.Size = New System.Drawing.Size(97, 31)
        Me.lblMontoLIQACT3.TabIndex = 67
        Me.lblMontoLIQACT3.Text = "0.00"
        Me.lblMontoLIQACT3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkturno1
        '
        Me.chkturno1.AutoSize = True
        Me.chkturno1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkturno1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkturno1.Location = New System.Drawing.Point(3, 96)
        Me.chkturno1.Name = "chkturno1"
        Me.chkturno1.Size = New System.Drawing.Size(24, 25)
        Me.chkturno1.TabIndex = 27
        Me.chkturno1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkturno1.UseVisualStyleBackColor = True
        '
        'lblturno1
        '
        Me.lblturno1.AutoSize = True
        Me.lblturno1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblturno1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblturno1.Location = New System.Drawing.Point(33, 93)
        Me.lblturno1.Name = "lblturno1"
        Me.lblturno1.Size = New System.Drawing.Size(375, 31)
        Me.lblturno1.TabIndex = 4
        Me.lblturno1.Text = "Turno 1"
        Me.lblturno1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFoliosLIQ1
        '
        Me.lblFoliosLIQ1.AutoSize = True
        Me.lblFoliosLIQ1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFoliosLIQ1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoliosLIQ1.Location = New System.Drawing.Point(414, 93)
        Me.lblFoliosLIQ1.Name = "lblFoliosLIQ1"
        Me.lblFoliosLIQ1.Size = New System.Drawing.Size(97, 31)
        Me.lblFoliosLIQ1.TabIndex = 31
        Me.lblFoliosLIQ1.Text = "0"
        Me.lblFoliosLIQ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMontoLIQ1
        '
        Me.lblMontoLIQ1.AutoSize = True
        Me.lblMontoLIQ1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontoLIQ1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoLIQ1.Location = New System.Drawing.Point(517, 93)
        Me.lblMontoLIQ1.Name = "lblMontoLIQ1"
        Me.lblMontoLIQ1.Size = New System.Drawing.Size(97, 31)
        Me.lblMontoLIQ1.TabIndex = 35
        Me.lblMontoLIQ1.Text = "0.00"
        Me.lblMontoLIQ1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMontoLIQACT1
        '
        Me.lblMontoLIQACT1.AutoSize = True
        Me.lblMontoLIQACT1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMontoLIQACT1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoLIQACT1.Location = New System.Drawing.Point(620, 93)
        Me.lblMontoLIQACT1.Name = "lblMontoLIQACT1"
        Me.lblMontoLIQACT1.Size = New System.Drawing.Size(97, 31)
        Me.lblMontoLIQACT1.TabIndex = 68
        Me.lblMontoLIQACT1.Text = "0.00"
        Me.lblMontoLIQACT1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblColectas1
        '
        Me.lblColectas1.AutoSize = True
        Me.lblColectas1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColectas1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColectas1.Location = New System.Drawing.Point(723, 93)
        Me.lblColectas1.Name = "lblColectas1"
        Me.lblColectas1.Size = New System.Drawing.Size(97, 31)
        Me.lblColectas1.TabIndex = 39
        Me.lblColectas1.Text = "0.00"
        Me.lblColectas1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDiferencia1
        '
        Me.lblDiferencia1.AutoSize = True
        Me.lblDiferencia1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDiferencia1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiferencia1.Location = New System.Drawing.Point(826, 93)
        Me.lblDiferencia1.Name = "lblDiferencia1"
        Me.lblDiferencia1.Size = New System.Drawing.Size(97, 31)
        Me.lblDiferencia1.TabIndex = 56
        Me.lblDiferencia1.Text = "0.00"
        Me.lblDiferencia1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRemisionT1
        '
        Me.lblRemisionT1.AutoSize = True
        Me.lblRemisionT1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRemisionT1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemisionT1.Location = New System.Drawing.Point(929, 93)
        Me.lblRemisionT1.Name = "lblRemisionT1"
        Me.lblRemisionT1.Size = New System.Drawing.Size(99, 31)
        Me.lblRemisionT1.TabIndex = 51
        Me.lblRemisionT1.Text = "-"
        Me.lblRemisionT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNoRemision
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.txtNoRemision, 2)
        Me.txtNoRemision.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNoRemision.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtNoRemision.Location = New System.Drawing.Point(826, 3)
        Me.txtNoRemision.MaxLength = 10
        Me.txtNoRemision.Name = "txtNoRemision"
        Me.txtNoRemision.Size = New System.Drawing.Size(202, 26)
        Me.txtNoRemision.TabIndex = 49
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label1, 2)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(620, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 31)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "NO REMISION:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label5, 2)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(620, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 31)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "SELLOS:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSellos
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.txtSellos, 2)
        Me.txtSellos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSellos.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtSellos.Location = New System.Drawing.Point(826, 34)
        Me.txtSellos.MaxLength = 50
        Me.txtSellos.Name = "txtSellos"
        Me.txtSellos.Size = New System.Drawing.Size(202, 26)
        Me.txtSellos.TabIndex = 70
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
        Me.BarraMenu.Size = New System.Drawing.Size(1031, 82)
        Me.BarraMenu.TabIndex = 101
        Me.BarraMenu.Titulo = "App Name"
        '
        'frmTraslado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1037, 346)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmTraslado"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmTraslado"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblturno1 As System.Windows.Forms.Label
    Friend WithEvents lblturno2 As System.Windows.Forms.Label
    Friend WithEvents lblturno3 As System.Windows.Forms.Label
    Friend WithEvents lblturno4 As System.Windows.Forms.Label
    Friend WithEvents chkturno1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkturno2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkturno3 As System.Windows.Forms.CheckBox
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents lblFoliosLIQ1 As System.Windows.Forms.Label
    Friend WithEvents lblFoliosLIQ2 As System.Windows.Forms.Label
    Friend WithEvents lblFoliosLIQ3 As System.Windows.Forms.Label
    Friend WithEvents lblFoliosLIQ4 As System.Windows.Forms.Label
    Friend WithEvents lblMontoLIQ1 As System.Windows.Forms.Label
    Friend WithEvents lblMontoLIQ2 As System.Windows.Forms.Label
    Friend WithEvents lblMontoLIQ3 As System.Windows.Forms.Label
    Friend WithEvents lblMontoLIQ4 As System.Windows.Forms.Label
    Friend WithEvents lblColectas1 As System.Windows.Forms.Label
    Friend WithEvents lblColectas2 As System.Windows.Forms.Label
    Friend WithEvents lblColectas3 As System.Windows.Forms.Label
    Friend WithEvents lblColectas4 As System.Windows.Forms.Label
    Friend WithEvents chkturno4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNoRemision As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblRemisionT1 As System.Windows.Forms.Label
    Friend WithEvents lblRemisionT2 As System.Windows.Forms.Label
    Friend WithEvents lblRemisionT3 As System.Windows.Forms.Label
    Friend WithEvents lblRemisionT4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblDiferencia1 As System.Windows.Forms.Label
    Friend WithEvents lblDiferencia2 As System.Windows.Forms.Label
    Friend WithEvents lblDiferencia3 As System.Windows.Forms.Label
    Friend WithEvents lblDiferencia4 As System.Windows.Forms.Label
    Friend WithEvents lblSumaColectas As System.Windows.Forms.Label
    Friend WithEvents lblSumaMontoLIQ As System.Windows.Forms.Label
    Friend WithEvents lblSumaDiferencia As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblMontoLIQACT2 As System.Windows.Forms.Label
    Friend WithEvents lblMontoLIQACT4 As System.Windows.Forms.Label
    Friend WithEvents lblSumaMontoLIQACT As System.Windows.Forms.Label
    Friend WithEvents lblMontoLIQACT3 As System.Windows.Forms.Label
    Friend WithEvents lblMontoLIQACT1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSellos As System.Windows.Forms.TextBox
End Class
