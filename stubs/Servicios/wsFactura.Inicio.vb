' Stand-in for the company's web services (not rebuilt): wsFactura, the methods of the program's
' start (frmFacturasE Load): EstaActivo, BitacoraVersion, ObtieneVersionMinima,
' ObtenerPermisosEspeciales, ListaEstaciones_Desktop. Data: datos\inicio.xml.

Partial Public Class wsFactura

    ''' <summary>
    ''' True while the server has its data loaded.
    ''' </summary>
    Public Function EstaActivo() As Boolean
        SyncLock Datos.Candado
            Return Datos.ds.Tables.Count > 0
        End SyncLock
    End Function

    ''' <summary>
    ''' Logs one start of the program: a row in BitacoraVersion (Fecha, Maquina, DireccionIP,
    ''' Version). The proxy declares it as a Sub.
    ''' </summary>
    Public Sub BitacoraVersion(ByVal Maquina As String, ByVal DireccionIP As String, ByVal Version As String)
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("BitacoraVersion")
            Dim r As DataRow = t.NewRow()
            r("Fecha") = Now
            r("Maquina") = If(Maquina, "")
            r("DireccionIP") = If(DireccionIP, "")
            r("Version") = If(Version, "")
            t.Rows.Add(r)
        End SyncLock
    End Sub

    ''' <summary>
    ''' The minimum program version, "yyyy.MM.dd" (Configuracion row VersionMinima).
    ''' </summary>
    Public Function ObtieneVersionMinima() As String
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Configuracion").Rows
                If Datos.Igual(r("Clave"), "VersionMinima") Then Return CStr(r("Valor"))
            Next
        End SyncLock
        Throw New Exception("No esta configurada la version minima")
    End Function

    ''' <summary>
    ''' The user's permissions in that module (system), one TipoPermiso per Permisos row. A user
    ''' without rows gets an empty list.
    ''' </summary>
    Public Function ObtenerPermisosEspeciales(ByVal Modulo As String, ByVal Usuario As String) As DalmeVel.wsFactura.PermisosEspeciales
        Dim lista As New List(Of DalmeVel.wsFactura.TipoPermiso)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Permisos").Rows
                If Datos.Igual(r("Modulo"), Modulo) AndAlso Datos.Igual(r("Usuario"), Usuario) Then
                    lista.Add(New DalmeVel.wsFactura.TipoPermiso With {.Descripcion = CStr(r("Descripcion")), .Valor = CBool(r("Valor"))})
                End If
            Next
        End SyncLock
        Return New DalmeVel.wsFactura.PermisosEspeciales With {.Modulo = Modulo, .Usuario = Usuario, .Permisos = lista.ToArray()}
    End Function

    ''' <summary>
    ''' The stations the user may see (UsuarioEstaciones joined with Estaciones), by number.
    ''' </summary>
    Public Function ListaEstaciones_Desktop(ByVal Usuario As String) As DalmeVel.wsFactura.Estacion()
        Dim lista As New List(Of DalmeVel.wsFactura.Estacion)
        SyncLock Datos.Candado
            Dim numeros As New List(Of Integer)
            For Each r As DataRow In Datos.Tabla("UsuarioEstaciones").Rows
                If Datos.Igual(r("Usuario"), Usuario) Then numeros.Add(CInt(r("NoEstacion")))
            Next
            For Each r As DataRow In Datos.Tabla("Estaciones").Rows
                If numeros.Contains(CInt(r("NoEstacion"))) Then
                    lista.Add(New DalmeVel.wsFactura.Estacion With {
                        .NoEstacion = CInt(r("NoEstacion")),
                        .NombreEstacion = CStr(r("NombreEstacion")),
                        .intZona = CInt(r("intZona")),
                        .strZona = CStr(r("strZona"))})
                End If
            Next
        End SyncLock
        Return lista.OrderBy(Function(e) e.NoEstacion).ToArray()
    End Function

End Class
