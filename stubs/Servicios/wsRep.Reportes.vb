' Stand-in for the company's web services (not rebuilt): wsRep, the methods of the Reportes page:
' qrySIO_Rep_ComisionVales, qrySIO_Rep_ObtieneClientesEfectivo, qrySIO_REP_CuadreTelvarex,
' qrySIO_REP_CuadreTelvarexPoliza, qrySIO_REP_CuadreFennoniaDiferencias, qrySIO_Rep_NotasCobrada.
' Data: datos\reportes.xml (FacturaciontblClientes, ComisionesVales, CuadreTransacciones,
' CuadrePolizas, NotasCobradas). BaseDatos is "ES" and the station number.

Imports DalmeVel.wsRep

Partial Public Class wsRep

    ''' <summary>
    ''' The station's cash-customer invoices paid with vouchers from datFechaIni to datFechaFin
    ''' ("yyyy-MM-dd", inclusive), of the client strRFC ("0" = all): dblTotal = Vales - Comision -
    ''' ComisionTarjeta. The header fields are left to the program.
    ''' </summary>
    Public Function qrySIO_Rep_ComisionVales(ByVal datFechaIni As String, ByVal datFechaFin As String, ByVal strRFC As String, ByVal BaseDatos As String) As clsqrySIO_Rep_ComisionVales()
        Dim estacion As Integer = ApoyoReportes.NumEstacion(BaseDatos)
        Dim desde As Date = ApoyoReportes.AFecha(datFechaIni).Date
        Dim hasta As Date = ApoyoReportes.AFecha(datFechaFin).Date
        Dim lista As New List(Of clsqrySIO_Rep_ComisionVales)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("ComisionesVales").Rows
                Dim fecha As Date = CDate(r("datFecha"))
                If CInt(r("intEstacion")) <> estacion Then Continue For
                If fecha.Date < desde OrElse fecha.Date > hasta Then Continue For
                If strRFC <> "" AndAlso strRFC <> "0" AndAlso Not Datos.Igual(r("strRFC"), strRFC) Then Continue For
                Dim nombre As String = ""
                For Each c As DataRow In Datos.Tabla("FacturaciontblClientes").Rows
                    If Datos.Igual(c("RFC"), CStr(r("strRFC"))) Then nombre = CStr(c("Nombre"))
                Next
                lista.Add(New clsqrySIO_Rep_ComisionVales With {
                    .strRFC = CStr(r("strRFC")),
                    .intClienteContado = CInt(r("intClienteContado")),
                    .NomCliente = nombre,
                    .strLetraFolio = CStr(r("strLetraFolio")),
                    .dblFactura = CInt(r("dblFactura")),
                    .datFecha = fecha,
                    .Vales = CDec(r("Vales")),
                    .Comision = CDec(r("Comision")),
                    .ComisionTarjeta = CDec(r("ComisionTarjeta")),
                    .dblTotal = CDec(r("Vales")) - CDec(r("Comision")) - CDec(r("ComisionTarjeta"))})
            Next
        End SyncLock
        Return lista.OrderBy(Function(c) c.NomCliente).ThenBy(Function(c) c.datFecha).ToArray()
    End Function

    ''' <summary>
    ''' The cash customers whose name contains Nombre and whose RFC is RFC (an empty argument is
    ''' not applied).
    ''' </summary>
    Public Function qrySIO_Rep_ObtieneClientesEfectivo(ByVal Nombre As String, ByVal RFC As String) As FacturaciontblClientes()
        Dim lista As New List(Of FacturaciontblClientes)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("FacturaciontblClientes").Rows
                If If(Nombre, "") <> "" AndAlso CStr(r("Nombre")).IndexOf(Nombre, StringComparison.OrdinalIgnoreCase) < 0 Then Continue For
                If If(RFC, "") <> "" AndAlso Not Datos.Igual(r("RFC"), RFC) Then Continue For
                lista.Add(New FacturaciontblClientes With {.intClienteUnico = CInt(r("intClienteUnico")), .RFC = CStr(r("RFC")), .Nombre = CStr(r("Nombre"))})
            Next
        End SyncLock
        Return lista.OrderBy(Function(c) c.Nombre).ToArray()
    End Function

    ''' <summary>
    ''' The station's transactions of the month as TelvaRex and as the notes (Consumos) recorded
    ''' them, of the note type (0 = all). Call under Datos.Candado.
    ''' </summary>
    Private Function TransaccionesCuadre(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal intTipoNota As Integer, ByVal BaseDatos As String) As List(Of DataRow)
        Dim estacion As Integer = ApoyoReportes.NumEstacion(BaseDatos)
        Dim lista As New List(Of DataRow)
        For Each r As DataRow In Datos.Tabla("CuadreTransacciones").Rows
            Dim fecha As Date = CDate(r("Fecha"))
            If CInt(r("intEstacion")) <> estacion OrElse fecha.Year <> intAnio OrElse fecha.Month <> intMes Then Continue For
            If intTipoNota <> 0 AndAlso CInt(r("intTipoNota")) <> intTipoNota Then Continue For
            lista.Add(r)
        Next
        Return lista
    End Function

    ''' <summary>
    ''' One row per day of the month: TotalTelvaRex, TotalConsumos and Diferecnia (TelvaRex minus
    ''' Consumos).
    ''' </summary>
    Public Function qrySIO_REP_CuadreTelvarex(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal intTipoNota As Integer, ByVal BaseDatos As String) As clsqrySIO_REP_CuadreTelvarex()
        Dim lista As New List(Of clsqrySIO_REP_CuadreTelvarex)
        SyncLock Datos.Candado
            For Each g In TransaccionesCuadre(intAnio, intMes, intTipoNota, BaseDatos).GroupBy(Function(r) CDate(r("Fecha")).Day).OrderBy(Function(x) x.Key)
                Dim telvarex As Decimal = g.Sum(Function(r) CDec(r("Telvarex")))
                Dim consumos As Decimal = g.Sum(Function(r) CDec(r("Consumos")))
                lista.Add(New clsqrySIO_REP_CuadreTelvarex With {.Dia = g.Key, .TotalTelvaRex = telvarex, .TotalConsumos = consumos, .Diferecnia = telvarex - consumos})
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' One row per day of the month with transactions or a poliza: Telvarex and Consumos of the
    ''' type, DifrenciaU_C = Telvarex - Consumos, TotalNotas (the notes of every type) against the
    ''' day's Poliza (CuadrePolizas), DiferenciaTN_P = TotalNotas - Poliza.
    ''' </summary>
    Public Function qrySIO_REP_CuadreTelvarexPoliza(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal intTipoNota As Integer, ByVal BaseDatos As String) As clsqrySio_Rep_CuadreTelvarexPoliza()
        Dim estacion As Integer = ApoyoReportes.NumEstacion(BaseDatos)
        Dim lista As New List(Of clsqrySio_Rep_CuadreTelvarexPoliza)
        SyncLock Datos.Candado
            Dim delTipo = TransaccionesCuadre(intAnio, intMes, intTipoNota, BaseDatos)
            Dim todas = TransaccionesCuadre(intAnio, intMes, 0, BaseDatos)
            Dim polizas = Datos.Tabla("CuadrePolizas").Rows.Cast(Of DataRow).Where(Function(r) CInt(r("intEstacion")) = estacion AndAlso CDate(r("Fecha")).Year = intAnio AndAlso CDate(r("Fecha")).Month = intMes).ToList()
            Dim dias = todas.Select(Function(r) CDate(r("Fecha")).Day).Union(polizas.Select(Function(r) CDate(r("Fecha")).Day)).Distinct().OrderBy(Function(d) d)
            For Each dia As Integer In dias
                Dim telvarex As Decimal = delTipo.Where(Function(r) CDate(r("Fecha")).Day = dia).Sum(Function(r) CDec(r("Telvarex")))
                Dim consumos As Decimal = delTipo.Where(Function(r) CDate(r("Fecha")).Day = dia).Sum(Function(r) CDec(r("Consumos")))
                Dim totalNotas As Decimal = todas.Where(Function(r) CDate(r("Fecha")).Day = dia).Sum(Function(r) CDec(r("Consumos")))
                Dim poliza As Decimal = polizas.Where(Function(r) CDate(r("Fecha")).Day = dia).Sum(Function(r) CDec(r("Poliza")))
                lista.Add(New clsqrySio_Rep_CuadreTelvarexPoliza With {
                    .Dia = dia, .Telvarex = telvarex, .Consumos = consumos, .DifrenciaU_C = telvarex - consumos,
                    .TotalNotas = totalNotas, .Poliza = poliza, .DiferenciaTN_P = totalNotas - poliza})
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The day's transactions where TelvaRex and Consumos differ.
    ''' </summary>
    Public Function qrySIO_REP_CuadreFennoniaDiferencias(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal intDia As Integer, ByVal BaseDatos As String) As clsqrySio_Rep_CuadreTelvarexDiferencias()
        Dim lista As New List(Of clsqrySio_Rep_CuadreTelvarexDiferencias)
        SyncLock Datos.Candado
            For Each r As DataRow In TransaccionesCuadre(intAnio, intMes, 0, BaseDatos)
                If CDate(r("Fecha")).Day <> intDia OrElse CDec(r("Telvarex")) = CDec(r("Consumos")) Then Continue For
                lista.Add(New clsqrySio_Rep_CuadreTelvarexDiferencias With {
                    .intEstacion = CInt(r("intEstacion")), .NoTransacc = CInt(r("NoTransacc")),
                    .Telvarex = CDec(r("Telvarex")), .Consumos = CDec(r("Consumos")), .Dia = intDia})
            Next
        End SyncLock
        Return lista.OrderBy(Function(d) d.NoTransacc).ToArray()
    End Function

    ''' <summary>
    ''' The notes collected at the station in the month (NotasCobradas), per client and status, with
    ''' the amount collected.
    ''' </summary>
    Public Function qrySIO_Rep_NotasCobrada(ByVal intAnio As Integer, ByVal intMes As Integer, ByVal BaseDatos As String) As clsqrySIO_Rep_NotasCobradas()
        Dim estacion As Integer = ApoyoReportes.NumEstacion(BaseDatos)
        Dim lista As New List(Of clsqrySIO_Rep_NotasCobradas)
        SyncLock Datos.Candado
            Dim cobradas = Datos.Tabla("NotasCobradas").Rows.Cast(Of DataRow).Where(Function(r) CInt(r("intEstacion")) = estacion AndAlso CDate(r("datFecha")).Year = intAnio AndAlso CDate(r("datFecha")).Month = intMes)
            For Each g In cobradas.GroupBy(Function(r) New With {Key .Nombre = CStr(r("strNombre")), Key .Estatus = CStr(r("intEstatus"))}).OrderBy(Function(x) x.Key.Nombre)
                lista.Add(New clsqrySIO_Rep_NotasCobradas With {
                    .intEstatus = g.Key.Estatus, .intAño = intAnio, .Mes = ApoyoReportes.NombreMes(intMes),
                    .strNombre = g.Key.Nombre, .dblCantidad = g.Sum(Function(r) CDec(r("dblCantidad")))})
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

End Class
