' Stand-in for the company's RG.Controls library: ctrBarraMenusDesplegable, the vertical menu of ctrBotonFijo buttons.
Namespace RG.Controls

    ''' <summary>
    ''' A column of menu buttons. Clicking one selects it (and unselects the others) and raises
    ''' Click_Boton with its Texto.
    ''' </summary>
    Public Class ctrBarraMenusDesplegable
        Inherits UserControl

        Public Event Click_Boton(ByVal Nombre As String)

        Private flpBotones As FlowLayoutPanel

        Public Sub New()
            flpBotones = New FlowLayoutPanel
            With flpBotones
                .Dock = DockStyle.Fill
                .FlowDirection = FlowDirection.TopDown
                .WrapContents = False
                .AutoScroll = True
            End With
            Me.Controls.Add(flpBotones)
        End Sub

        Public Sub AgregarBoton(ByVal b As ctrBotonFijo)
            b.Width = Math.Max(b.Width, flpBotones.ClientSize.Width - b.Margin.Horizontal)
            AddHandler b.Click, AddressOf Boton_Click
            flpBotones.Controls.Add(b)
        End Sub

        Private Sub Boton_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim b As ctrBotonFijo = CType(sender, ctrBotonFijo)
            For Each otro As Control In flpBotones.Controls
                If TypeOf otro Is ctrBotonFijo Then CType(otro, ctrBotonFijo).Seleccionado = otro Is b
            Next
            RaiseEvent Click_Boton(b.Texto)
        End Sub

    End Class

End Namespace
