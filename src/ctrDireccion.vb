''' <summary>
''' One address card: the address fields as one text and, where SePuedeSeleccionar, a box that
''' marks it as the chosen address.
''' </summary>
Public Class ctrDireccion
    Public Property ID As Integer
    Public Property Calle As String
    Public Property NoExt As String
    Public Property NoInt As String
    Public Property Colonia As String
    Public Property Ciudad As String
    Public Property CodigoPostal As String
    Public Property Direccion As String

    Public Property Seleccion As Boolean
        Get
            Return chkSeleccion.Checked
        End Get
        Set(ByVal value As Boolean)
            chkSeleccion.Checked = value
        End Set
    End Property

    Public Property SePuedeSeleccionar As Boolean
        Get
            Return chkSeleccion.Visible
        End Get
        Set(ByVal value As Boolean)
            chkSeleccion.Visible = value
        End Set
    End Property

    Public Overrides Sub Refresh()
        lblDireccion.Text = Trim(Calle & " " & NoExt & If(NoInt <> "", " Int. " & NoInt, "")) & ", " & Colonia & ", " & Ciudad & " C.P. " & CodigoPostal & If(Direccion <> "", ControlChars.CrLf & Direccion, "")
        MyBase.Refresh()
    End Sub
End Class
