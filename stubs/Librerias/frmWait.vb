' Stand-in for the company's Tools library: frmWait, the "please wait" window shown while a background task runs.
Namespace Tools

    ''' <summary>
    ''' Shows Texto until Cerrar is called, which closes the window with OK. Cerrar may come from
    ''' any thread, and before the window is on screen (it then closes as soon as it is shown).
    ''' </summary>
    Public Class frmWait
        Inherits Form

        Private lblTexto As Label
        Private cerrarPendiente As Boolean
        Private ReadOnly candado As New Object

        Public Sub New()
            lblTexto = New Label
            With lblTexto
                .Dock = DockStyle.Fill
                .TextAlign = ContentAlignment.MiddleCenter
                .Font = New Font(Me.Font.FontFamily, 12.0!)
            End With
            Me.Controls.Add(lblTexto)
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.ControlBox = False
            Me.ShowInTaskbar = False
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.Size = New Size(360, 120)
            Me.Text = "Espere"
            AddHandler Me.Shown, AddressOf frmWait_Shown
        End Sub

        Public Property Texto() As String
            Get
                Return lblTexto.Text
            End Get
            Set(ByVal value As String)
                If Me.InvokeRequired Then
                    Me.Invoke(New Action(Sub() Me.Texto = value))
                    Return
                End If
                lblTexto.Text = value
            End Set
        End Property

        Public Sub Cerrar()
            SyncLock candado
                If Not (Me.IsHandleCreated AndAlso Me.Visible) Then
                    ' Not on screen yet: close as soon as it is shown.
                    cerrarPendiente = True
                    Return
                End If
            End SyncLock
            If Me.InvokeRequired Then
                Me.Invoke(New Action(AddressOf CerrarAhora))
            Else
                CerrarAhora()
            End If
        End Sub

        Private Sub CerrarAhora()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End Sub

        Private Sub frmWait_Shown(ByVal sender As Object, ByVal e As EventArgs)
            Dim cerrar As Boolean
            SyncLock candado
                cerrar = cerrarPendiente
                cerrarPendiente = False
            End SyncLock
            If cerrar Then CerrarAhora()
        End Sub

    End Class

End Namespace
