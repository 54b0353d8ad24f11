' Shows a month calendar that marks the days with captured policies of the current type for the
' current station, using rows from the credits web service. The constructor sets the title and
' starts the background worker. The worker's query stores its rows in vehiculos, and on completion
' the calendar loads the current month and Termino is raised. When the form loads, each stored row
' marks its date with a count of 1. Either button reruns the query.
Imports DalmeVel.wsCreditos
Imports DalmeVel.Variables

Public Class frmCalendario
    Dim num_dias As Integer
    Dim Nombre_Tipo_Poliza As String = ""
    Dim vehiculos() As clsPolizasCapturadas
    WithEvents Calendario As UCalendar = New UCalendar

    Private Sub frmCalendario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Public Event Termino()
    Public Sub New()
        InitializeComponent()
        ' Only the codes " PI" and " PV", each with its leading space, add a type name; any other
        ' code leaves the title without one.
        If TipoPol = " PI" Then Nombre_Tipo_Poliza = " DE PISO "
        If TipoPol = " PV" Then Nombre_Tipo_Poliza = " DE VALES "
        lbltitulo.Text = "Polizas " & Nombre_Tipo_Poliza & "NO Capturadas" & vbNewLine & NameEstacion & vbNewLine & "!Pulse ESC para cerrar ventana!"

        actualiza_dias()
    End Sub

    Private Sub frmCalendario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TableLayoutPanel1.Controls.Add(Calendario, 1, 1)
        Calendario.Dock = DockStyle.Fill
        Application.DoEvents()
        ' Only the worker's query fills vehiculos; this loop reads whatever it holds when the form
        ' loads, nothing when the query failed.
        If vehiculos Is Nothing Then Exit Sub
        For Each v As clsPolizasCapturadas In vehiculos
            Me.llenar_fecha(Calendario, 0, 0, 0, v.fecha)
            Application.DoEvents()
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.actualiza_dias()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.actualiza_dias()
    End Sub

    Private Sub actualiza_dias()
        Try
            ' RunWorkerAsync throws if the worker is still busy, for example after a second button
            ' click before the query ends; the exception's message is shown and no new query
            ' starts.
            Me.Procesando.RunWorkerAsync()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' The three count arguments are ignored. Each call marks the date with 1 pending, 0 finished
    ''' and 0 cancelled, and the result is always True.
    ''' </summary>
    Function llenar_fecha(ByRef calendario As Object, ByVal remisiones As Double, ByVal por_facturar As Double, ByVal canceladas As Double, ByVal fecha As String) As Object
        calendario.Asignar_Cantidades(1, 0, 0, fecha)
        Return True
    End Function
    Sub dia_calendario(ByRef calendario As Object, ByVal estacion As String, TipoPoliza As String)
        Try
            ' This runs on the worker thread. If the call throws, vehiculos keeps whatever rows it
            ' held before.
            vehiculos = wsCre.Consulta_PolizasCapturadas(estacion, TipoPoliza)
        Catch ex As Exception
            MsgBox(ex.Message)
            Me.Procesando.ReportProgress(99)
        End Try
    End Sub

    Private Sub UCalendar1_Pendientes_Click(ByVal sender) Handles Calendario.Pendientes_Click
        ' sender is late-bound, so its Text property is looked up at run time.
        MsgBox("Tiene " & sender.text & " Pendientes")
    End Sub

    Private Sub UCalendar1_Terminados_Click(ByVal sender) Handles Calendario.Terminados_Click
        MsgBox("Tiene " & sender.text & " Terminados")
    End Sub

    Private Sub UCalendar1_Cancelados_Click(ByVal sender) Handles Calendario.Cancelados_Click
        MsgBox("Tiene " & sender.text & " Cancelados")
    End Sub

    Private Sub Procesando_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Procesando.DoWork
        Me.dia_calendario(Calendario, Noes, Variables.TipoPol)
        Application.DoEvents()
    End Sub

    Private Sub Procesando_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles Procesando.ProgressChanged
        If e.ProgressPercentage = 99 Then

        End If
    End Sub

    Private Sub Procesando_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Procesando.RunWorkerCompleted
        Application.DoEvents()
        ' This runs only after the query has ended, so the calendar shows the current month.
        Calendario.Cargar_Dias(Month(Now), Year(Now))
        RaiseEvent Termino()
    End Sub

End Class
