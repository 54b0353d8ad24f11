''' <summary>
''' Validates a folio letter and invoice number typed by the user, then sends them with the cash
''' checkbox state to a credit web service call and shows the text it returns.
''' </summary>
Public Class frmMigrarACartera
    Event Termino()

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim mensaje As String = ""

        ' Only the exact, case-sensitive letters GK or EGJ pass; anything else stops before the
        ' number is parsed or the service is called.
        If txtLetraFolio.Text <> "GK" And txtLetraFolio.Text <> "EGJ" Then
            MsgBox("Solo Letras Folios GK y EGJ")
            Exit Sub
        End If


        Dim factura As Integer
        If Not Integer.TryParse(txtFactura.Text, factura) Then
            MsgBox("Numero de factura, invalido!")
            Exit Sub
        End If

        ' Only whole numbers within the integer range are accepted as invoice numbers.
        mensaje = Variables.wsCre.qrySIO8_Transmitir_Marino(txtLetraFolio.Text, factura, chkEfectivo.CheckState)
        MsgBox(mensaje)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
