''' <summary>
''' Station, company and client data of the Rentas page. Not yet joined: only the declarations
''' that frmFacturasE uses.
''' </summary>
Public Class ctrDatos
    Inherits System.Windows.Forms.UserControl

    Public Event Busqueda_Permitida()
    Public Event Busqueda_Correcta()
    Public Event Error_Datos(ByVal Mensaje As String)
    Public Event DireccionSeleccionada(ByVal ID As Integer)

    Public Property DatosEstaciones As DataTable
    Public Property PermisoAgregarFactura As Boolean
    Public Property TipoPago As String()
    Public Property CuentaPago As String()
    Public ReadOnly Property Empresa As New wsFactura.Empresa
    Public ReadOnly Property Cliente As New wsFactura.Cliente
    Public ReadOnly Property ClienteCredito As New wsFactura.ClienteCredito

    Public Sub Habilita()
    End Sub

    Public Sub Deshabilita()
    End Sub

    Public Sub Limpiar()
    End Sub
End Class
