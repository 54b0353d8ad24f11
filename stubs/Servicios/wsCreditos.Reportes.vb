' Stand-in for the company's web services (not rebuilt): wsCreditos, the methods of the Reportes
' page: qryBalanzaValesAnual, qryBalanzaValesMensual, sp_BalanzaValesDetalladoMensual,
' qrySIO8EXVT4120_Sel_Rep_Facturas03, qrySIO8_Reporte_OTROS,
' qrySIO8_Rep_ListadoNotasCondensado (and _detallado, XDIA), qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2.
' Data: datos\reportes.xml (EmisionVales, TiposConsumo) and the tables of the other pages read
' here: FacturaEnc / FacturaDet (invoices, facturas.xml), NotasCapturadas (notes, notas.xml, with
' the keys strEstacion and fecha), BajaVales (consumed vouchers, vales.xml: strEstacion = where
' consumed, EstacionOrigen = the issuer's name or number, fecha, intValor).

Imports System.Globalization
Imports DalmeVel.wsCreditos

Partial Public Class wsCreditos

#Region "Balanza de Vales"

    ''' <summary>
    ''' One voucher movement of a station's own vouchers on a day (amounts in pesos).
    ''' </summary>
    Private Class MovimientoVales
        Public Fecha As Date
        Public Emitidos, Cancelados, Local, Sucursal, Filial As Integer
        Public ReadOnly Property Neto As Integer
            Get
                Return Emitidos - Cancelados - Local - Sucursal - Filial
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The station's vouchers: issued and cancelled (EmisionVales) and redeemed (BajaVales rows
    ''' whose EstacionOrigen is the station): here (Local), at another own station (Sucursal) or at
    ''' a station that is not one of Estaciones (Filial).
    ''' </summary>
    Private Function MovimientosVales(ByVal estacion As Integer) As List(Of MovimientoVales)
        Dim lista As New List(Of MovimientoVales)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("EmisionVales").Rows
                If CInt(r("intEstacion")) = estacion Then
                    lista.Add(New MovimientoVales With {.Fecha = CDate(r("Fecha")).Date, .Emitidos = CInt(r("Emitidos")), .Cancelados = CInt(r("Cancelados"))})
                End If
            Next
            For Each r As DataRow In Datos.Tabla("BajaVales").Rows
                If ApoyoReportes.EstacionOrigen(r("EstacionOrigen")) <> estacion Then Continue For
                Dim m As New MovimientoVales With {.Fecha = ApoyoReportes.AFecha(r("fecha")).Date}
                Dim donde As Integer = ApoyoReportes.NumEstacion(r("strEstacion"))
                If donde = estacion Then
                    m.Local = ApoyoReportes.Entero(r("intValor"))
                ElseIf ApoyoReportes.EsPropia(donde) Then
                    m.Sucursal = ApoyoReportes.Entero(r("intValor"))
                Else
                    m.Filial = ApoyoReportes.Entero(r("intValor"))
                End If
                lista.Add(m)
            Next
        End SyncLock
        Return lista
    End Function

    ''' <summary>
    ''' One balance row for the movements from desde to hasta (inclusive), starting from the net of
    ''' everything before desde.
    ''' </summary>
    Private Function RenglonBalanza(ByVal estacion As Integer, ByVal movimientos As List(Of MovimientoVales), ByVal desde As Date, ByVal hasta As Date) As clsReporteBalanzaDeVales
        Dim periodo = movimientos.Where(Function(m) m.Fecha >= desde AndAlso m.Fecha <= hasta).ToList()
        Dim r As New clsReporteBalanzaDeVales
        With r
            .intestacion = estacion
            .Nombre = ApoyoReportes.NombreEstacion(estacion)
            .ANIO = desde.Year
            .MES = ApoyoReportes.NombreMes(desde.Month)
            .Fecha = desde
            .EMPRESA = ""
            .Saldo_inicial = movimientos.Where(Function(m) m.Fecha < desde).Sum(Function(m) m.Neto)
            .Emitidos = periodo.Sum(Function(m) m.Emitidos)
            .Cancelados = periodo.Sum(Function(m) m.Cancelados)
            .Recibidos_Local = periodo.Sum(Function(m) m.Local)
            .Recibidos_Sucursal = periodo.Sum(Function(m) m.Sucursal)
            .Recibidos_Filial = periodo.Sum(Function(m) m.Filial)
            .Saldo_Final = .Saldo_inicial + periodo.Sum(Function(m) m.Neto)
        End With
        Return r
    End Function

    ''' <summary>
    ''' The twelve months of the year for the station, or none when the year has no movement.
    ''' </summary>
    Public Function qryBalanzaValesAnual(ByVal anio As Integer, ByVal Estacion As Integer) As clsReporteBalanzaDeVales()
        Dim movimientos = MovimientosVales(Estacion)
        Dim lista As New List(Of clsReporteBalanzaDeVales)
        If movimientos.Any(Function(m) m.Fecha.Year = anio) Then
            For mes As Integer = 1 To 12
                Dim desde As New Date(anio, mes, 1)
                lista.Add(RenglonBalanza(Estacion, movimientos, desde, desde.AddMonths(1).AddDays(-1)))
            Next
        End If
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The month for the station (the program sends the station number as zona).
    ''' </summary>
    Public Function qryBalanzaValesMensual(ByVal anio As Integer, ByVal mes As Integer, ByVal zona As Integer) As clsReporteBalanzaDeVales()
        Dim movimientos = MovimientosVales(zona)
        Dim lista As New List(Of clsReporteBalanzaDeVales)
        Dim desde As New Date(anio, mes, 1)
        Dim hasta As Date = desde.AddMonths(1).AddDays(-1)
        If movimientos.Any(Function(m) m.Fecha >= desde AndAlso m.Fecha <= hasta) Then
            lista.Add(RenglonBalanza(zona, movimientos, desde, hasta))
        End If
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' One row per day of the month with movement, each starting from the previous day's balance.
    ''' </summary>
    Public Function sp_BalanzaValesDetalladoMensual(ByVal intestacion As Integer, ByVal mes As Integer, ByVal anio As Integer) As clsReporteBalanzaDeVales()
        Dim movimientos = MovimientosVales(intestacion)
        Dim desde As New Date(anio, mes, 1)
        Dim hasta As Date = desde.AddMonths(1).AddDays(-1)
        Dim lista As New List(Of clsReporteBalanzaDeVales)
        For Each dia As Date In movimientos.Where(Function(m) m.Fecha >= desde AndAlso m.Fecha <= hasta).Select(Function(m) m.Fecha).Distinct().OrderBy(Function(d) d)
            lista.Add(RenglonBalanza(intestacion, movimientos, dia, dia))
        Next
        Return lista.ToArray()
    End Function

#End Region

#Region "Listado de Facturas"

    ''' <summary>
    ''' Estatus of a stored invoice as the report names it: 1 Por Cobrar, 5 Pagada, 9 Cancelada.
    ''' </summary>
    Private Function TextoEstatusFactura(ByVal estatus As Integer) As String
        Select Case estatus
            Case 1 : Return "Por Cobrar"
            Case 5 : Return "Pagada"
            Case 9 : Return "Cancelada"
            Case Else : Return "No Definido"
        End Select
    End Function

    ''' <summary>
    ''' The station's invoices (FacturaEnc) issued in the range, of the types in Documento (Tipo,
    ''' e.g. "1,3,"), in the folio range, of the group Opcion (1 credit = TipoPago CREDITO, 0 the
    ''' rest), of the client (0 / "0" = any) and with the status intEstatus (0 all, 1 receivable,
    ''' 5 paid, 9 cancelled), ordered by Orden (0 folio, 1 client, 2 type, 3 total).
    ''' </summary>
    Public Function qrySIO8EXVT4120_Sel_Rep_Facturas03(ByVal Estacion As String, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal Opcion As Integer, ByVal intCliente As Integer, ByVal RFC As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal Folio_inicial As Integer, ByVal Folio_Final As Integer, ByVal Documento As String, ByVal intEstatus As Integer, ByVal Orden As Integer, ByVal NombreEstacion As String) As clsqryEXVT4120_Sel_Rep_Facturas03()
        Dim tipos As New List(Of Integer)
        For Each t As String In If(Documento, "").Split(","c)
            If t.Trim <> "" Then tipos.Add(CInt(t))
        Next
        Dim estacionNum As Integer = ApoyoReportes.NumEstacion(Estacion)
        Dim filas As New List(Of DataRow)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("FacturaEnc").Rows
                Dim fecha As Date = ApoyoReportes.AFecha(r("FechaEmision")).Date
                Dim credito As Boolean = ApoyoReportes.Texto(r("TipoPago")).ToUpper.Contains("CREDITO")
                If ApoyoReportes.Entero(r("NoEstacion")) <> estacionNum Then Continue For
                If fecha < Fecha_inicial.Date OrElse fecha > Fecha_final.Date Then Continue For
                If ApoyoReportes.Entero(r("NoFactura")) < Folio_inicial OrElse ApoyoReportes.Entero(r("NoFactura")) > Folio_Final Then Continue For
                If Not tipos.Contains(ApoyoReportes.Entero(r("Tipo"))) Then Continue For
                If credito <> (Opcion = 1) Then Continue For
                If intCliente <> 0 AndAlso ApoyoReportes.Entero(r("ClienteUnico")) <> intCliente Then Continue For
                If RFC <> "" AndAlso RFC <> "0" AndAlso Not Datos.Igual(r("RFC"), RFC) Then Continue For
                If intEstatus <> 0 AndAlso ApoyoReportes.Entero(r("Estatus")) <> intEstatus Then Continue For
                filas.Add(r)
            Next
            Select Case Orden
                Case 1 : filas = filas.OrderBy(Function(r) ApoyoReportes.Entero(r("ClienteUnico"))).ToList()
                Case 2 : filas = filas.OrderBy(Function(r) ApoyoReportes.Entero(r("Tipo"))).ToList()
                Case 3 : filas = filas.OrderBy(Function(r) ApoyoReportes.Importe(r("Total"))).ToList()
                Case Else : filas = filas.OrderBy(Function(r) ApoyoReportes.Entero(r("NoFactura"))).ToList()
            End Select
            Dim lista As New List(Of clsqryEXVT4120_Sel_Rep_Facturas03)
            For Each r As DataRow In filas
                lista.Add(New clsqryEXVT4120_Sel_Rep_Facturas03 With {
                    .intEmpresa = ApoyoReportes.Entero(r("NoEmpresa")),
                    .strEmpresa = ApoyoReportes.Texto(r("NombreEmpresa")),
                    .strFecha = ApoyoReportes.AFecha(r("FechaEmision")).ToString("dd/MM/yyyy"),
                    .intTipoConsumo = ApoyoReportes.Entero(r("Tipo")),
                    .strTipoConsumo = ApoyoReportes.NombreTipoConsumo(ApoyoReportes.Entero(r("Tipo"))),
                    .LetraFolio = ApoyoReportes.Texto(r("LetraFolio")),
                    .Factura = ApoyoReportes.Texto(r("NoFactura")),
                    .Cliente = ApoyoReportes.Texto(r("NombreFiscal")),
                    .Subtotal = ApoyoReportes.Importe(r("Subtotal")),
                    .MontoIVa = ApoyoReportes.Importe(r("MontoIVA")),
                    .Total = ApoyoReportes.Importe(r("Total")),
                    .SaldoPendiente = If(ApoyoReportes.Entero(r("Estatus")) = 1, ApoyoReportes.Importe(r("Total")), 0D),
                    .intEstatus = TextoEstatusFactura(ApoyoReportes.Entero(r("Estatus"))),
                    .Nombre_Reporte = "Listado de Facturas",
                    .Nombre_Empresa = ApoyoReportes.Texto(r("NombreEmpresa")),
                    .Nombre_Estacion = NombreEstacion,
                    .Fecha_Generacion = Now.ToString("dd/MM/yyyy HH:mm")})
            Next
            Return lista.ToArray()
        End SyncLock
    End Function

    ''' <summary>
    ''' The lines (FacturaDet) of the station's "otros" invoices (Tipo 5) issued in the range.
    ''' </summary>
    Public Function qrySIO8_Reporte_OTROS(ByVal Estacion As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date) As clsqrySIO8_Reporte_OTROS()
        Dim estacionNum As Integer = ApoyoReportes.NumEstacion(Estacion)
        Dim lista As New List(Of clsqrySIO8_Reporte_OTROS)
        SyncLock Datos.Candado
            Dim detalle As DataTable = Datos.Tabla("FacturaDet")
            For Each f As DataRow In Datos.Tabla("FacturaEnc").Rows
                Dim fecha As Date = ApoyoReportes.AFecha(f("FechaEmision"))
                If ApoyoReportes.Entero(f("NoEstacion")) <> estacionNum OrElse ApoyoReportes.Entero(f("Tipo")) <> 5 Then Continue For
                If fecha.Date < Fecha_inicial.Date OrElse fecha.Date > Fecha_final.Date Then Continue For
                For Each d As DataRow In detalle.Rows
                    If ApoyoReportes.Entero(d("Factura")) <> ApoyoReportes.Entero(f("NoFactura")) OrElse Not Datos.Igual(d("LetraFolio"), ApoyoReportes.Texto(f("LetraFolio"))) Then Continue For
                    lista.Add(New clsqrySIO8_Reporte_OTROS With {
                        .FECHA = fecha,
                        .LETRA = ApoyoReportes.Texto(f("LetraFolio")) & ApoyoReportes.Texto(f("NoFactura")),
                        .CLIENTE = ApoyoReportes.Texto(f("NombreFiscal")),
                        .PRODUCTO = ApoyoReportes.Texto(d("Descripcion")),
                        .COMENTARIOS = ApoyoReportes.Texto(f("Observaciones")),
                        .SUBTOTAL = ApoyoReportes.Importe(d("Subtotal")),
                        .IVA = ApoyoReportes.Importe(d("MontoIVA")),
                        .IEPS = ApoyoReportes.Importe(d("Total")) - ApoyoReportes.Importe(d("Subtotal")) - ApoyoReportes.Importe(d("MontoIVA")),
                        .TOTAL = ApoyoReportes.Importe(d("Total")),
                        .NOMBRE_ESTATUS = TextoEstatusFactura(ApoyoReportes.Entero(f("Estatus"))),
                        .ESTACION = ApoyoReportes.NombreEstacion(estacionNum),
                        .FECHA_INICIAL = Fecha_inicial.ToString("dd/MM/yyyy"),
                        .FECHA_FINAL = Fecha_final.ToString("dd/MM/yyyy"),
                        .FECHA_GENERACION = Now.ToString("dd/MM/yyyy HH:mm")})
                Next
            Next
        End SyncLock
        Return lista.OrderBy(Function(o) o.FECHA).ToArray()
    End Function

#End Region

#Region "Listado de Notas"

    ''' <summary>
    ''' A captured note of the period with its invoice, if a FacturaDet line carries its
    ''' transaction.
    ''' </summary>
    Private Class NotaReporte
        Public Nota As DataRow
        Public Fecha As Date
        Public Tipo As Integer
        Public Total As Decimal
        Public NoFactura As Integer
        Public FechaFactura As String = ""
    End Class

    ''' <summary>
    ''' The station's notes (NotasCapturadas) of the range (whole days), of the client (0 = all),
    ''' op 0 all / 1 not invoiced / 2 invoiced. Call under Datos.Candado.
    ''' </summary>
    Private Function NotasDelPeriodo(ByVal Estacion As String, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer) As List(Of NotaReporte)
        Dim estacionNum As Integer = ApoyoReportes.NumEstacion(Estacion)
        Dim lista As New List(Of NotaReporte)
        For Each r As DataRow In Datos.Tabla("NotasCapturadas").Rows
            Dim fecha As Date = ApoyoReportes.AFecha(r("fecha"))
            If ApoyoReportes.NumEstacion(r("strEstacion")) <> estacionNum Then Continue For
            If fecha.Date < fechaini.Date OrElse fecha.Date > fechafin.Date Then Continue For
            If lngCliente <> 0 AndAlso ApoyoReportes.Entero(r("lngcliente")) <> lngCliente Then Continue For
            Dim n As New NotaReporte With {.Nota = r, .Fecha = fecha, .Tipo = ApoyoReportes.Entero(r("inttipoConsumo")), .Total = ApoyoReportes.Importe(r("dblTotal"))}
            For Each d As DataRow In Datos.Tabla("FacturaDet").Rows
                If ApoyoReportes.Importe(r("dbltransaccion")) <> 0 AndAlso ApoyoReportes.Importe(d("Transaccion")) = ApoyoReportes.Importe(r("dbltransaccion")) Then
                    n.NoFactura = ApoyoReportes.Entero(d("Factura"))
                    For Each f As DataRow In Datos.Tabla("FacturaEnc").Rows
                        If ApoyoReportes.Entero(f("NoFactura")) = n.NoFactura AndAlso Datos.Igual(f("LetraFolio"), ApoyoReportes.Texto(d("LetraFolio"))) Then
                            n.FechaFactura = ApoyoReportes.AFecha(f("FechaEmision")).ToString("dd/MM/yyyy")
                        End If
                    Next
                End If
            Next
            If op = 1 AndAlso n.NoFactura <> 0 Then Continue For
            If op = 2 AndAlso n.NoFactura = 0 Then Continue For
            lista.Add(n)
        Next
        Return lista.OrderBy(Function(n) n.Fecha).ToList()
    End Function

    ''' <summary>
    ''' Grouped by client, area, department and type: dblTotal and its sum per source system.
    ''' </summary>
    Public Function qrySIO8_Rep_ListadoNotasCondensado(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date) As clsqrySIO8_Rep_ListadoNotasCondensado()
        Dim estacionNum As Integer = ApoyoReportes.NumEstacion(Estacion)
        Dim lista As New List(Of clsqrySIO8_Rep_ListadoNotasCondensado)
        SyncLock Datos.Candado
            Dim notas = NotasDelPeriodo(Estacion, lngCliente, fechaini, fechafin, op)
            For Each g In notas.GroupBy(Function(n) New With {Key .Cliente = ApoyoReportes.Entero(n.Nota("lngcliente")), Key .Area = ApoyoReportes.Entero(n.Nota("intArea")), Key .Depto = ApoyoReportes.Entero(n.Nota("intDepto")), Key n.Tipo}).OrderBy(Function(x) x.Key.Cliente)
                Dim sistema As String = ApoyoReportes.SistemaTipoConsumo(g.Key.Tipo)
                Dim total As Decimal = g.Sum(Function(n) n.Total)
                lista.Add(New clsqrySIO8_Rep_ListadoNotasCondensado With {
                    .intEstacion = estacionNum,
                    .strNomEst = ApoyoReportes.NombreEstacion(estacionNum),
                    .lngCliente = g.Key.Cliente,
                    .strnombre = ApoyoReportes.Texto(g.First.Nota("strNombre")),
                    .dblTotal = total,
                    .intTipoConsumo = g.Key.Tipo,
                    .strtipoNota = ApoyoReportes.NombreTipoConsumo(g.Key.Tipo),
                    .intArea = g.Key.Area,
                    .intDepto = g.Key.Depto,
                    .TipoNota = sistema,
                    .Consumos = If(sistema = "Consumos", total, 0D),
                    .Quadalia = If(sistema = "Quadalia", total, 0D),
                    .Telvarex = If(sistema = "Telvarex", total, 0D),
                    .Fecha_inicial = fecha_inicial,
                    .Fecha_final = fecha_final})
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' One row per note (detallado_*), NoFactura 0 when not invoiced.
    ''' </summary>
    Public Function qrySIO8_Rep_ListadoNotasCondensado_detallado(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date) As clsqrySIO8_Rep_ListadoNotasCondensado()
        Dim estacionNum As Integer = ApoyoReportes.NumEstacion(Estacion)
        Dim lista As New List(Of clsqrySIO8_Rep_ListadoNotasCondensado)
        SyncLock Datos.Candado
            Dim indice As Integer = 0
            For Each n In NotasDelPeriodo(Estacion, lngCliente, fechaini, fechafin, op)
                Dim sistema As String = ApoyoReportes.SistemaTipoConsumo(n.Tipo)
                indice += 1
                lista.Add(New clsqrySIO8_Rep_ListadoNotasCondensado With {
                    .detallado_intEstacion = estacionNum,
                    .detallado_strNomEst = ApoyoReportes.NombreEstacion(estacionNum),
                    .detallado_lngCliente = ApoyoReportes.Entero(n.Nota("lngcliente")),
                    .detallado_strnombre = ApoyoReportes.Texto(n.Nota("strNombre")),
                    .detallado_dblTotal = n.Total,
                    .detallado_inttipoconsumo = n.Tipo,
                    .detallado_strtiponota = ApoyoReportes.NombreTipoConsumo(n.Tipo),
                    .detallado_intArea = ApoyoReportes.Entero(n.Nota("intArea")),
                    .detallado_intDepto = ApoyoReportes.Entero(n.Nota("intDepto")),
                    .detallado_TipoNota = sistema,
                    .detallado_NoTransacc = ApoyoReportes.Entero(n.Nota("dbltransaccion")),
                    .detallado_FechaNota = n.Fecha.ToString("dd/MM/yyyy"),
                    .detallado_FechaFactura = n.FechaFactura,
                    .detallado_NoFactura = n.NoFactura,
                    .detallado_indice = indice,
                    .detallado_consumos = If(sistema = "Consumos", n.Total, 0D),
                    .detallado_quadalia = CStr(If(sistema = "Quadalia", n.Total, 0D)),
                    .detallado_telvarex = If(sistema = "Telvarex", n.Total, 0D),
                    .Fecha_inicial = fecha_inicial,
                    .Fecha_final = fecha_final})
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' One row per day with notes: dia_fecha the day number, dia_total and the sum of each type's
    ''' column (TiposConsumo.ColumnaDia).
    ''' </summary>
    Public Function qrySIO8_Rep_ListadoNotasCondensadoXDIA(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer, ByVal fecha_inicial As Date, ByVal fecha_final As Date) As clsqrySIO8_Rep_ListadoNotasCondensado()
        Dim estacionNum As Integer = ApoyoReportes.NumEstacion(Estacion)
        Dim lista As New List(Of clsqrySIO8_Rep_ListadoNotasCondensado)
        SyncLock Datos.Candado
            For Each g In NotasDelPeriodo(Estacion, lngCliente, fechaini, fechafin, op).GroupBy(Function(n) n.Fecha.Date)
                Dim r As New clsqrySIO8_Rep_ListadoNotasCondensado
                With r
                    .dia_intestacion = estacionNum
                    .dia_strnomest = ApoyoReportes.NombreEstacion(estacionNum)
                    .dia_fecha = g.Key.Day
                    .dia_total = g.Sum(Function(n) n.Total)
                    .Fecha_inicial = fecha_inicial
                    .Fecha_final = fecha_final
                End With
                For Each n In g
                    Dim columna As String = ApoyoReportes.ColumnaDiaTipoConsumo(n.Tipo)
                    If columna = "" Then Continue For
                    Dim p = GetType(clsqrySIO8_Rep_ListadoNotasCondensado).GetProperty("dia_" & columna)
                    p.SetValue(r, CDec(p.GetValue(r, Nothing)) + n.Total, Nothing)
                Next
                lista.Add(r)
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

#End Region

#Region "Vales del Mes"

    ''' <summary>
    ''' The vouchers consumed at the station (BajaVales) from fechas to fechas2, inclusive (short
    ''' dates of the program's culture); tipovale 1 own / 2 filial (issuer not among Estaciones) /
    ''' 0 both; estatus 1 in transit (not yet in a poliza) / 2 received (in a poliza) / 0 both. One
    ''' row per voucher, its face value counted in Cantidad_de_N / Sumatoria_de_N.
    ''' </summary>
    Public Function qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2(ByVal Estacion As String, ByVal Fecha As Date, ByVal nombre_estacion As String, ByVal fechas As String, ByVal fechas2 As String, ByVal tipovale As String, ByVal estatus As String) As clsValesDelMes()
        Dim estacionNum As Integer = ApoyoReportes.NumEstacion(Estacion)
        Dim desde As Date = ApoyoReportes.AFecha(fechas).Date
        Dim hasta As Date = ApoyoReportes.AFecha(fechas2).Date
        Dim lista As New List(Of clsValesDelMes)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("BajaVales").Rows
                Dim fechaVale As Date = ApoyoReportes.AFecha(r("fecha"))
                Dim origen As Integer = ApoyoReportes.EstacionOrigen(r("EstacionOrigen"))
                Dim recibido As Integer = If(ApoyoReportes.Texto(r("Poliza")).Trim = "", 1, 2)
                If ApoyoReportes.NumEstacion(r("strEstacion")) <> estacionNum Then Continue For
                If fechaVale.Date < desde OrElse fechaVale.Date > hasta Then Continue For
                If tipovale = "1" AndAlso Not ApoyoReportes.EsPropia(origen) Then Continue For
                If tipovale = "2" AndAlso ApoyoReportes.EsPropia(origen) Then Continue For
                If (estatus = "1" OrElse estatus = "2") AndAlso CStr(recibido) <> estatus Then Continue For
                Dim vale As New clsValesDelMes With {
                    .intEstacion = origen,
                    .datFecha = fechaVale,
                    .strRFC = ApoyoReportes.Texto(r("NoCliente")),
                    .dblFolio = ApoyoReportes.Texto(r("dblFolio")),
                    .Importe = ApoyoReportes.Entero(r("intValor")),
                    .intRecibido = recibido,
                    .Estacion = nombre_estacion,
                    .Fechas = fechas & " al " & fechas2}
                For Each n As Integer In {10, 15, 20, 25, 30, 40, 50, 100, 200, 500, 750, 1000}
                    Dim cantidad As Decimal = If(ApoyoReportes.Entero(r("intValor")) = n, 1D, 0D)
                    GetType(clsValesDelMes).GetProperty("Vales_de_" & n).SetValue(vale, "Vales de $" & n, Nothing)
                    GetType(clsValesDelMes).GetProperty("Cantidad_de_" & n).SetValue(vale, cantidad, Nothing)
                    GetType(clsValesDelMes).GetProperty("Sumatoria_de_" & n).SetValue(vale, cantidad * n, Nothing)
                Next
                lista.Add(vale)
            Next
        End SyncLock
        Return lista.OrderBy(Function(v) v.datFecha).ThenBy(Function(v) v.dblFolio).ToArray()
    End Function

#End Region

End Class

''' <summary>
''' What the report methods share: station numbers, names, dates and the consumption types
''' (TiposConsumo in reportes.xml).
''' </summary>
Friend Module ApoyoReportes

    ''' <summary>
    ''' The station number in a key such as "577", "ES0577" or "ES577" (0 when there is none).
    ''' </summary>
    Public Function NumEstacion(ByVal valor As Object) As Integer
        If valor Is Nothing OrElse IsDBNull(valor) Then Return 0
        Dim digitos As New String(CStr(valor).Where(Function(c) Char.IsDigit(c)).ToArray())
        If digitos = "" Then Return 0
        Return CInt(digitos)
    End Function

    ''' <summary>
    ''' The station that issued a voucher, by its number or its name (NombreEstacion); 0 for one
    ''' that is not among Estaciones by name (a filial).
    ''' </summary>
    Public Function EstacionOrigen(ByVal valor As Object) As Integer
        If NumEstacion(valor) <> 0 Then Return NumEstacion(valor)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Estaciones").Rows
                If Datos.Igual(r("NombreEstacion"), Texto(valor)) Then Return CInt(r("NoEstacion"))
            Next
        End SyncLock
        Return 0
    End Function

    ''' <summary>
    ''' A stored or sent date: a Date, an ISO text, or a short date of this machine's culture or of
    ''' es-MX. Date.MinValue when it is none.
    ''' </summary>
    Public Function AFecha(ByVal valor As Object) As Date
        If valor Is Nothing OrElse IsDBNull(valor) Then Return Date.MinValue
        If TypeOf valor Is Date Then Return CDate(valor)
        Dim texto As String = CStr(valor).Trim
        Dim d As Date
        If Date.TryParseExact(texto, {"yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.fff"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
        If Date.TryParse(texto, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
        If Date.TryParse(texto, New CultureInfo("es-MX"), DateTimeStyles.None, d) Then Return d
        Return Date.MinValue
    End Function

    ''' <summary>
    ''' A text column's value ("" for DBNull).
    ''' </summary>
    Public Function Texto(ByVal valor As Object) As String
        If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
        Return CStr(valor)
    End Function

    ''' <summary>
    ''' A number column's value (0 for DBNull or "").
    ''' </summary>
    Public Function Importe(ByVal valor As Object) As Decimal
        If valor Is Nothing OrElse IsDBNull(valor) OrElse CStr(valor).Trim = "" Then Return 0D
        Return CDec(valor)
    End Function

    Public Function Entero(ByVal valor As Object) As Integer
        Return CInt(Importe(valor))
    End Function

    Public Function NombreMes(ByVal mes As Integer) As String
        Return New CultureInfo("es-MX").DateTimeFormat.GetMonthName(mes).ToUpper
    End Function

    ''' <summary>
    ''' True when the station is one of the company's own (Estaciones).
    ''' </summary>
    Public Function EsPropia(ByVal estacion As Integer) As Boolean
        SyncLock Datos.Candado
            Return Datos.Tabla("Estaciones").Rows.Cast(Of DataRow).Any(Function(r) ApoyoReportes.Entero(r("NoEstacion")) = estacion)
        End SyncLock
    End Function

    Public Function NombreEstacion(ByVal estacion As Integer) As String
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Estaciones").Rows
                If ApoyoReportes.Entero(r("NoEstacion")) = estacion Then Return ApoyoReportes.Texto(r("NombreEstacion"))
            Next
        End SyncLock
        Return "ESTACION " & estacion
    End Function

    Private Function TipoConsumo(ByVal tipo As Integer, ByVal columna As String) As String
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("TiposConsumo").Rows
                If ApoyoReportes.Entero(r("intTipoConsumo")) = tipo Then Return Texto(r(columna))
            Next
        End SyncLock
        Return ""
    End Function

    Public Function NombreTipoConsumo(ByVal tipo As Integer) As String
        Return TipoConsumo(tipo, "strTipoConsumo")
    End Function

    ''' <summary>
    ''' The source system of a note type: Consumos, Quadalia or Telvarex.
    ''' </summary>
    Public Function SistemaTipoConsumo(ByVal tipo As Integer) As String
        Return TipoConsumo(tipo, "Sistema")
    End Function

    ''' <summary>
    ''' The dia_ column of the type in the per-day notes report (credito, debitopropio, ...).
    ''' </summary>
    Public Function ColumnaDiaTipoConsumo(ByVal tipo As Integer) As String
        Return TipoConsumo(tipo, "ColumnaDia")
    End Function

End Module
