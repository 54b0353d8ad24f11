' Stand-in for the company's web services (not rebuilt): WSSD1, the methods of the Reportes page
' (Listado de Transacciones UG): qrySIO8_ReporteTransacciones, SD_ObtieneCliente,
' SD_ObtieneVehiculo. Data: datos\reportes.xml (SD_Clientes, SD_Vehiculos, TransaccionesUG).

Imports DalmeVel.WSSD1

Partial Public Class WSSD1

    ''' <summary>
    ''' Products by the number the program sends (cboProductos: 1 Premium, 2 Magna, 3 Diesel).
    ''' </summary>
    Private Shared ReadOnly Productos As String() = {"", "PREMIUM", "MAGNA", "DIESEL"}

    ''' <summary>
    ''' The dispatches (TransaccionesUG) from Param.FechaInicial to Param.FechaFinal, of the client,
    ''' vehicle, station and product (0 = any), with the client's and vehicle's data and Pesos =
    ''' Litros x Precio. Resumido gives one row per station, client and vehicle: the litres and
    ''' pesos summed, NoTransacc the number of dispatches and Precio the average.
    ''' </summary>
    Public Function qrySIO8_ReporteTransacciones(ByVal Param As qrySIO8_ReporteTransacciones_Param) As qrySIO8_ReporteTransacciones()
        Dim lista As New List(Of qrySIO8_ReporteTransacciones)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("TransaccionesUG").Rows
                Dim fecha As Date = CDate(r("Fecha"))
                If fecha < Param.FechaInicial OrElse fecha > Param.FechaFinal Then Continue For
                If Param.NoCliente <> 0 AndAlso CInt(r("NoCliente")) <> Param.NoCliente Then Continue For
                If Param.NoVehiculo <> 0 AndAlso CInt(r("Vehiculo")) <> Param.NoVehiculo Then Continue For
                If Param.NoEstacion <> 0 AndAlso CInt(r("NoEstacion")) <> Param.NoEstacion Then Continue For
                If Param.Producto <> 0 AndAlso CInt(r("Producto")) <> Param.Producto Then Continue For
                Dim t As New qrySIO8_ReporteTransacciones
                With t
                    .Fecha = fecha
                    .Nombre = ApoyoReportes.NombreEstacion(CInt(r("NoEstacion")))
                    .NoTransacc = CInt(r("NoTransacc"))
                    .NoDispensario = CInt(r("NoDispensario"))
                    .Producto = Productos(CInt(r("Producto")))
                    .Litros = CDec(r("Litros"))
                    .Precio = CDec(r("Precio"))
                    .Pesos = Math.Round(.Litros * .Precio, 2)
                    .Vehiculo = CInt(r("Vehiculo"))
                    .Odometro = CLng(r("Odometro"))
                    .NoCliente = CInt(r("NoCliente"))
                    .Detallado = Param.Detallado
                    .Resumido = Param.Resumido
                    .FechaInicial = Param.FechaInicial
                    .FechaFinal = Param.FechaFinal
                    For Each c As DataRow In Datos.Tabla("SD_Clientes").Rows
                        If CInt(c("clave")) = .NoCliente Then .NomCliente = CStr(c("Nombre"))
                    Next
                    For Each v As DataRow In Datos.Tabla("SD_Vehiculos").Rows
                        If CInt(v("NoCliente")) = .NoCliente AndAlso CInt(v("Clave")) = .Vehiculo Then
                            .Modelo = CStr(v("Modelo"))
                            .Axo = CInt(v("Axo"))
                            .Placas = CStr(v("Placas"))
                            .InformacionAdicional = ApoyoReportes.Texto(v("InformacionAdicional"))
                        End If
                    Next
                End With
                lista.Add(t)
            Next
        End SyncLock
        If Param.Resumido Then
            Dim resumen As New List(Of qrySIO8_ReporteTransacciones)
            For Each g In lista.GroupBy(Function(t) New With {Key t.Nombre, Key t.NoCliente, Key t.Vehiculo})
                Dim t As qrySIO8_ReporteTransacciones = g.First
                t.Litros = g.Sum(Function(x) x.Litros)
                t.Pesos = g.Sum(Function(x) x.Pesos)
                t.Precio = If(t.Litros = 0, 0D, Math.Round(t.Pesos / t.Litros, 2))
                t.NoTransacc = g.Count
                resumen.Add(t)
            Next
            lista = resumen
        End If
        Return lista.OrderBy(Function(t) t.NoCliente).ThenBy(Function(t) t.Vehiculo).ThenBy(Function(t) t.Fecha).ToArray()
    End Function

    ''' <summary>
    ''' The client with that number (SD_Clientes.clave): one row, or none.
    ''' </summary>
    Public Function SD_ObtieneCliente(ByVal NoCliente As Integer) As SD_Clientes()
        Dim lista As New List(Of SD_Clientes)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("SD_Clientes").Rows
                If CInt(r("clave")) = NoCliente Then
                    lista.Add(New SD_Clientes With {.clave = CInt(r("clave")), .RFC = CStr(r("RFC")), .Nombre = CStr(r("Nombre")), .NomCompleto = CStr(r("Nombre"))})
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The client's vehicle Param.NoVehiculo (SD_Vehiculos.Clave; 0 = all the client's vehicles).
    ''' </summary>
    Public Function SD_ObtieneVehiculo(ByVal Param As Parametros) As SD_Vehiculos()
        Dim lista As New List(Of SD_Vehiculos)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("SD_Vehiculos").Rows
                If CInt(r("NoCliente")) <> Param.NoCliente Then Continue For
                If Param.NoVehiculo <> 0 AndAlso CInt(r("Clave")) <> Param.NoVehiculo Then Continue For
                lista.Add(New SD_Vehiculos With {
                    .NoCliente = CInt(r("NoCliente")), .Clave = CInt(r("Clave")), .Modelo = CStr(r("Modelo")),
                    .Axo = CInt(r("Axo")), .Placas = CStr(r("Placas")), .InformacionAdicional = ApoyoReportes.Texto(r("InformacionAdicional"))})
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

End Class
