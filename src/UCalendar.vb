''' <summary>
''' Month calendar of frmCalendario: one cell per day of the month loaded by Cargar_Dias, each with
''' its counts of pending, finished and cancelled items (added by Asignar_Cantidades). A count shows
''' only when it is above zero; clicking it raises its event with the count's label as sender.
''' </summary>
Public Class UCalendar

    Public Event Pendientes_Click(ByVal sender As Object)
    Public Event Terminados_Click(ByVal sender As Object)
    Public Event Cancelados_Click(ByVal sender As Object)

    Private ReadOnly Meses() As String = {"ENERO", "FEBRERO", "MARZO", "ABRIL", "MAYO", "JUNIO", "JULIO", "AGOSTO", "SEPTIEMBRE", "OCTUBRE", "NOVIEMBRE", "DICIEMBRE"}
    Private ReadOnly DiasSemana() As String = {"Dom", "Lun", "Mar", "Mié", "Jue", "Vie", "Sáb"}
    ' Each day of the month shown, with its three count labels (pendientes, terminados, cancelados).
    Private dias As New Dictionary(Of Date, Label())

    Public Sub Cargar_Dias(ByVal Mes As Integer, ByVal Anio As Integer)
        tlpDias.SuspendLayout()
        tlpDias.Controls.Clear()
        dias.Clear()
        lblMes.Text = Meses(Mes - 1) & " " & Anio
        For i As Integer = 0 To 6
            Dim encabezado As New Label
            With encabezado
                .Text = DiasSemana(i)
                .Dock = DockStyle.Fill
                .TextAlign = ContentAlignment.MiddleCenter
                .Font = New Font("Arial Narrow", 10.0!, FontStyle.Bold)
            End With
            tlpDias.Controls.Add(encabezado, i, 0)
        Next
        Dim primero As New Date(Anio, Mes, 1)
        Dim inicio As Integer = primero.DayOfWeek
        For d As Integer = 1 To Date.DaysInMonth(Anio, Mes)
            Dim celda As New FlowLayoutPanel
            With celda
                .Name = "dia" & d
                .Dock = DockStyle.Fill
                .FlowDirection = FlowDirection.TopDown
                .Margin = New Padding(0)
            End With
            Dim numero As New Label
            With numero
                .Text = CStr(d)
                .AutoSize = True
                .Font = New Font("Arial Narrow", 10.0!, FontStyle.Bold)
            End With
            celda.Controls.Add(numero)
            Dim pendientes As Label = Cantidad("lblPendientes", Color.DarkOrange, AddressOf Pendientes_Clic)
            Dim terminados As Label = Cantidad("lblTerminados", Color.ForestGreen, AddressOf Terminados_Clic)
            Dim cancelados As Label = Cantidad("lblCancelados", Color.Firebrick, AddressOf Cancelados_Clic)
            celda.Controls.Add(pendientes)
            celda.Controls.Add(terminados)
            celda.Controls.Add(cancelados)
            dias.Add(New Date(Anio, Mes, d), {pendientes, terminados, cancelados})
            tlpDias.Controls.Add(celda, (inicio + d - 1) Mod 7, 1 + (inicio + d - 1) \ 7)
        Next
        tlpDias.ResumeLayout()
    End Sub

    Private Function Cantidad(ByVal nombre As String, ByVal color As Color, ByVal clic As EventHandler) As Label
        Dim lbl As New Label
        With lbl
            .Name = nombre
            .Text = "0"
            .AutoSize = True
            .ForeColor = Color.White
            .BackColor = color
            .Cursor = Cursors.Hand
            .Visible = False
        End With
        AddHandler lbl.Click, clic
        Return lbl
    End Function

    ''' <summary>
    ''' Adds the counts to the day fecha, when that day is in the month shown.
    ''' </summary>
    Public Sub Asignar_Cantidades(ByVal Pendientes As Integer, ByVal Terminados As Integer, ByVal Cancelados As Integer, ByVal fecha As String)
        Dim etiquetas() As Label = Nothing
        If Not dias.TryGetValue(CDate(fecha).Date, etiquetas) Then Exit Sub
        Dim cantidades() As Integer = {Pendientes, Terminados, Cancelados}
        For i As Integer = 0 To 2
            etiquetas(i).Text = CStr(CInt(etiquetas(i).Text) + cantidades(i))
            etiquetas(i).Visible = CInt(etiquetas(i).Text) > 0
        Next
    End Sub

    Private Sub Pendientes_Clic(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent Pendientes_Click(sender)
    End Sub

    Private Sub Terminados_Clic(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent Terminados_Click(sender)
    End Sub

    Private Sub Cancelados_Clic(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent Cancelados_Click(sender)
    End Sub

End Class
