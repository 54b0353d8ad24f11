''' <summary>
''' The station's deposits of the day. Not yet joined.
''' </summary>
Public Class frmDepositos
    Inherits System.Windows.Forms.Form
End Class
