''' <summary>
''' The station's transactions of the day. Not yet joined.
''' </summary>
Public Class frmTransacciones
    Inherits System.Windows.Forms.Form
End Class
