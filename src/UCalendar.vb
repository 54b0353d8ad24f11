''' <summary>
''' Month calendar of frmCalendario. Not yet joined: only the declarations frmCalendario uses.
''' </summary>
Public Class UCalendar
    Inherits System.Windows.Forms.UserControl

    Public Event Pendientes_Click(ByVal sender As Object)
    Public Event Terminados_Click(ByVal sender As Object)
    Public Event Cancelados_Click(ByVal sender As Object)

    Public Sub Cargar_Dias(ByVal Mes As Integer, ByVal Anio As Integer)
    End Sub

    Public Sub Asignar_Cantidades(ByVal Pendientes As Integer, ByVal Terminados As Integer, ByVal Cancelados As Integer, ByVal fecha As String)
    End Sub
End Class
