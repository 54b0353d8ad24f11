''' <summary>
''' The report window that frmFacturasE keeps beside its viewer. Nothing shows it yet.
''' </summary>
Public Class frmReporteMain
    Inherits System.Windows.Forms.Form
End Class
