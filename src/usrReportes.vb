''' <summary>
''' Serves as a menu of report buttons: each click handler stores a string tag in the shared
''' Variables.formulario_origen and then opens one report form modally. The tag is always assigned
''' before the form is created, so it is already set while that form runs. On load,
''' btnBalancedeVales is enabled only when Variables.PremisoBalanzadeVales is True.
''' </summary>
Public Class usrReportes


    
    Private Sub btnListadodeFacturasdeVales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub btnListadodeFacturas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListadodeFacturas.Click
        ' The tag strings follow no single pattern: some are handler names, some are form names,
        ' and the one for btnBalancedeVales matches neither its handler nor its form, so any code
        ' comparing formulario_origen must use these exact strings.
        Variables.formulario_origen = "btnListadodeFacturas_Click"
        Dim frm As New frmReporteListadodeFacturas
        ' ShowDialog blocks here, so this handler returns only after the report form is closed.
        frm.ShowDialog()
    End Sub

    Private Sub btnBalancedeVales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBalancedeVales.Click
        Variables.formulario_origen = "btnBalanzaVales_Click"
        Dim frm As New frmBalanzaDeVales
        frm.ShowDialog()
    End Sub

    Private Sub btnListadodeNotas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListadodeNotas.Click
        Variables.formulario_origen = "btnfrmRptListadodeNotas"
        Dim frm As New frmRptListadodeNotas
        frm.ShowDialog()
    End Sub

    Private Sub btnValesdelMes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValesdelMes.Click
        Variables.formulario_origen = "btnfrmRptValesDelMes"
        Dim frm As New frmRptValesDelMes
        frm.ShowDialog()
    End Sub

    Private Sub btnListadodeTransacciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListadodeTransacciones.Click
        Variables.formulario_origen = "frmReporteListadoDeTransaccionesUG"
        Dim frm As New frmReporteListadoDeTransaccionesUG
        frm.ShowDialog()
    End Sub

    Private Sub btnComisiondeVales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComisiondeVales.Click
        Variables.formulario_origen = "frmReporteComisionVales"
        Dim frm As New frmReporteComisionVales
        frm.ShowDialog()
    End Sub


    Private Sub btnListadodeCuadredeNotas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListadodeCuadredeNotas.Click
        Variables.formulario_origen = "frmReporteCuadreNotas"
        Dim frm As New frmReporteCuadreNotas
        frm.ShowDialog()
    End Sub

    Private Sub btnListadodeNotasPagadas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListadodeNotasPagadas.Click
        Variables.formulario_origen = "frmReporteNotasPagadas"
        Dim frm As New frmReporteNotasPagadas
        frm.ShowDialog()
    End Sub

    Private Sub usrReportes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Disabling first means the button stays off unless the permission flag is exactly True,
        ' whatever its design-time Enabled setting was.
        btnBalancedeVales.Enabled = False
        If Variables.PremisoBalanzadeVales = True Then btnBalancedeVales.Enabled = True
    End Sub
End Class
