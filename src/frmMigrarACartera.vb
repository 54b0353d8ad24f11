Public Class frmMigrarACartera
    Event Termino()

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim mensaje As String = ""

        ' The match is exact and case-sensitive, so only these two folio letters are accepted.
        If txtLetraFolio.Text <> "GK" And txtLetraFolio.Text <> "EGJ" Then
            MsgBox("Solo Letras Folios GK y EGJ")
            Exit Sub
        End If


        If Not IsNumeric(txtFactura.Text) Then
            MsgBox("Numero de factura, invalido!")
            Exit Sub
        End If

        ' IsNumeric accepts decimals, which CInt rounds, so 12.5 becomes 12.
        mensaje = Variables.wsCre.qrySIO8_Transmitir_Marino(txtLetraFolio.Text, CInt(txtFactura.Text), chkEfectivo.CheckState)
        MsgBox(mensaje)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
