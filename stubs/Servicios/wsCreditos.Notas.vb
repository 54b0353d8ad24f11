' Stand-in for the company's web services (not rebuilt): wsCreditos, the methods of the Captura
' Notas page (ctrCapturaNotas): Consulta_Clientes_Numero_V2, Consulta_Clientes_Nombre_V2,
' Consulta_SucursalesClientes, qrySIO8_App_CapturaNotas, qrySIO8_App_CapturaNotas_Eliminar,
' Notas_Capturadas. Data: datos\notas.xml (table NotasCapturadas); the clients, their branches
' and the products are read from datos\catalogos.xml (ClientesNotas, SucursalesClientes,
' ProductosNotas).

Partial Public Class wsCreditos

    ''' <summary>
    ''' The station's client with that number (Nombre carries the number); none when it is no
    ''' number or no such client.
    ''' </summary>
    Public Function Consulta_Clientes_Numero_V2(ByVal strEstacion As String, ByVal Nombre As String) As DalmeVel.wsCreditos.clsClientesNotas()
        Dim lista As New List(Of DalmeVel.wsCreditos.clsClientesNotas)
        If IsNumeric(Nombre) Then
            SyncLock Datos.Candado
                For Each r As DataRow In Datos.Tabla("ClientesNotas").Rows
                    If Datos.Igual(r("strEstacion"), strEstacion) AndAlso CInt(r("lngCliente")) = CInt(Nombre) Then lista.Add(ClienteNotas(r))
                Next
            End SyncLock
        End If
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The station's clients whose name holds Nombre (without regard to case), by name.
    ''' </summary>
    Public Function Consulta_Clientes_Nombre_V2(ByVal strEstacion As String, ByVal Nombre As String) As DalmeVel.wsCreditos.clsClientesNotas()
        Dim lista As New List(Of DalmeVel.wsCreditos.clsClientesNotas)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("ClientesNotas").Select("", "strNombre")
                If Datos.Igual(r("strEstacion"), strEstacion) AndAlso CStr(r("strNombre")).IndexOf(If(Nombre, "").Trim, StringComparison.OrdinalIgnoreCase) >= 0 Then lista.Add(ClienteNotas(r))
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    Private Function ClienteNotas(ByVal r As DataRow) As DalmeVel.wsCreditos.clsClientesNotas
        Dim cliente As New DalmeVel.wsCreditos.clsClientesNotas
        With cliente
            .intTipoCte = CInt(r("intTipoCte"))
            .lngCliente = CInt(r("lngCliente"))
            .strNombre = CStr(r("strNombre"))
            .intEstatus = CInt(r("intEstatus"))
            .RFC = CStr(r("RFC"))
        End With
        Return cliente
    End Function

    ''' <summary>
    ''' The branches (area / department) of the station's client lngCliente.
    ''' </summary>
    Public Function Consulta_SucursalesClientes(ByVal strEstacion As String, ByVal lngCliente As Integer) As DalmeVel.wsCreditos.clsSucursalesClientes()
        Dim lista As New List(Of DalmeVel.wsCreditos.clsSucursalesClientes)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("SucursalesClientes").Select("", "intArea, intDepto")
                If Datos.Igual(r("strEstacion"), strEstacion) AndAlso CInt(r("lngCliente")) = lngCliente Then
                    Dim sucursal As New DalmeVel.wsCreditos.clsSucursalesClientes
                    With sucursal
                        .intArea = CInt(r("intArea"))
                        .intDepto = CInt(r("intDepto"))
                        .strNomArea = CStr(r("strNomArea"))
                        .strNomDepto = CStr(r("strNomDepto"))
                        .Descripcion = CStr(r("Descripcion"))
                    End With
                    lista.Add(sucursal)
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' Saves one consumption note of the station for the day fecha: a NotasCapturadas row with the
    ''' next transaction number of the station, the client's and the product's names and the
    ''' litres (dblTotal / dblPrecio). tiponotas is kept as inttipoConsumo. Answers the new
    ''' transaction number (the proxy declares the answer As Object; the program reads an Integer).
    ''' </summary>
    Public Function qrySIO8_App_CapturaNotas(ByVal strEstacion As String, ByVal fecha As Date, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFolioRef As Integer, ByVal intTipodocto As Integer, ByVal datFechahora As Date, ByVal intproducto As Integer, ByVal dblPrecio As Decimal, ByVal dblTotal As Decimal, ByVal intVehiculo As Integer, ByVal placas As String, ByVal tiponotas As Integer) As Integer
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("NotasCapturadas")
            Dim transaccion As Integer = 1
            For Each n As DataRow In t.Rows
                If Datos.Igual(n("strEstacion"), strEstacion) AndAlso CInt(n("dbltransaccion")) >= transaccion Then transaccion = CInt(n("dbltransaccion")) + 1
            Next
            Dim nombre As String = ""
            For Each c As DataRow In Datos.Tabla("ClientesNotas").Rows
                If Datos.Igual(c("strEstacion"), strEstacion) AndAlso CInt(c("lngCliente")) = lngcliente Then nombre = CStr(c("strNombre"))
            Next
            Dim producto As String = ""
            For Each p As DataRow In Datos.Tabla("ProductosNotas").Rows
                If Datos.Igual(p("strEstacion"), strEstacion) AndAlso CInt(p("intProducto")) = intproducto Then producto = CStr(p("Nombre"))
            Next
            Dim r As DataRow = t.NewRow()
            r("strEstacion") = strEstacion
            r("fecha") = fecha.Date
            r("dbltransaccion") = transaccion
            r("dblFolioRef") = dblFolioRef
            r("lngcliente") = lngcliente
            r("strNombre") = nombre
            r("intArea") = intArea
            r("intDepto") = intDepto
            r("inttipoConsumo") = tiponotas
            r("intproducto") = intproducto
            r("strProducto") = producto
            r("dblPrecio") = dblPrecio
            r("dblCantidad") = If(dblPrecio = 0, 0D, Math.Round(dblTotal / dblPrecio, 3))
            r("dblTotal") = dblTotal
            r("intVehiculo") = intVehiculo
            r("placas") = If(placas, "")
            r("datFechahora") = datFechahora
            t.Rows.Add(r)
            Return transaccion
        End SyncLock
    End Function

    ''' <summary>
    ''' The station's notes that match every key given; when eliminar is not 0 they are deleted.
    ''' Answers how many matched (declared As Object in the proxy; an Integer here).
    ''' </summary>
    Public Function qrySIO8_App_CapturaNotas_Eliminar(ByVal strEstacion As String, ByVal lngcliente As Integer, ByVal dblFolioRef As Integer, ByVal inttipoConsumo As Integer, ByVal dbltransaccion As Integer, ByVal eliminar As Integer, ByVal intarea As Integer, ByVal intdepto As Integer) As Integer
        Dim encontradas As New List(Of DataRow)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("NotasCapturadas").Rows
                If Datos.Igual(r("strEstacion"), strEstacion) AndAlso CInt(r("lngcliente")) = lngcliente AndAlso CInt(r("dblFolioRef")) = dblFolioRef _
                    AndAlso CInt(r("inttipoConsumo")) = inttipoConsumo AndAlso CInt(r("dbltransaccion")) = dbltransaccion _
                    AndAlso CInt(r("intArea")) = intarea AndAlso CInt(r("intDepto")) = intdepto Then encontradas.Add(r)
            Next
            If eliminar <> 0 Then
                For Each r As DataRow In encontradas
                    r.Delete()
                Next
                Datos.Tabla("NotasCapturadas").AcceptChanges()
            End If
        End SyncLock
        Return encontradas.Count
    End Function

    ''' <summary>
    ''' The notes captured at the station for the day fecha, of type intTipoNota (0 = every type),
    ''' by transaction number. intEstacion and intempresa go with strEstacion and are not read.
    ''' </summary>
    Public Function Notas_Capturadas(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date, ByVal intTipoNota As Integer) As DalmeVel.wsCreditos.clsNotasCapturadas()
        Dim lista As New List(Of DalmeVel.wsCreditos.clsNotasCapturadas)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("NotasCapturadas").Select("", "dbltransaccion")
                If Datos.Igual(r("strEstacion"), strEstacion) AndAlso CDate(r("fecha")).Date = fecha.Date _
                    AndAlso (intTipoNota = 0 OrElse CInt(r("inttipoConsumo")) = intTipoNota) Then
                    Dim nota As New DalmeVel.wsCreditos.clsNotasCapturadas
                    With nota
                        .dbltransaccion = CInt(r("dbltransaccion"))
                        .dblFolioRef = CInt(r("dblFolioRef"))
                        .lngcliente = CInt(r("lngcliente"))
                        .strNombre = CStr(r("strNombre"))
                        .intArea = CInt(r("intArea"))
                        .intDepto = CInt(r("intDepto"))
                        .inttipoConsumo = CInt(r("inttipoConsumo"))
                        .intproducto = CInt(r("intproducto"))
                        .strProducto = CStr(r("strProducto"))
                        .dblPrecio = CDec(r("dblPrecio"))
                        .dblCantidad = CDec(r("dblCantidad"))
                        .dblTotal = CDec(r("dblTotal"))
                        .intVehiculo = CInt(r("intVehiculo"))
                        .placas = CStr(r("placas"))
                        .datFechahora = CDate(r("datFechahora"))
                    End With
                    lista.Add(nota)
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

End Class
