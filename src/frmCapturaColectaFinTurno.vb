''' <summary>
''' End-of-shift collection of one attendant: the liquidated total of the day's cut folios against
''' the collections of the turn, and the amount delivered at the end of the shift, saved in the
''' FIN_TURNO_n column. It works from the Variables fields usrColectas sets before opening it.
''' </summary>
Public Class frmCapturaColectaFinTurno
    Private Nombre_Servidores() As wsSD.Servidor
    Private Ip As String = ""
    Private Contrasena As String = ""
    Private UserName As String = ""
    Private monto_corte As Decimal = 0

    Private Sub frmCapturaColectaFinTurno_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = Variables.fecha_Desglosecolecta.ToShortDateString()
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo = RG.Controls.ModGeneral.Fondo.Gris
        BarraMenu.ColorLtras = RG.Controls.ModGeneral.ColorLetras.Blanco
        BarraMenu.AgregarBoton("Guardar", Nothing, Nothing)

        lblEstacion.Text = Variables.strEstacion_Desglosecolecta
        lblFecha.Text = Variables.fecha_Desglosecolecta.ToShortDateString()
        lblDespachador.Text = Variables.Despachador_Desglosecolecta
        lblTPV.Text = Variables.TPV_Desglosecolecta
        lblHorario.Text = Variables.strHorario_DesgloceColecta
        lblFolios.Text = Variables.folios_liquidacioncolecta
        lblFechaInicial.Text = Variables.datfechainicial_Desglosecolecta
        txtMonto.Text = ""

        ' The station server is found as usrColectas finds it, on a copy of the station code.
        Dim estacion As String = Variables.strEstacion_Desglosecolecta
        If estacion = "410" Or estacion = "577" Then estacion = "0" & Variables.Noes
        If estacion = "3583" Then estacion = estacion & "1"
        Nombre_Servidores = Variables.wsService.ObtenerServidores()
        For Each Servidor As wsSD.Servidor In Nombre_Servidores
            If UCase("ES" & estacion) = UCase(Servidor.Estacion) Then
                Ip = Servidor.IP
                Contrasena = Servidor.Password
                UserName = Servidor.Usuario
            End If
        Next

        ' Without liquidated folios the cut counts as 0.
        If Variables.nofolios_liquidacioncolecta > 0 Then
            monto_corte = CDec(Variables.wsCre.Obtiene_Total_Foliocorte(Ip, Contrasena, UserName, Variables.folios_liquidacioncolecta, Variables.nofolios_liquidacioncolecta))
        End If
        lblMontoCorte.Text = FormatNumber(monto_corte, 2)
        lblSumaColectas.Text = FormatNumber(Variables.suma_colectas, 2)
        lblDiferencia.Text = FormatNumber(monto_corte - Variables.suma_colectas, 2)
    End Sub

    Private Sub frmCapturaColectaFinTurno_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

    Private Sub BarraMenu_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        If Nombre = "Guardar" Then
            guardar()
        End If
    End Sub

    Private Sub guardar()
        If Not IsNumeric(txtMonto.Text) Then
            MsgBox("Debe indicar dato numerico en Monto")
            txtMonto.Focus()
            Exit Sub
        End If
        Try
            ' The reply of the service is shown as is; the grid reloads when the form closes.
            MsgBox(Variables.wsCre.qrySIO8_Guardar_colecta_FinTurno_V2(0, Variables.strEstacion_Desglosecolecta, CDate(Variables.fecha_Desglosecolecta.ToShortDateString), CInt(Variables.turno_Desglosecolecta), Variables.folios_liquidacioncolecta, Variables.Despachador_Desglosecolecta, CDec(txtMonto.Text), 1, Variables.maquina, "", CInt(Variables.TPV_Desglosecolecta), monto_corte, Variables.suma_colectas, CInt(Variables.turno_Desglosecolecta)))
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
