<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrDireccion
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkSeleccion = New System.Windows.Forms.CheckBox()
        Me.lblDireccion = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'chkSeleccion
        '
        Me.chkSeleccion.Dock = System.Windows.Forms.DockStyle.Left
        Me.chkSeleccion.Name = "chkSeleccion"
        Me.chkSeleccion.Size = New System.Drawing.Size(24, 57)
        Me.chkSeleccion.Visible = False
        '
        'lblDireccion
        '
        Me.lblDireccion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDireccion.Name = "lblDireccion"
        '
        'ctrDireccion
        '
        Me.Controls.Add(Me.lblDireccion)
        Me.Controls.Add(Me.chkSeleccion)
        Me.Name = "ctrDireccion"
        Me.Size = New System.Drawing.Size(933, 57)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents chkSeleccion As System.Windows.Forms.CheckBox
    Friend WithEvents lblDireccion As System.Windows.Forms.Label
End Class
