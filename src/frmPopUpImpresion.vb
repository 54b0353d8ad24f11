''' <summary>
''' Progress of the invoice printing. Not yet joined: only the declarations frmFacturasE uses.
''' </summary>
Public Class frmPopUpImpresion
    Inherits System.Windows.Forms.Form

    Public Property Totales As Integer
    Public Property Procesadas As Integer
    Public Property Correctas As Integer
    Public Property Errores As Integer
    Public Property Factura As String

    Public Sub Cerrar()
    End Sub
End Class
