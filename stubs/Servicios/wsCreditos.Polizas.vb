' Stand-in for the company's web services (not rebuilt): wsCreditos, the methods of the Polizas
' page (ctrPoliza, frmCalendario): the day's fuel sales condensado, the daily accounting entry
' (poliza) computed, saved, transmitted, printed and deleted, and the days without a poliza.
' Data: datos\polizas.xml (VentaCombustible, Credenciales, PolizasEncabezado, Poliza,
' CuentasPoliza); reads TiposCuentas (datos\catalogos.xml) and BajaVales (datos\vales.xml).

Imports DalmeVel.wsCreditos

Partial Public Class wsCreditos

    ''' <summary>
    ''' The poliza key of a day and type: 2-digit month, type (" PI" / " PV") and day, e.g. "03 PI5".
    ''' </summary>
    Private Shared Function PolizaClave(ByVal fecha As Date, ByVal strTipo As String) As String
        Return fecha.Month.ToString("00") & strTipo & fecha.Day
    End Function

    ''' <summary>
    ''' The fuel sales (condensado) registered for the station and day.
    ''' </summary>
    Public Function SIO_ConsultaVentasCombustibles(ByVal Fecha As Date, ByVal Estacion As String) As clsVentasCombustible()
        Dim lista As New List(Of clsVentasCombustible)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("VentaCombustible").Rows
                If Datos.Igual(r("intEstacion"), Estacion) AndAlso CDate(r("datfecha")).Date = Fecha.Date Then
                    lista.Add(New clsVentasCombustible With {.Fecha = CDate(r("datfecha")), .Producto = CInt(r("intProducto")),
                                                             .Precio = CDec(r("Precio")), .Cantidad = CDec(r("Cantidad")), .Total = CDec(r("Total"))})
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The SQL servers of a station (FolioPemex = the station number).
    ''' </summary>
    Public Function SIO_ConsultaCredencialesServers(ByVal FolioPemex As String) As clsCredenciales()
        Dim lista As New List(Of clsCredenciales)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Credenciales").Rows
                If Datos.Igual(r("ESTACION"), FolioPemex) Then
                    lista.Add(New clsCredenciales With {.ESTACION = CStr(r("ESTACION")), .SERVER = CStr(r("SERVER")),
                                                        .BASEDATOS = CStr(r("BASEDATOS")), .PASSWORD = CStr(r("PASSWORD"))})
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' Stores the condensado read from the station: one fuel sale per product and price, numbered
    ''' per product in the order the prices come (intNoPrecio 1, 2, ...). Replaces what that station
    ''' and day held.
    ''' </summary>
    Public Sub SIO_REGISTRAVENTACONDENSADO(ByVal Precios() As clsPreciosCondensado)
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("VentaCombustible")
            For Each p As clsPreciosCondensado In Precios
                For Each r As DataRow In t.Select()
                    If Datos.Igual(r("intEstacion"), p.Estacion) AndAlso CDate(r("datfecha")).Date = CDate(p.Fecha).Date Then r.Delete()
                Next
            Next
            t.AcceptChanges()
            For Each p As clsPreciosCondensado In Precios
                Dim fecha As Date = CDate(p.Fecha).Date
                Dim numero As Integer = 1 + t.Select().Count(Function(r) Datos.Igual(r("intEstacion"), p.Estacion) AndAlso CDate(r("datfecha")).Date = fecha AndAlso CInt(r("intProducto")) = p.IDProducto)
                Dim n As DataRow = t.NewRow()
                n("intEstacion") = CInt(p.Estacion)
                n("datfecha") = fecha
                n("intProducto") = p.IDProducto
                n("Precio") = p.Precio
                n("Cantidad") = p.Litros
                n("Total") = p.Monto
                n("Jarreo") = 0
                n("intNoPrecio") = numero
                t.Rows.Add(n)
            Next
        End SyncLock
    End Sub

    ''' <summary>
    ''' The saved lines of the station's poliza of that day and type (" PI" / " PV"), by partida;
    ''' empty when it is not captured.
    ''' </summary>
    Public Function Poliza_Capturada(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String) As clsPoliza()
        SyncLock Datos.Candado
            Return PolizaLineas(strEstacion, fecha.Year, PolizaClave(fecha, strTipo))
        End SyncLock
    End Function

    Private Shared Function PolizaLineas(ByVal strEstacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String) As clsPoliza()
        Dim lista As New List(Of clsPoliza)
        For Each r As DataRow In Datos.Tabla("Poliza").Select("", "intPartida")
            If Datos.Igual(r("intEstacion"), strEstacion) AndAlso CInt(r("intPeriodo")) = intPeriodo AndAlso Datos.Igual(r("strPoliza"), strPoliza) Then
                lista.Add(New clsPoliza With {.intPeriodo = CInt(r("intPeriodo")), .strPoliza = CStr(r("strPoliza")), .dtmFecha = CDate(r("dtmFecha")),
                                              .intPartida = CInt(r("intPartida")), .strCuenta = CStr(r("strCuenta")), .intTipoCuenta = CInt(r("intTipoCuenta")),
                                              .strDescripcion = CStr(r("strDescripcion")), .strReferencia = CStr(r("strReferencia")),
                                              .dblDebe = CDbl(r("dblDebe")), .dblHaber = CDbl(r("dblHaber"))})
            End If
        Next
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The poliza computed (not stored) for the day, prices with 16% IVA: "1" (venta de piso) from the
    ''' day's fuel sales, one Haber line per product and price (litres less returns, at that price,
    ''' without IVA), the IVA in Haber and the total in Debe; "2" (venta de vales) from the vouchers
    ''' consumed there that day (BajaVales), one Debe line per denomination, the sale without IVA and
    ''' the IVA in Haber. The accounts: CuentasPoliza (concept → account number) in the station's
    ''' TiposCuentas.
    ''' </summary>
    Public Function Proceso_Poliza_V2_Multiprecio(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String) As clsPoliza()
        Dim lineas As New List(Of clsPoliza)
        Dim clave As String = PolizaClave(fecha, If(strTipo = "1", " PI", " PV"))
        Dim total As Double = 0
        Dim subtotal As Double = 0
        Dim agregar = Sub(concepto As String, referencia As String, debe As Double, haber As Double)
                          Dim cuenta As DataRow = PolizaCuenta(strEstacion, strTipo, concepto)
                          lineas.Add(New clsPoliza With {.intPeriodo = fecha.Year, .strPoliza = clave, .dtmFecha = fecha.Date, .intPartida = lineas.Count + 1,
                                                         .strCuenta = CStr(cuenta("strCuenta")), .intTipoCuenta = CInt(cuenta("intTipoCuenta")),
                                                         .strDescripcion = CStr(cuenta("strNombre")), .strReferencia = referencia,
                                                         .dblDebe = debe, .dblHaber = haber})
                      End Sub
        SyncLock Datos.Candado
            If strTipo = "1" Then
                Dim ventas = Datos.Tabla("VentaCombustible").Select("", "intProducto, intNoPrecio").Where(Function(r) Datos.Igual(r("intEstacion"), strEstacion) AndAlso CDate(r("datfecha")).Date = fecha.Date)
                For Each r As DataRow In ventas
                    Dim litros As Double = CDbl(r("Cantidad")) - CDbl(r("Jarreo"))
                    Dim importe As Double = Math.Round(CDbl(r("Total")) - CDbl(r("Jarreo")) * CDbl(r("Precio")), 2)
                    If importe = 0 Then Continue For
                    agregar(CStr(r("intProducto")), FormatNumber(litros, 2) & " LTS A $" & FormatNumber(r("Precio"), 2), 0, Math.Round(importe / 1.16, 2))
                    total += importe
                    subtotal += Math.Round(importe / 1.16, 2)
                Next
                If total <> 0 Then
                    agregar("IVA", "IVA 16%", 0, Math.Round(total - subtotal, 2))
                    agregar("CAJA", "VENTA DE PISO " & fecha.ToString("dd/MM/yyyy"), Math.Round(total, 2), 0)
                End If
            Else
                Dim vales = Datos.Tabla("BajaVales").Select().Where(Function(r) Datos.Igual(r("strEstacion"), strEstacion) AndAlso CDate(r("fecha")).Date = fecha.Date)
                For Each g In vales.GroupBy(Function(r) CInt(r("intValor"))).OrderBy(Function(x) x.Key)
                    agregar("VALES", g.Count() & " VALES DE $" & FormatNumber(g.Key, 2), g.Key * g.Count(), 0)
                    total += g.Key * g.Count()
                Next
                If total <> 0 Then
                    subtotal = Math.Round(total / 1.16, 2)
                    agregar("VENTA", "VENTA DE VALES " & fecha.ToString("dd/MM/yyyy"), 0, subtotal)
                    agregar("IVA", "IVA 16%", 0, Math.Round(total - subtotal, 2))
                End If
            End If
        End SyncLock
        Return lineas.ToArray()
    End Function

    ''' <summary>
    ''' The station's account (TiposCuentas row) that CuentasPoliza gives to a concept of a poliza type.
    ''' </summary>
    Private Shared Function PolizaCuenta(ByVal strEstacion As String, ByVal strTipo As String, ByVal concepto As String) As DataRow
        For Each c As DataRow In Datos.Tabla("CuentasPoliza").Rows
            If Datos.Igual(c("strTipo"), strTipo) AndAlso Datos.Igual(c("Concepto"), concepto) Then
                For Each r As DataRow In Datos.Tabla("TiposCuentas").Rows
                    If Datos.Igual(r("strEstacion"), strEstacion) AndAlso Datos.Igual(r("strTipo"), strTipo) AndAlso CInt(r("intTipoCuenta")) = CInt(c("intTipoCuenta")) Then Return r
                Next
                Throw New Exception("La estacion " & strEstacion & " no tiene la cuenta " & CStr(c("intTipoCuenta")) & " en su catalogo de cuentas")
            End If
        Next
        Throw New Exception("No hay cuenta para el concepto " & concepto & " de la poliza tipo " & strTipo)
    End Function

    ''' <summary>
    ''' The header of the poliza when it is transmitted; empty when it is not (or not saved).
    ''' </summary>
    Public Function Poliza_Transmitida(ByVal strEstacion As String, ByVal strPoliza As String, ByVal intPeriodo As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer) As clsPolizasEncabezado()
        Dim lista As New List(Of clsPolizasEncabezado)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("PolizasEncabezado").Rows
                If Datos.Igual(r("intEstacion"), strEstacion) AndAlso Datos.Igual(r("strFolioPoliza"), strPoliza) AndAlso CInt(r("intPeriodo")) = intPeriodo AndAlso CBool(r("Transmitida")) Then
                    lista.Add(New clsPolizasEncabezado With {.intEstacion = CInt(r("intEstacion")), .intPeriodo = CInt(r("intPeriodo")), .bytMes = CInt(r("bytMes")),
                                                             .strTipopoliza = CStr(r("strTipopoliza")), .strFolioPoliza = CStr(r("strFolioPoliza")),
                                                             .datFecha = CDate(r("datFecha")), .strUsuarioAlta = CStr(r("strUsuarioAlta"))})
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' Saves the header of a poliza (period = the date's year), replacing the poliza of that key with
    ''' its lines. Not transmitted.
    ''' </summary>
    Public Function Registro_Encabezado_Poliza(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strDescripcion As String, ByVal Cargos As Decimal, ByVal Abonos As Decimal, ByVal strUsuario As String) As String
        SyncLock Datos.Candado
            PolizaBorrar(strEstacion, fecha.Year, strPoliza)
            Dim t As DataTable = Datos.Tabla("PolizasEncabezado")
            Dim n As DataRow = t.NewRow()
            n("intEstacion") = CInt(strEstacion)
            n("intPeriodo") = fecha.Year
            n("bytMes") = fecha.Month
            n("strTipopoliza") = Trim(strTipoPoliza)
            n("strFolioPoliza") = strPoliza
            n("datFecha") = fecha.Date
            n("strUsuarioAlta") = If(strUsuario, "")
            n("strDescripcion") = If(strDescripcion, "")
            n("Cargos") = Cargos
            n("Abonos") = Abonos
            n("strEnlace") = ""
            n("Transmitida") = False
            t.Rows.Add(n)
        End SyncLock
        Return "1"
    End Function

    ''' <summary>
    ''' Deletes the header and lines of a poliza; True when there was one.
    ''' </summary>
    Private Shared Function PolizaBorrar(ByVal strEstacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String) As Boolean
        Dim habia As Boolean = False
        For Each r As DataRow In Datos.Tabla("PolizasEncabezado").Select()
            If Datos.Igual(r("intEstacion"), strEstacion) AndAlso CInt(r("intPeriodo")) = intPeriodo AndAlso Datos.Igual(r("strFolioPoliza"), strPoliza) Then
                r.Delete()
                habia = True
            End If
        Next
        For Each r As DataRow In Datos.Tabla("Poliza").Select()
            If Datos.Igual(r("intEstacion"), strEstacion) AndAlso CInt(r("intPeriodo")) = intPeriodo AndAlso Datos.Igual(r("strPoliza"), strPoliza) Then r.Delete()
        Next
        Datos.Tabla("PolizasEncabezado").AcceptChanges()
        Datos.Tabla("Poliza").AcceptChanges()
        Return habia
    End Function

    ''' <summary>
    ''' Adds a line to the poliza: intCargo 1 puts the amount in Haber, 0 in Debe; strTipoCodifi is
    ''' the account number (intTipoCuenta).
    ''' </summary>
    Public Function Registro_Detalle_Poliza(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String, ByVal strFolioPoliza As String, ByVal strcuenta As String, ByVal intPartida As Integer, ByVal strDescripcion As String, ByVal strReferencia As String, ByVal intCargo As Integer, ByVal dblImporte As Decimal, ByVal strTipoCodifi As String) As String
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("Poliza")
            Dim n As DataRow = t.NewRow()
            n("intEstacion") = CInt(strEstacion)
            n("intPeriodo") = fecha.Year
            n("strPoliza") = strPoliza
            n("dtmFecha") = fecha.Date
            n("intPartida") = intPartida
            n("strCuenta") = If(strcuenta, "")
            n("intTipoCuenta") = CInt(Val(strTipoCodifi))
            n("strDescripcion") = If(strDescripcion, "")
            n("strReferencia") = If(strReferencia, "")
            n("dblDebe") = If(intCargo = 1, 0, dblImporte)
            n("dblHaber") = If(intCargo = 1, dblImporte, 0)
            t.Rows.Add(n)
        End SyncLock
        Return "1"
    End Function

    ''' <summary>
    ''' Links the saved poliza to what it was computed from ("1" fuel sales, "2" vouchers): kept in
    ''' its header.
    ''' </summary>
    Public Function Registro_Enlace_Poliza_V2(ByVal strEstacion As String, ByVal fecha As Date, ByVal strPoliza As String, ByVal strTipoPoliza As String) As String
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("PolizasEncabezado").Rows
                If Datos.Igual(r("intEstacion"), strEstacion) AndAlso CInt(r("intPeriodo")) = fecha.Year AndAlso Datos.Igual(r("strFolioPoliza"), strPoliza) Then
                    r("strEnlace") = strTipoPoliza
                    Return "1"
                End If
            Next
        End SyncLock
        Return "No existe la poliza " & strPoliza
    End Function

    ''' <summary>
    ''' The saved lines of a poliza for the report (Cargo = Debe, Abono = Haber), with the report's
    ''' and the station's names.
    ''' </summary>
    Public Function Reporte_Poliza(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal NombreReporte As String, ByVal NombreEstacion As String) As clsReportePoliza()
        Dim lista As New List(Of clsReportePoliza)
        SyncLock Datos.Candado
            For Each l As clsPoliza In PolizaLineas(Estacion, intPeriodo, strPoliza)
                lista.Add(New clsReportePoliza With {.intPeriodo = l.intPeriodo, .strPoliza = l.strPoliza, .dtmFecha = l.dtmFecha, .intPartida = l.intPartida,
                                                     .strCuenta = l.strCuenta, .intTipoCuenta = l.intTipoCuenta, .strDescripcion = l.strDescripcion,
                                                     .strReferencia = l.strReferencia, .dblCargo = l.dblDebe, .dblAbono = l.dblHaber,
                                                     .NombreReporte = NombreReporte, .Estacion = NombreEstacion})
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' Deletes a saved poliza: "1", or the reason it could not.
    ''' </summary>
    Public Function Eliminar_Poliza(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String) As String
        SyncLock Datos.Candado
            If PolizaBorrar(Estacion, intPeriodo, strPoliza) Then Return "1"
        End SyncLock
        Return "No existe la poliza " & strPoliza & " capturada"
    End Function

    ''' <summary>
    ''' Marks the day's saved polizas of the station transmitted: "1", or the reason when there is none.
    ''' </summary>
    Public Function Transmitir_Poliza(ByVal Estacion As String, ByVal Fecha_poliza As Date) As String
        Dim n As Integer = 0
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("PolizasEncabezado").Rows
                If Datos.Igual(r("intEstacion"), Estacion) AndAlso CDate(r("datFecha")).Date = Fecha_poliza.Date Then
                    r("Transmitida") = True
                    n += 1
                End If
            Next
        End SyncLock
        Return If(n > 0, "1", "No hay polizas capturadas en esta fecha")
    End Function

    ''' <summary>
    ''' The days, from the first of last month to today, whose poliza of that type (" PI" / " PV") the
    ''' station has not captured.
    ''' </summary>
    Public Function Consulta_PolizasCapturadas(ByVal strEstacion As String, ByVal Poliza As String) As clsPolizasCapturadas()
        Dim lista As New List(Of clsPolizasCapturadas)
        Dim dia As Date = New Date(Today.Year, Today.Month, 1).AddMonths(-1)
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("PolizasEncabezado")
            Do While dia <= Today
                Dim d As Date = dia
                If Not t.Select().Any(Function(r) Datos.Igual(r("intEstacion"), strEstacion) AndAlso CInt(r("intPeriodo")) = d.Year AndAlso Datos.Igual(r("strFolioPoliza"), PolizaClave(d, Poliza))) Then
                    lista.Add(New clsPolizasCapturadas With {.Estacion = strEstacion, .fecha = d, .TipoPoliza = Poliza})
                End If
                dia = dia.AddDays(1)
            Loop
        End SyncLock
        Return lista.ToArray()
    End Function

End Class
