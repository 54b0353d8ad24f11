Imports System.Configuration
Imports System.Reflection

''' <summary>
''' What every test shares: the stand-in server on a loopback port of the tests' own (the
''' settings pointed at it), the main window as My.Application creates it, and a watcher that
''' closes the modal boxes, keeping their texts, so that no test hangs on one.
''' </summary>
Public Module Entorno
    Private servidor As Servicios.Servidor
    Private WithEvents vigia As Timer

    ''' <summary>Texts of the message boxes closed by the watcher, in order.</summary>
    Public ReadOnly Mensajes As New List(Of String)
    ''' <summary>The button a message box with Yes/No (or OK/Cancel) gets.</summary>
    Public Respuesta As DialogResult = DialogResult.Yes
    Private ReadOnly manejadores As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    ' The modal forms seen: the program never disposes its dialogs, and mono's finalizer can
    ' fail on one whose owner is gone, so each is disposed when the next test begins, with the
    ' windows a test left open (not the wait form, which the program shares).
    Private ReadOnly vistos As New List(Of Form)

    ''' <summary>
    ''' Starts the server the first time; later calls reload its data, so every test begins
    ''' with the seed. Also forgets the messages and the dialog handlers of the last test.
    ''' </summary>
    Public Sub Iniciar()
        If servidor Is Nothing Then
            ' Under mono the first proxy brings in System.Web, whose configuration system then
            ' reads the runner's config instead of the tests' one: the tests' one is put back.
            Dim proxy As New DalmeVel.wsFactura.wsFactura
            ' tests/run.sh runs them in the runner's AppDomain (-noappdomain: mono can hang
            ' unloading one), whose config is the runner's: the tests' one, beside their assembly,
            ' is put in its place.
            Dim dominio = CType(GetType(AppDomain).GetProperty("SetupInformationNoCopy", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(AppDomain.CurrentDomain), AppDomainSetup)
            dominio.ConfigurationFile = GetType(Entorno).Assembly.Location & ".config"
            Dim campo As FieldInfo = GetType(ConfigurationManager).GetField("configSystem", BindingFlags.NonPublic Or BindingFlags.Static)
            campo.SetValue(Nothing, Activator.CreateInstance(GetType(ConfigurationManager).Assembly.GetType("System.Configuration.ClientConfigurationSystem"), True))
            ' tests/run.sh writes a free loopback port into the tests' config (Servidores and the
            ' service URLs) before the run: the server listens there, and the URL settings the
            ' proxies read (already loaded from the runner's config) are pointed there too.
            For Each p As SettingsProperty In DalmeVel.My.MySettings.Default.Properties
                Dim valor As String = CStr(DalmeVel.My.MySettings.Default(p.Name))
                If valor.StartsWith("http://") Then DalmeVel.My.MySettings.Default(p.Name) = "http://127.0.0.1:" & Puerto & "/" & String.Join("/", valor.Split("/"c).Skip(3))
            Next
            servidor = New Servicios.Servidor
            servidor.Iniciar(Puerto, IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Entorno).Assembly.Location), "datos"))
        Else
            Servicios.Datos.Cargar(Servicios.Datos.CarpetaDatos)
        End If
        Mensajes.Clear()
        manejadores.Clear()
        For Each v As Form In vistos.Concat(Application.OpenForms.Cast(Of Form)().Where(Function(o) Not TypeOf o Is Tools.frmWait)).ToArray()
            If Not v.IsDisposed Then v.Dispose()
        Next
        vistos.Clear()
        Respuesta = DialogResult.Yes
        Vigilar()
    End Sub

    ''' <summary>The port of the Servidores setting.</summary>
    Public ReadOnly Property Puerto As Integer
        Get
            Return CInt(ConfigurationManager.AppSettings("Servidores").Split(":"c)(1))
        End Get
    End Property

    ''' <summary>Stops the server (no host answers) until Iniciar starts it again.</summary>
    Public Sub Detener()
        servidor.Detener()
        servidor = Nothing
    End Sub

    ''' <summary>
    ''' The main window for a user, created and shown as the program's start shows it.
    ''' </summary>
    Public Function Principal(ByVal usuario As String) As DalmeVel.frmFacturasE
        Iniciar()
        Dim f As New DalmeVel.frmFacturasE
        f.Usuario = usuario
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' When a modal form of type T opens, accion runs on it (it may fill it and close it).
    ''' </summary>
    Public Sub AlAbrir(Of T As Form)(ByVal accion As Action(Of T))
        manejadores.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) accion(CType(f, T))))
    End Sub

    ''' <summary>
    ''' Pumps the message loop until condicion holds (background workers finish this way).
    ''' </summary>
    Public Function Esperar(ByVal condicion As Func(Of Boolean), Optional ByVal segundos As Integer = 20) As Boolean
        Dim fin As Date = Now.AddSeconds(segundos)
        Do Until condicion()
            If Now > fin Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>The button of the window's bar (or any control) with that caption.</summary>
    Public Function Boton(ByVal contenedor As Control, ByVal texto As String) As Control
        For Each c As Control In contenedor.Controls
            If c.Text = texto AndAlso TypeOf c Is IButtonControl Then Return c
            Dim h As Control = Boton(c, texto)
            If h IsNot Nothing Then Return h
        Next
        Return Nothing
    End Function

    ''' <summary>Clicks the bar button with that caption.</summary>
    Public Sub Pulsar(ByVal contenedor As Control, ByVal texto As String)
        Dim b As Control = Boton(contenedor, texto)
        If b Is Nothing Then Throw New InvalidOperationException("No hay boton " & texto)
        CType(b, IButtonControl).PerformClick()
        Application.DoEvents()
    End Sub

    Private Sub Vigilar()
        If vigia Is Nothing Then
            vigia = New Timer With {.Interval = 50}
            vigia.Start()
        End If
    End Sub

    Private Sub vigia_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles vigia.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            If Not vistos.Contains(f) AndAlso Not TypeOf f Is Tools.frmWait Then vistos.Add(f)
            Dim m = manejadores.FirstOrDefault(Function(k) k.Key.IsInstanceOfType(f))
            If m.Value IsNot Nothing Then
                manejadores.Remove(m)
                m.Value.Invoke(f)
            ElseIf f.GetType().FullName = "System.Windows.Forms.MessageBox+MessageBoxForm" Then
                Mensajes.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                Dim botones As MessageBoxButtons = CType(f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MessageBoxButtons)
                Select Case botones
                    Case MessageBoxButtons.YesNo, MessageBoxButtons.YesNoCancel
                        f.DialogResult = If(Respuesta = DialogResult.OK, DialogResult.Yes, Respuesta)
                    Case MessageBoxButtons.OKCancel
                        f.DialogResult = If(Respuesta = DialogResult.Yes, DialogResult.OK, Respuesta)
                    Case Else
                        f.DialogResult = DialogResult.OK
                End Select
                f.Close()
            End If
        Next
    End Sub
End Module
