' Stand-in for the company's RG.Controls library: ModShared, which shows a pop-up window modally over a dimmed background.
Namespace RG.Controls

    Public Module ModShared

        ''' <summary>
        ''' The dimming window behind the last pop-up. The caller disposes it when done.
        ''' </summary>
        Public fondo As Form

        ''' <summary>
        ''' Shows frm modally and returns its DialogResult. With ConFondo, a dark half-transparent
        ''' window first covers the active window while frm is open.
        ''' </summary>
        Public Function MostrarPopUp(ByVal frm As Form, ByVal ConFondo As Boolean) As DialogResult
            Dim activa As Form = Form.ActiveForm
            fondo = New Form
            With fondo
                .FormBorderStyle = FormBorderStyle.None
                .ShowInTaskbar = False
                .StartPosition = FormStartPosition.Manual
                .BackColor = Color.Black
                .Opacity = 0.5
            End With
            If ConFondo AndAlso activa IsNot Nothing AndAlso activa IsNot frm Then
                fondo.Bounds = activa.Bounds
                fondo.Show(activa)
                frm.StartPosition = FormStartPosition.CenterParent
                Return frm.ShowDialog(fondo)
            End If
            Return frm.ShowDialog()
        End Function

    End Module

End Namespace
