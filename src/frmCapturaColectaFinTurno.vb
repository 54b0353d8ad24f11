''' <summary>
''' End-of-shift collection. Not yet joined.
''' </summary>
Public Class frmCapturaColectaFinTurno
    Inherits System.Windows.Forms.Form
End Class
