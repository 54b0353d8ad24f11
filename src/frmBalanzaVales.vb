''' <summary>
''' Fills the year and month combo boxes with fixed lists when the form loads, then selects the
''' first entry of each.
''' </summary>
Public Class frmBalanzaVales
    Private Sub frmBalanzaVales_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clearing first keeps the list from holding duplicates if this handler runs again.
        cboAño.Items.Clear()
        cboAño.Items.Add("2014")
        cboAño.Items.Add("2015")
        cboAño.Items.Add("2016")
        cboAño.Items.Add("2017")
        cboAño.Items.Add("2018")
        cboAño.SelectedIndex = 0

        cboMes.Items.Clear()
        cboMes.Items.Add("Enero")
        cboMes.Items.Add("Febrero")
        cboMes.Items.Add("Marzo")
        cboMes.Items.Add("Abril")
        cboMes.Items.Add("Mayo")
        cboMes.Items.Add("Junio")
        cboMes.Items.Add("Julio")
        cboMes.Items.Add("Agosto")
        cboMes.Items.Add("Septiembre")
        cboMes.Items.Add("Octubre")
        cboMes.Items.Add("Noviembre")
        cboMes.Items.Add("Diciembre")
        ' Index 0 selects Enero; since months are added in calendar order, index plus one equals
        ' the month number.
        cboMes.SelectedIndex = 0
    End Sub
End Class
