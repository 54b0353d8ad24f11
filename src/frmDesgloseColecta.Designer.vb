<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDesgloseColecta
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
        Me.tbMenu = New System.Windows.Forms.TableLayoutPanel
        Me.BarraMenu = New RG.Controls.ctrBarraMenusDinamico
        Me.tbCuerpo = New System.Windows.Forms.TableLayoutPanel
        Me.lblDiferencia = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.tbEncabezado = New System.Windows.Forms.TableLayoutPanel
        Me.lblBilletes = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblTurno = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblEstacion = New System.Windows.Forms.Label
        Me.lblFecha = New System.Windows.Forms.Label
        Me.lblNoColecta = New System.Windows.Forms.Label
        Me.lblFolioCorte = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblMonedas = New System.Windows.Forms.Label
        Me.txtNoBolsa = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblsumabilletes = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblsumamorralla = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.dgBilletes = New System.Windows.Forms.DataGridView
        Me.dgMonedas = New System.Windows.Forms.DataGridView
        Me.tbMenu.SuspendLayout()
        Me.tbCuerpo.SuspendLayout()
        Me.tbEncabezado.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.dgBilletes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgMonedas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbMenu
        '
        Me.tbMenu.ColumnCount = 1
        Me.tbMenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbMenu.Controls.Add(Me.BarraMenu, 0, 0)
        Me.tbMenu.Controls.Add(Me.tbCuerpo, 0, 1)
        Me.tbMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbMenu.Location = New System.Drawing.Point(0, 0)
        Me.tbMenu.Name = "tbMenu"
        Me.tbMenu.RowCount = 2
        Me.tbMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tbMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbMenu.Size = New System.Drawing.Size(729, 545)
        Me.tbMenu.TabIndex = 6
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
        Me.BarraMenu.Size = New System.Drawing.Size(723, 54)
        Me.BarraMenu.TabIndex = 100
        Me.BarraMenu.Titulo = "App Name"
        '
        'tbCuerpo
        '
        Me.tbCuerpo.ColumnCount = 2
        Me.tbCuerpo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tbCuerpo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tbCuerpo.Controls.Add(Me.lblDiferencia, 1, 3)
        Me.tbCuerpo.Controls.Add(Me.Label17, 0, 3)
        Me.tbCuerpo.Controls.Add(Me.tbEncabezado, 0, 0)
        Me.tbCuerpo.Controls.Add(Me.TableLayoutPanel1, 0, 2)
        Me.tbCuerpo.Controls.Add(Me.TableLayoutPanel2, 1, 2)
        Me.tbCuerpo.Controls.Add(Me.dgBilletes, 0, 1)
        Me.tbCuerpo.Controls.Add(Me.dgMonedas, 1, 1)
        Me.tbCuerpo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbCuerpo.Location = New System.Drawing.Point(3, 63)
        Me.tbCuerpo.Name = "tbCuerpo"
        Me.tbCuerpo.RowCount = 4
        Me.tbCuerpo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 27.51196!))
        Me.tbCuerpo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 72.48804!))
        Me.tbCuerpo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tbCuerpo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tbCuerpo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbCuerpo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbCuerpo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbCuerpo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbCuerpo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbCuerpo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbCuerpo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbCuerpo.Size = New System.Drawing.Size(723, 479)
        Me.tbCuerpo.TabIndex = 101
        '
        'lblDiferencia
        '
        Me.lblDiferencia.AutoSize = True
        Me.lblDiferencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDiferencia.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblDiferencia.Location = New System.Drawing.Point(361, 448)
        Me.lblDiferencia.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDiferencia.Name = "lblDiferencia"
        Me.lblDiferencia.Size = New System.Drawing.Size(362, 31)
        Me.lblDiferencia.TabIndex = 22
        Me.lblDiferencia.Text = "0.00"
        Me.lblDiferencia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(0, 448)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(361, 31)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Diferencia:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbEncabezado
        '
        Me.tbEncabezado.ColumnCount = 4
        Me.tbCuerpo.SetColumnSpan(Me.tbEncabezado, 2)
        Me.tbEncabezado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tbEncabezado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tbEncabezado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tbEncabezado.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tbEncabezado.Controls.Add(Me.lblBilletes, 0, 3)
        Me.tbEncabezado.Controls.Add(Me.Label12, 0, 2)
        Me.tbEncabezado.Controls.Add(Me.lblTurno, 0, 2)
        Me.tbEncabezado.Controls.Add(Me.Label1, 0, 1)
        Me.tbEncabezado.Controls.Add(Me.Label4, 0, 0)
        Me.tbEncabezado.Controls.Add(Me.lblEstacion, 1, 0)
        Me.tbEncabezado.Controls.Add(Me.lblFecha, 1, 1)
        Me.tbEncabezado.Controls.Add(Me.lblNoColecta, 3, 0)
        Me.tbEncabezado.Controls.Add(Me.lblFolioCorte, 3, 1)
        Me.tbEncabezado.Controls.Add(Me.Label5, 2, 0)
        Me.tbEncabezado.Controls.Add(Me.Label3, 2, 1)
        Me.tbEncabezado.Controls.Add(Me.Label11, 2, 2)
        Me.tbEncabezado.Controls.Add(Me.lblMonedas, 2, 3)
        Me.tbEncabezado.Controls.Add(Me.txtNoBolsa, 3, 2)
        Me.tbEncabezado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbEncabezado.Location = New System.Drawing.Point(3, 3)
        Me.tbEncabezado.Name = "tbEncabezado"
        Me.tbEncabezado.RowCount = 4
        Me.tbEncabezado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tbEncabezado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tbEncabezado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tbEncabezado.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tbEncabezado.Size = New System.Drawing.Size(717, 109)
        Me.tbEncabezado.TabIndex = 0
        '
        'lblBilletes
        '
        Me.lblBilletes.AutoSize = True
        Me.lblBilletes.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.tbEncabezado.SetColumnSpan(Me.lblBilletes, 2)
        Me.lblBilletes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBilletes.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblBilletes.Location = New System.Drawing.Point(0, 75)
        Me.lblBilletes.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBilletes.Name = "lblBilletes"
        Me.lblBilletes.Size = New System.Drawing.Size(343, 34)
        Me.lblBilletes.TabIndex = 23
        Me.lblBilletes.Text = "Desgloce Billete Moneda Nacional"
        Me.lblBilletes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(0, 50)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 25)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Turno:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTurno
        '
        Me.lblTurno.AutoSize = True
        Me.lblTurno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTurno.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTurno.Location = New System.Drawing.Point(50, 50)
        Me.lblTurno.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTurno.Name = "lblTurno"
        Me.lblTurno.Size = New System.Drawing.Size(293, 25)
        Me.lblTurno.TabIndex = 10
        Me.lblTurno.Text = "0.00"
        Me.lblTurno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(0, 25)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 25)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Fecha:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 25)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "EESS:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEstacion
        '
        Me.lblEstacion.AutoSize = True
        Me.lblEstacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstacion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblEstacion.Location = New System.Drawing.Point(50, 0)
        Me.lblEstacion.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEstacion.Name = "lblEstacion"
        Me.lblEstacion.Size = New System.Drawing.Size(293, 25)
        Me.lblEstacion.TabIndex = 13
        Me.lblEstacion.Text = "Precio"
        Me.lblEstacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFecha
        '
        Me.lblFecha.AutoSize = True
        Me.lblFecha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFecha.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblFecha.Location = New System.Drawing.Point(50, 25)
        Me.lblFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(293, 25)
        Me.lblFecha.TabIndex = 14
        Me.lblFecha.Text = "Precio"
        Me.lblFecha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNoColecta
        '
        Me.lblNoColecta.AutoSize = True
        Me.lblNoColecta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNoColecta.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblNoColecta.Location = New System.Drawing.Point(423, 0)
        Me.lblNoColecta.Margin = New System.Windows.Forms.Padding(0)
        Me.lblNoColecta.Name = "lblNoColecta"
        Me.lblNoColecta.Size = New System.Drawing.Size(294, 25)
        Me.lblNoColecta.TabIndex = 15
        Me.lblNoColecta.Text = "0.00"
        Me.lblNoColecta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFolioCorte
        '
        Me.lblFolioCorte.AutoSize = True
        Me.lblFolioCorte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFolioCorte.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblFolioCorte.Location = New System.Drawing.Point(423, 25)
        Me.lblFolioCorte.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFolioCorte.Name = "lblFolioCorte"
        Me.lblFolioCorte.Size = New System.Drawing.Size(294, 25)
        Me.lblFolioCorte.TabIndex = 16
        Me.lblFolioCorte.Text = "0.00"
        Me.lblFolioCorte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(343, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 25)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "No Colecta:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(343, 25)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 25)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Folio corte:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(343, 50)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 25)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "No Bolsa:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMonedas
        '
        Me.lblMonedas.AutoSize = True
        Me.lblMonedas.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.tbEncabezado.SetColumnSpan(Me.lblMonedas, 2)
        Me.lblMonedas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMonedas.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblMonedas.Location = New System.Drawing.Point(343, 75)
        Me.lblMonedas.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMonedas.Name = "lblMonedas"
        Me.lblMonedas.Size = New System.Drawing.Size(374, 34)
        Me.lblMonedas.TabIndex = 20
        Me.lblMonedas.Text = "Desgloce Moralla Moneda Nacional"
        Me.lblMonedas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNoBolsa
        '
        Me.txtNoBolsa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNoBolsa.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtNoBolsa.Location = New System.Drawing.Point(426, 53)
        Me.txtNoBolsa.MaxLength = 30
        Me.txtNoBolsa.Name = "txtNoBolsa"
        Me.txtNoBolsa.Size = New System.Drawing.Size(288, 26)
        Me.txtNoBolsa.TabIndex = 24
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblsumabilletes, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 421)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(355, 24)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'lblsumabilletes
        '
        Me.lblsumabilletes.AutoSize = True
        Me.lblsumabilletes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsumabilletes.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblsumabilletes.Location = New System.Drawing.Point(177, 0)
        Me.lblsumabilletes.Margin = New System.Windows.Forms.Padding(0)
        Me.lblsumabilletes.Name = "lblsumabilletes"
        Me.lblsumabilletes.Size = New System.Drawing.Size(178, 24)
        Me.lblsumabilletes.TabIndex = 21
        Me.lblsumabilletes.Text = "0.00"
        Me.lblsumabilletes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(177, 24)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Suma Billetes:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblsumamorralla, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(364, 421)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(356, 24)
        Me.TableLayoutPanel2.TabIndex = 12
        '
        'lblsumamorralla
        '
        Me.lblsumamorralla.AutoSize = True
        Me.lblsumamorralla.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblsumamorralla.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblsumamorralla.Location = New System.Drawing.Point(178, 0)
        Me.lblsumamorralla.Margin = New System.Windows.Forms.Padding(0)
        Me.lblsumamorralla.Name = "lblsumamorralla"
        Me.lblsumamorralla.Size = New System.Drawing.Size(178, 24)
        Me.lblsumamorralla.TabIndex = 21
        Me.lblsumamorralla.Text = "0.00"
        Me.lblsumamorralla.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(178, 24)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Suma Moralla:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgBilletes
        '
        Me.dgBilletes.AllowDrop = True
        Me.dgBilletes.AllowUserToAddRows = False
        Me.dgBilletes.AllowUserToDeleteRows = False
        Me.dgBilletes.AllowUserToResizeColumns = False
        Me.dgBilletes.AllowUserToResizeRows = False
        Me.dgBilletes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBilletes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgBilletes.Location = New System.Drawing.Point(3, 118)
        Me.dgBilletes.MultiSelect = False
        Me.dgBilletes.Name = "dgBilletes"
        Me.dgBilletes.RowHeadersVisible = False
        Me.dgBilletes.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgBilletes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgBilletes.ShowCellErrors = False
        Me.dgBilletes.ShowCellToolTips = False
        Me.dgBilletes.ShowEditingIcon = False
        Me.dgBilletes.ShowRowErrors = False
        Me.dgBilletes.Size = New System.Drawing.Size(355, 297)
        Me.dgBilletes.TabIndex = 1016
        '
        'dgMonedas
        '
        Me.dgMonedas.AllowDrop = True
        Me.dgMonedas.AllowUserToAddRows = False
        Me.dgMonedas.AllowUserToDeleteRows = False
        Me.dgMonedas.AllowUserToResizeColumns = False
        Me.dgMonedas.AllowUserToResizeRows = False
        Me.dgMonedas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgMonedas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgMonedas.Location = New System.Drawing.Point(364, 118)
        Me.dgMonedas.MultiSelect = False
        Me.dgMonedas.Name = "dgMonedas"
        Me.dgMonedas.RowHeadersVisible = False
        Me.dgMonedas.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgMonedas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgMonedas.ShowCellErrors = False
        Me.dgMonedas.ShowCellToolTips = False
        Me.dgMonedas.ShowEditingIcon = False
        Me.dgMonedas.ShowRowErrors = False
        Me.dgMonedas.Size = New System.Drawing.Size(356, 297)
        Me.dgMonedas.TabIndex = 1017
        '
        'frmDesgloseColecta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(729, 545)
        Me.Controls.Add(Me.tbMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmDesgloseColecta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDesgloseColecta"
        Me.tbMenu.ResumeLayout(False)
        Me.tbCuerpo.ResumeLayout(False)
        Me.tbCuerpo.PerformLayout()
        Me.tbEncabezado.ResumeLayout(False)
        Me.tbEncabezado.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.dgBilletes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgMonedas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbMenu As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BarraMenu As RG.Controls.ctrBarraMenusDinamico
    Friend WithEvents tbCuerpo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tbEncabezado As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblTurno As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblEstacion As System.Windows.Forms.Label
    Friend WithEvents lblFecha As System.Windows.Forms.Label
    Friend WithEvents lblNoColecta As System.Windows.Forms.Label
    Friend WithEvents lblFolioCorte As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblBilletes As System.Windows.Forms.Label
    Friend WithEvents lblMonedas As System.Windows.Forms.Label
    Friend WithEvents lblDiferencia As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblsumabilletes As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblsumamorralla As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents dgBilletes As System.Windows.Forms.DataGridView
    Friend WithEvents dgMonedas As System.Windows.Forms.DataGridView
    Friend WithEvents txtNoBolsa As System.Windows.Forms.TextBox
End Class
