''' <summary>
''' The start: frmFacturasE against the stand-in server, as My.Application creates it.
''' </summary>
Public Class InicioTests

    ''' <summary>
    ''' Starts the main window frmFacturasE for different users and settings and checks what the
    ''' start leaves on screen: the menu buttons, the selected tab, the station lists and the
    ''' messages shown. Most tests take the window from Entorno.Principal, or build one and call
    ''' Show, then read Entorno.Mensajes and close or dispose the window in Finally. Tests that
    ''' change the Configuracion table first call Entorno.Iniciar and then edit the row under
    ''' Servicios.Datos.Candado. Menu walks the MenuD control tree depth-first in Controls order and
    ''' collects the Texto of each ctrBotonFijo without looking inside it, so the array order is the
    ''' order the assertions compare.
    ''' </summary>
    Private Shared Function Menu(ByVal f As DalmeVel.frmFacturasE) As String()
        Dim textos As New List(Of String)
        Dim recorrer As Action(Of Control) = Sub(c)
                                                 For Each h As Control In c.Controls
                                                     If TypeOf h Is RG.Controls.ctrBotonFijo Then textos.Add(CType(h, RG.Controls.ctrBotonFijo).Texto) Else recorrer(h)
                                                 Next
                                             End Sub
        recorrer(f.MenuD)
        Return textos.ToArray()
    End Function

    <Fact>
    Public Sub UsuarioConTodosLosPermisos_MenuEnOrdenEnviosYEstacionesDelUsuario()
        ' The first start: no settings file beside the program yet.
        IO.File.Delete(Application.StartupPath & "\DalmeVelConfig.xml")
        Dim f = Entorno.Principal("ADMIN")
        Try
            ' All nine buttons, in order; the names must match Texto exactly.
            Assert.Equal({"Envios", "Castores Manual", "Rentas", "Polizas", "Captura Notas", "Captura Vales", "Reportes", "Colectas", "Fac Creditos"}, Menu(f))
            Assert.True(f.TabControl1.Visible)
            Assert.Equal(0, f.TabControl1.SelectedIndex)
            Assert.Equal("Creditos", f.Titulo)
            ' The combo items are DataRowView rows, so the ID column is read and turned into
            ' strings before comparing.
            Dim ids = f.cboEstacion.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("ID"))).ToArray()
            Assert.Equal({"577", "578", "612", "640"}, ids)
            ' Each station combo on the other pages must be bound to a DataTable holding the same
            ' four stations.
            For Each combo As ComboBox In {f.cmbEstacionesCM, f.CtrPoliza1.cboEstacionesPoliza, f.CtrCapturaNotas1.cboEstaciones, f.UsrCapturaVales1.cboEstaciones, f.CtrFacturacionCreditos2.cboEstacion, f.UsrColectas1.cboEstacionesColectas}
                Assert.Equal(4, CType(combo.DataSource, DataTable).Rows.Count)
            Next
            ' A first start without a settings file must show no message at all.
            Assert.Empty(Entorno.Mensajes)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ArchivoDeConfiguracionDanado_AvisoYElProgramaInicia()
        ' Unclosed elements make the XML unreadable.
        IO.File.WriteAllText(Application.StartupPath & "\DalmeVelConfig.xml", "<Configuracion><Paths>")
        Try
            Dim f = Entorno.Principal("ADMIN")
            Try
                ' Exactly one warning, and the start still goes on to the full menu of nine
                ' buttons.
                Assert.Single(Entorno.Mensajes)
                Assert.Equal(9, Menu(f).Length)
            Finally
                f.Close()
            End Try
        Finally
            ' Deleted even when an assertion fails, so later tests don't read the damaged file.
            IO.File.Delete(Application.StartupPath & "\DalmeVelConfig.xml")
        End Try
    End Sub

    <Fact>
    Public Sub UsuarioConUnaPantalla_SoloEsaEstacionYMenu()
        Dim f = Entorno.Principal("SDusuarioA")
        Try
            Assert.Equal({"Polizas"}, Menu(f))
            ' Tab 3 is the same position that Polizas holds in the full menu of the first test.
            Assert.Equal(3, f.TabControl1.SelectedIndex)
            Assert.Equal({"577", "578"}, f.cboEstacion.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("ID"))).ToArray())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub VersionMinimaSuperiorALaEtiqueta_AvisoYCierre()
        Entorno.Iniciar()
        SyncLock Servicios.Datos.Candado
            ' Raises the minimum above the version this window reports.
            Servicios.Datos.Tabla("Configuracion").Select("Clave = 'VersionMinima'")(0)("Valor") = "2017.07.02"
        End SyncLock
        Dim f As New DalmeVel.frmFacturasE With {.Usuario = "ADMIN"}
        f.Show()
        ' Lets queued window messages run, so the version check shows its message before the
        ' assertions.
        Application.DoEvents()
        Assert.Contains(Entorno.Mensajes, Function(m) m.StartsWith("Usted no cuenta con la version minima requerida"))
        ' Either outcome counts as closed: disposed, or still alive but hidden.
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

    <Fact>
    Public Sub VersionConParteDeDosCifras_SeComparaComoNumero()
        Entorno.Iniciar()
        SyncLock Servicios.Datos.Candado
            Servicios.Datos.Tabla("Configuracion").Select("Clave = 'VersionMinima'")(0)("Valor") = "2017.07.9"
        End SyncLock
        ' A newer build: patch 10 against the minimum's 9.
        Dim f As New DalmeVel.frmFacturasE With {.Usuario = "ADMIN"}
        ' Each part is compared as a number: 10 > 9 passes, but compared as text "10" would sort
        ' before "9" and fail.
        f.Label1.Text = "Versión 2017.07.10"
        Try
            f.Show()
            Application.DoEvents()
            Assert.Empty(Entorno.Mensajes)
            Assert.True(f.Visible)
            ' The start went on past the version check and loaded all four stations.
            Assert.Equal(4, f.cboEstacion.Items.Count)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UsuarioSinPantallas_TabControlOculto()
        Dim f = Entorno.Principal("SINPERMISO")
        Try
            Assert.Empty(Menu(f))
            ' With no screens allowed, the tab pages are hidden too.
            Assert.False(f.TabControl1.Visible)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NingunServidorResponde_NoSePudoConectar()
        ' Starting and then stopping leaves no server to answer.
        Entorno.Iniciar()
        Entorno.Detener()
        Dim errores As New List(Of Exception)
        ' The failure may come through Application.ThreadException or be thrown by Show; both land
        ' in errores, and Single requires exactly one.
        Dim manejador As Threading.ThreadExceptionEventHandler = Sub(s, e) errores.Add(e.Exception)
        AddHandler Application.ThreadException, manejador
        Try
            Dim f As New DalmeVel.frmFacturasE With {.Usuario = "ADMIN"}
            Try
                f.Show()
            Catch ex As Exception
                errores.Add(ex)
            End Try
            Assert.Equal("No se pudo conectar con el servicio web", errores.Single().Message)
            ' Disposed rather than closed, because the window never finished starting.
            f.Dispose()
        Finally
            RemoveHandler Application.ThreadException, manejador
            ' Restarts the server so later tests find one.
            Entorno.Iniciar()
        End Try
    End Sub

End Class
