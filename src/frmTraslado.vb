' Shows per-shift (turns 1 to 4) collection and settlement totals for one station and date, and
' prints a transfer report once a remission number and an accepted shift combination are given.
' Loading calls limpiar, which resets every label and checkbox, rebuilds the menu bar and then
' calls consultar. consultar fills the labels from the web service, finds the station's server
' credentials, fetches current settlement totals and computes the differences. Imprimir checks the
' inputs and hands dtImpresionTraslado to a frmViewer. The labels also act as the numeric state
' that later steps read back with CDbl and implicit conversion.
Imports RG.Reports

Public Class frmTraslado
    ''' <summary>
    ''' Holds the current report viewer; Imprimir replaces it with a new instance on each print.
    ''' </summary>
    Private WithEvents frmReporte As New frmViewer
    Private Nombre_Servidores() As wsSD.Servidor
    ''' <summary>
    ''' Ip, Contrasena and UserName start empty and are set by consultar from the matching server
    ''' entry; with no match they keep their earlier values.
    ''' </summary>
    Private Ip As String = ""
    Private Contrasena As String = ""
    Private UserName As String = ""
    Private Sub frmTraslado_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub


    Private Sub frmTraslado_Load(sender As Object, e As EventArgs) Handles Me.Load


        limpiar()

    End Sub
    ''' <summary>
    ''' Defaults are written before consultar runs, because consultar only overwrites turns present
    ''' in the service result and later treats "0" and "-" as meaning no data. Setting
    ''' dtImpresionTraslado to Nothing sends the next Imprimir call into its first branch.
    ''' </summary>
    Private Sub limpiar()
        dtImpresionTraslado = Nothing

        chkturno1.Checked = False
        chkturno2.Checked = False
        chkturno3.Checked = False
        chkturno4.Checked = False

        txtNoRemision.Text = ""


        lblturno1.Text = ""
        lblturno2.Text = ""
        lblturno3.Text = ""
        lblturno4.Text = ""


        lblColectas1.Text = "0.00"
        lblColectas2.Text = "0.00"
        lblColectas3.Text = "0.00"
        lblColectas4.Text = "0.00"


        lblFoliosLIQ1.Text = "0"
        lblFoliosLIQ2.Text = "0"
        lblFoliosLIQ3.Text = "0"
        lblFoliosLIQ4.Text = "0"

        lblMontoLIQ1.Text = "0.00"
        lblMontoLIQ2.Text = "0.00"
        lblMontoLIQ3.Text = "0.00"
        lblMontoLIQ4.Text = "0.00"

        lblMontoLIQACT1.Text = "0.00"
        lblMontoLIQACT2.Text = "0.00"
        lblMontoLIQACT3.Text = "0.00"
        lblMontoLIQACT4.Text = "0.00"

        lblRemisionT1.Text = "-"
        lblRemisionT2.Text = "-"
        lblRemisionT3.Text = "-"
        lblRemisionT4.Text = "-"


        ' Checkboxes start disabled; consultar enables only the shifts that may still be selected.
        chkturno1.Enabled = False
        chkturno2.Enabled = False
        chkturno3.Enabled = False
        chkturno4.Enabled = False


        ' Buttons are cleared and added again on each call; the "Traslado" text must match the
        ' name tested in the ClickBoton handler.
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = fecha_Desglosecolecta.ToShortDateString
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Azul
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco
        BarraMenu.AgregarBoton("Traslado")
        BarraMenu.AgregarBoton("Editar")

        lblSumaColectas.Text = "0.00"
        lblSumaDiferencia.Text = "0.00"
        lblSumaMontoLIQ.Text = "0.00"


        lblDiferencia1.Text = "0.00"
        lblDiferencia2.Text = "0.00"
        lblDiferencia3.Text = "0.00"
        lblDiferencia4.Text = "0.00"


        consultar()
    End Sub

    Private Sub consultar()
        ' One flag per shift records a missing breakdown so that the checkbox can be locked after
        ' the enable pass.
        Dim faltadesgloce1 As Boolean = False
        Dim faltadesgloce2 As Boolean = False
        Dim faltadesgloce3 As Boolean = False
        Dim faltadesgloce4 As Boolean = False


        lblturno1.ForeColor = Color.Black
        lblturno2.ForeColor = Color.Black
        lblturno3.ForeColor = Color.Black
        lblturno4.ForeColor = Color.Black



        ' Each row with intturno 1 to 4 fills its own column, rows with other turns are ignored,
        ' and a later row with the same turn overwrites an earlier one. Example: denominado 800
        ' with dblMontocolecta 1000 turns the label red as "1-<Fecha> Faltan desgloce(s)" and sets
        ' faltadesgloce1.
        resumen_colectas = wsCre.Consulta_Resumen_colectas_V2(strEstacion_Desglosecolecta, fecha_Desglosecolecta.ToShortDateString)
        For Each i In resumen_colectas
            If i.intturno = 1 Then
                lblturno1.Text = "1-" & i.Fecha
                lblColectas1.Text = i.dblMontocolecta
                lblFoliosLIQ1.Text = i.intFolioCorte
                lblMontoLIQ1.Text = i.dblMontoCorte
                lblRemisionT1.Text = i.NoRemision


                If i.denominado < i.dblMontocolecta Then
                    lblturno1.ForeColor = Color.DarkRed
                    lblturno1.Text = lblturno1.Text & " Faltan desgloce(s)"
                    faltadesgloce1 = True
                End If
            End If
            If i.intturno = 2 Then
                lblturno2.Text = "2-" & i.Fecha
                lblColectas2.Text = i.dblMontocolecta
                lblFoliosLIQ2.Text = i.intFolioCorte
                lblMontoLIQ2.Text = i.dblMontoCorte
                lblRemisionT2.Text = i.NoRemision

                If i.denominado < i.dblMontocolecta Then
                    lblturno2.ForeColor = Color.DarkRed
                    lblturno2.Text = lblturno2.Text & " Faltan desgloce(s)"
                    faltadesgloce2 = True
                End If
            End If

            If i.intturno = 3 Then
                lblturno3.Text = "3-" & i.Fecha
                lblColectas3.Text = i.dblMontocolecta
                lblFoliosLIQ3.Text = i.intFolioCorte
                lblMontoLIQ3.Text = i.dblMontoCorte
                lblRemisionT3.Text = i.NoRemision

                If i.denominado < i.dblMontocolecta Then
                    lblturno3.ForeColor = Color.DarkRed
                    lblturno3.Text = lblturno3.Text & " Faltan desgloce(s)"
                    faltadesgloce3 = True
                End If
            End If
            If i.intturno = 4 Then
                lblturno4.Text = "4-" & i.Fecha
                lblColectas4.Text = i.dblMontocolecta
                lblFoliosLIQ4.Text = i.intFolioCorte
                lblMontoLIQ4.Text = i.dblMontoCorte
                lblRemisionT4.Text = i.NoRemision


                If i.denominado < i.dblMontocolecta Then
                    lblturno4.ForeColor = Color.DarkRed
                    lblturno4.Text = lblturno4.Text & " Faltan desgloce(s)"
                    faltadesgloce4 = True
                End If
            End If

        Next



        ' The match compares "ES" plus the station code with Servidor.Estacion, ignoring case; if
        ' several servers match, the last one wins. Example: station "123" matches Estacion
        ' "es123".
        Nombre_Servidores = wsService.ObtenerServidores()
        Dim strEstacionServidor As String = strEstacion_Desglosecolecta
        For Each Servidor In Nombre_Servidores
            ' This rewrites a local copy of the station value, so the shared value and the later
            ' Reporte_Traslado call keep the original code. Because 3583 becomes
            ' 35831 on the first pass, later passes do not append the 1 again.
            If strEstacionServidor = "410" Or strEstacionServidor = "577" Then strEstacionServidor = "0" & Noes

            If strEstacionServidor = "3583" Then strEstacionServidor = strEstacionServidor & "1"
            If UCase("ES" & strEstacionServidor) = UCase(Servidor.Estacion) Then

                Ip = Servidor.IP
                Contrasena = Servidor.Password
                UserName = Servidor.Usuario
            End If
        Next


        ' Only shifts with a folio query the current settlement total. Untouched shifts keep the
        ' reset value "0", skip the call and keep "0.00". Every call passes 1 as the last
        ' argument.
        If lblFoliosLIQ1.Text <> "0" Then
            lblMontoLIQACT1.Text = wsCre.Obtiene_Total_Foliocorte(Ip, Contrasena, UserName, lblFoliosLIQ1.Text, 1)
        End If

        If lblFoliosLIQ2.Text <> "0" Then
            lblMontoLIQACT2.Text = wsCre.Obtiene_Total_Foliocorte(Ip, Contrasena, UserName, lblFoliosLIQ2.Text, 1)

        End If

        If lblFoliosLIQ3.Text <> "0" Then
            lblMontoLIQACT3.Text = wsCre.Obtiene_Total_Foliocorte(Ip, Contrasena, UserName, lblFoliosLIQ3.Text, 1)

        End If


        If lblFoliosLIQ4.Text <> "0" Then
            lblMontoLIQACT4.Text = wsCre.Obtiene_Total_Foliocorte(Ip, Contrasena, UserName, lblFoliosLIQ4.Text, 1)

        End If

        ' Values are rounded to two decimals before they are summed and subtracted below.
        lblMontoLIQACT2.Text = FormatNumber(lblMontoLIQACT2.Text, 2)
        lblMontoLIQACT3.Text = FormatNumber(lblMontoLIQACT3.Text, 2)
        lblMontoLIQACT4.Text = FormatNumber(lblMontoLIQACT4.Text, 2)

        lblMontoLIQACT1.Text = FormatNumber(lblMontoLIQACT1.Text, 2)

        ' A shift becomes selectable when its remission label still holds "-", either from limpiar
        ' or because the service returned "-".
        If lblRemisionT1.Text = "-" Then
            chkturno1.Enabled = True
            chkturno1.Checked = False
        End If
        If lblRemisionT2.Text = "-" Then
            chkturno2.Enabled = True
            chkturno2.Checked = False
        End If
        If lblRemisionT3.Text = "-" Then
            chkturno3.Enabled = True
            chkturno3.Checked = False
        End If
        If lblRemisionT4.Text = "-" Then
            chkturno4.Enabled = True
            chkturno4.Checked = False
        End If


        ' This block runs after the enable pass so that a missing breakdown overrides it and keeps
        ' the shift locked even without a remission.
        If faltadesgloce1 Then
            chkturno1.Enabled = False
            chkturno1.Checked = False
        End If
        If faltadesgloce2 Then
            chkturno2.Enabled = False
            chkturno2.Checked = False
        End If
        If faltadesgloce3 Then
            chkturno3.Enabled = False
            chkturno3.Checked = False
        End If
        If faltadesgloce4 Then
            chkturno4.Enabled = False
            chkturno4.Checked = False
        End If

        ' Totals are parsed from the raw label text before the per-label formatting below.
        ' FormatNumber adds group separators, and CDbl reads them back under the same culture.
        lblSumaColectas.Text = FormatNumber(CDbl(lblColectas1.Text) + CDbl(lblColectas2.Text) + CDbl(lblColectas3.Text) + CDbl(lblColectas4.Text), 2)
        lblSumaMontoLIQ.Text = FormatNumber(CDbl(lblMontoLIQ1.Text) + CDbl(lblMontoLIQ2.Text) + CDbl(lblMontoLIQ3.Text) + CDbl(lblMontoLIQ4.Text), 2)


        lblMontoLIQ1.Text = FormatNumber(lblMontoLIQ1.Text, 2)
        lblMontoLIQ2.Text = FormatNumber(lblMontoLIQ2.Text, 2)
        lblMontoLIQ3.Text = FormatNumber(lblMontoLIQ3.Text, 2)
        lblMontoLIQ4.Text = FormatNumber(lblMontoLIQ4.Text, 2)

        lblColectas1.Text = FormatNumber(lblColectas1.Text, 2)
        lblColectas2.Text = FormatNumber(lblColectas2.Text, 2)
        lblColectas3.Text = FormatNumber(lblColectas3.Text, 2)
        lblColectas4.Text = FormatNumber(lblColectas4.Text, 2)

        lblDiferencia1.Text = FormatNumber(lblDiferencia1.Text, 2)
        lblDiferencia2.Text = FormatNumber(lblDiferencia2.Text, 2)
        lblDiferencia3.Text = FormatNumber(lblDiferencia3.Text, 2)
        lblDiferencia4.Text = FormatNumber(lblDiferencia4.Text, 2)


        lblSumaMontoLIQACT.Text = FormatNumber(CDbl(lblMontoLIQACT2.Text) + CDbl(lblMontoLIQACT3.Text) + CDbl(lblMontoLIQACT4.Text) + CDbl(lblMontoLIQACT1.Text), 2)

        ' Difference = current settlement minus collection. The string operands are converted to
        ' Double implicitly. Example: "1,005.50" - "1,000.00" gives "5.50".
        lblDiferencia1.Text = FormatNumber(lblMontoLIQACT1.Text - lblColectas1.Text, 2)
        lblDiferencia2.Text = FormatNumber(lblMontoLIQACT2.Text - lblColectas2.Text, 2)
        lblDiferencia3.Text = FormatNumber(lblMontoLIQACT3.Text - lblColectas3.Text, 2)
        lblDiferencia4.Text = FormatNumber(lblMontoLIQACT4.Text - lblColectas4.Text, 2)

        ' This total difference is what Imprimir compares against the 10.00 limit.
        lblSumaDiferencia.Text = FormatNumber(lblSumaMontoLIQACT.Text - lblSumaColectas.Text, 2)

    End Sub

    ''' <summary>
    ''' Only "Traslado" triggers printing; the "Editar" button added in limpiar has no branch here.
    ''' </summary>
    Private Sub CtrBarraMenusDinamico1_ClickBoton(Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Traslado" Then
            Imprimir(1)
        End If
    End Sub



    ''' <summary>
    ''' guardar is passed unchanged to Reporte_Traslado; the click handler always sends 1.
    ''' </summary>
    Sub Imprimir(guardar As Integer)
        Dim Fecha_Ticket As Date
        Dim Printer As New System.Drawing.Printing.PrinterSettings
        Dim NombreImpresora As String

        ' The viewer receives the name of the default printer from a fresh PrinterSettings.
        NombreImpresora = Printer.PrinterName

        Dim m_oMarger As New Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
        Fecha_Ticket = fecha_Desglosecolecta


        ' The remission number must be numeric before any other check runs.
        If Not IsNumeric(txtNoRemision.Text) Then
            MsgBox("Proprcione el numero de remisión!")
            txtNoRemision.Focus()
            Exit Sub
        End If

        ' The label text is converted implicitly for the comparison, so only values above 10 are
        ' rejected. Example: "10.00" passes and "10.01" is refused. A negative total such as
        ' "-15.00" also passes.
        If lblSumaDiferencia.Text > 10 Then
            MsgBox("La diferencia no debe ser mayor a $ 10.00 pesos")
            Return
        End If

        ' Accepted selections are shift 1 alone, or shifts 2 and 3 with shift 1 unchecked and
        ' shift 4 in either state. The third test already covers the second. Example: 2 and 3
        ' checked with 4 unchecked is accepted; 1 with 2 is refused.
        Dim turno_valido As Boolean = False

        If chkturno1.CheckState = CheckState.Checked And chkturno2.CheckState = CheckState.Unchecked And chkturno3.CheckState = CheckState.Unchecked And chkturno4.CheckState = CheckState.Unchecked Then
            turno_valido = True
        End If

        If chkturno1.CheckState = CheckState.Unchecked And chkturno2.CheckState = CheckState.Checked And chkturno3.CheckState = CheckState.Checked And chkturno4.CheckState = CheckState.Checked Then
            turno_valido = True
        End If

        If chkturno1.CheckState = CheckState.Unchecked And chkturno2.CheckState = CheckState.Checked And chkturno3.CheckState = CheckState.Checked Then
            turno_valido = True
        End If

        If turno_valido = False Then
            MsgBox("Debe seleccionar el menos un turno, o solo 1 o 2-3-4")
            Return
        End If



        ' With no table loaded, Reporte_Traslado receives the original station code, the date, the
        ' four check states, the remission, the machine name, the session user, the seals text and
        ' guardar. The viewer then reads dtImpresionTraslado with rptProtege.rdlc. When a table is
        ' already present, it is shown with rptReporteTraslaso.rdlc instead.
        If IsNothing(dtImpresionTraslado) Then
            Reporte_Traslado(strEstacion_Desglosecolecta, Fecha_Ticket, chkturno1.CheckState, chkturno2.CheckState, chkturno3.CheckState, chkturno4.CheckState, txtNoRemision.Text, My.Computer.Name, usuario_session, 1, txtSellos.Text, guardar)
            frmReporte = New frmViewer
            With frmReporte
                .Datos = dtImpresionTraslado
                .PathReporte = My.Settings.ReportesPoliza & "rptProtege.rdlc"
                .Maximizado = True
                .Tipo_Consulta = frmViewer.TipoConsulta.Datatable
                .Impresora = NombreImpresora
                .Iniciar()
            End With
        Else
            frmReporte = New frmViewer
            With frmReporte
                .Datos = dtImpresionTraslado
                .PathReporte = My.Settings.ReportesPoliza & "rptReporteTraslaso.rdlc"
                .Maximizado = True
                .Tipo_Consulta = frmViewer.TipoConsulta.Datatable
                .Impresora = NombreImpresora
                .Iniciar()
            End With
            ' Resetting here clears dtImpresionTraslado and reloads data from the service, so the
            ' next print goes through the first branch again.
            limpiar()
        End If

    End Sub

End Class
