''' <summary>
''' Consumption notes page. Not yet joined: only the declarations that frmFacturasE uses.
''' </summary>
Public Class ctrCapturaNotas
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents cboEstaciones As New System.Windows.Forms.ComboBox

    Public Sub EstadoInicio4()
    End Sub

    Public Sub procesar()
    End Sub

    Public Sub busca_cliente_nombre()
    End Sub
End Class
