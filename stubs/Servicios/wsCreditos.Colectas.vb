' Stand-in for the company's web services (not rebuilt): wsCreditos, the methods of the Colectas
' page (usrColectas) and its dialogs (frmDesgloseColecta, frmColecta_Despachador,
' frmCapturaColectaFinTurno, frmTraslado). Data: datos\colectas.xml.

Imports System.Globalization
Imports System.IO
Imports System.Xml

Partial Public Class wsCreditos

    ''' <summary>
    ''' The collections of a station, day and turn as XML rows (no root) that the program wraps in
    ''' &lt;Datos&gt;: Fecha, Despachador, TPV, one column per window of the turn, FIN_TURNO_&lt;turno&gt;
    ''' and TOTAL; one row per attendant (sum of the active collections: dblMonto for "Dinero",
    ''' dblPropios for "Propios", dblFiliales for "Filiales") and a last row "TOTAL". Turn 0 gives
    ''' the whole day in the columns of the summary report (FIN_TURNO, TOTAL, Estacion, Tipo).
    ''' No collections give "".
    ''' </summary>
    Public Function consultas_colectas_turno_x_V2(ByVal strEstacion As String, ByVal datFecha As Date, ByVal turno As Integer, ByVal tipo As String) As String
        Dim columna As String = "dblMonto"
        If Datos.Igual(tipo, "Propios") Then columna = "dblPropios"
        If Datos.Igual(tipo, "Filiales") Then columna = "dblFiliales"
        Dim finTurno As String = If(turno = 0, "FIN_TURNO", "FIN_TURNO_" & turno)
        Dim columnas As New List(Of String)
        Dim despachadores As New List(Of KeyValuePair(Of String, Integer))
        Dim montos As New Dictionary(Of String, Decimal)

        SyncLock Datos.Candado
            For Each h As DataRow In Datos.Tabla("HorariosColecta").Rows
                If CStr(h("strHorario")).StartsWith("Colecta_") AndAlso (turno = 0 OrElse CInt(h("intTurno")) = turno) Then columnas.Add(CStr(h("strHorario")))
            Next
            For Each r As DataRow In Datos.Tabla("Colectas").Select("intActivo = 1", "intTPV, strDespachador")
                If Not Datos.Igual(r("strEstacion"), strEstacion) OrElse CDate(r("datFechaHora")).Date <> datFecha.Date Then Continue For
                Dim horario As String = CStr(r("strHorario"))
                If turno <> 0 AndAlso ColectaTurno(horario) <> turno Then Continue For
                If horario.StartsWith("FIN_TURNO") Then horario = finTurno
                Dim despachador As New KeyValuePair(Of String, Integer)(CStr(r("strDespachador")), CInt(r("intTPV")))
                If Not despachadores.Contains(despachador) Then despachadores.Add(despachador)
                For Each clave As String In {despachador.Key & "|" & despachador.Value & "|" & horario, "TOTAL|" & horario}
                    montos(clave) = If(montos.ContainsKey(clave), montos(clave), 0D) + CDec(r(columna))
                Next
            Next
        End SyncLock
        If despachadores.Count = 0 Then Return ""
        columnas.Add(finTurno)

        Dim texto As New StringWriter
        Using w As XmlWriter = XmlWriter.Create(texto, New XmlWriterSettings With {.ConformanceLevel = ConformanceLevel.Fragment})
            despachadores.Add(New KeyValuePair(Of String, Integer)("TOTAL", -1))
            For Each despachador In despachadores
                Dim prefijo As String = If(despachador.Value = -1, "TOTAL", despachador.Key & "|" & despachador.Value)
                Dim total As Decimal = 0
                w.WriteStartElement("Table")
                w.WriteElementString("Fecha", datFecha.ToString("yyyy-MM-dd"))
                w.WriteElementString("Despachador", despachador.Key)
                w.WriteElementString("TPV", If(despachador.Value = -1, "", CStr(despachador.Value)))
                For Each c As String In columnas
                    Dim monto As Decimal = 0
                    montos.TryGetValue(prefijo & "|" & c, monto)
                    total += monto
                    w.WriteElementString(c, ColectaImporte(monto))
                Next
                w.WriteElementString("TOTAL", ColectaImporte(total))
                If turno = 0 Then
                    w.WriteElementString("Estacion", strEstacion)
                    w.WriteElementString("Tipo", tipo)
                End If
                w.WriteEndElement()
            Next
        End Using
        Return texto.ToString()
    End Function

    ''' <summary>
    ''' How many active breakdowns the window (or FIN_TURNO_n) of that station and day has.
    ''' </summary>
    Public Function qry_Revision_Denominacion_Colecta(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno As Integer, ByVal strHorario As String, ByVal monto As Decimal) As String
        SyncLock Datos.Candado
            Return CStr(ColectaDesgloses(strestacion, datfecha).Where(Function(d) Datos.Igual(d("strHorario"), strHorario)).Count())
        End SyncLock
    End Function

    ''' <summary>
    ''' The cut folio(s) of a window's active collections, with the window's turn and collection
    ''' number and the amount collected (one row per folio). Despachador and intTPV, when given,
    ''' narrow it to one attendant.
    ''' </summary>
    Public Function Colectas_Turno(ByVal datFecha As Date, ByVal strhorario As String, ByVal strEstacion As String, ByVal consulta_folio As Integer, ByVal Despachador As String, ByVal intTPV As Integer) As DalmeVel.wsCreditos.clsColecta_turno()
        Dim lista As New List(Of DalmeVel.wsCreditos.clsColecta_turno)
        SyncLock Datos.Candado
            Dim horario As DataRow = ColectaHorario(strhorario)
            For Each r As DataRow In Datos.Tabla("Colectas").Select("intActivo = 1", "intFoliocorte")
                If Not Datos.Igual(r("strEstacion"), strEstacion) OrElse CDate(r("datFechaHora")).Date <> datFecha.Date OrElse Not Datos.Igual(r("strHorario"), strhorario) Then Continue For
                If Despachador <> "" AndAlso Not Datos.Igual(r("strDespachador"), Despachador) Then Continue For
                If intTPV <> 0 AndAlso CInt(r("intTPV")) <> intTPV Then Continue For
                Dim folio As Integer = CInt(r("intFoliocorte"))
                Dim fila = lista.FirstOrDefault(Function(c) c.FolioCorte = folio)
                If fila Is Nothing Then
                    fila = New DalmeVel.wsCreditos.clsColecta_turno With {.FolioCorte = folio}
                    If horario IsNot Nothing Then
                        fila.Turno = CInt(horario("intTurno"))
                        fila.NoColecta = CInt(horario("intNoColecta"))
                    End If
                    lista.Add(fila)
                End If
                fila.Monto += CDec(r("dblMonto"))
                fila.Montocolectas += CDec(r("dblMonto"))
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The bill denominations (intBilletes), the coin ones (intmoralla) or both, largest first.
    ''' </summary>
    Public Function Denominaciones_colectas(ByVal intBilletes As Boolean, ByVal intmoralla As Boolean) As DalmeVel.wsCreditos.clsDenominaciones()
        Dim lista As New List(Of DalmeVel.wsCreditos.clsDenominaciones)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("DenominacionesColecta").Select("", "dblmonto DESC")
                If (intBilletes AndAlso Datos.Igual(r("strTipo"), "Billetes")) OrElse (intmoralla AndAlso Datos.Igual(r("strTipo"), "Monedas")) Then
                    lista.Add(New DalmeVel.wsCreditos.clsDenominaciones With {.intDenominacion = CInt(r("intDenominacion")), .dblmonto = CDbl(r("dblmonto"))})
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The active breakdown of a window (strturno holds the grid column's name): every
    ''' denomination (strtipo "" = bills and coins) with the count saved for it (0 when none), the
    ''' bag number, the cut folio and the breakdown's id. No active breakdown gives no rows.
    ''' </summary>
    Public Function consulta_Denominaciones(ByVal strEstacion As String, ByVal datfecha As Date, ByVal strturno As String, ByVal strtipo As String) As DalmeVel.wsCreditos.clsConsultaDenominaciones()
        Dim lista As New List(Of DalmeVel.wsCreditos.clsConsultaDenominaciones)
        SyncLock Datos.Candado
            Dim encabezado As DataRow = ColectaDesgloses(strEstacion, datfecha).LastOrDefault(Function(d) Datos.Igual(d("strHorario"), strturno))
            If encabezado Is Nothing Then Return lista.ToArray()
            Dim detalle As DataRow() = Datos.Tabla("DesgloseColectaDetalle").Select("intIDDesgloce = " & CInt(encabezado("intID")))
            For Each den As DataRow In Datos.Tabla("DenominacionesColecta").Select("", "strTipo, dblmonto DESC")
                If strtipo <> "" AndAlso Not Datos.Igual(den("strTipo"), strtipo) Then Continue For
                Dim fila As New DalmeVel.wsCreditos.clsConsultaDenominaciones
                With fila
                    .intID = CInt(encabezado("intID"))
                    .intFolioCorte = CInt(encabezado("intFolioCorte"))
                    .strnobolsa = CStr(encabezado("strNoBolsa"))
                    .strTipo = CStr(den("strTipo"))
                    .dblDenominacion = CDec(den("dblmonto"))
                End With
                For Each d As DataRow In detalle
                    If Datos.Igual(d("strTipo"), fila.strTipo) AndAlso CDec(d("dblDenominacion")) = fila.dblDenominacion Then
                        fila.dblCantidad += CDec(d("dblCantidad"))
                        fila.dblTotal += CDec(d("dblTotal"))
                    End If
                Next
                lista.Add(fila)
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' Saves a breakdown's header and answers its id: intID 0 inserts it; an existing intID with
    ''' intActivo 1 updates it and drops its counts (the program sends them again); intActivo 0
    ''' deactivates it (intID 0: the window's active breakdowns).
    ''' </summary>
    Public Function Registro_Desgloce_Denominaciones(ByVal intID As Integer, ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno As Integer, ByVal strturno As String, ByVal intnocolecta As Integer, ByVal intFoliocorte As Integer, ByVal strBolsaCorte As String, ByVal Monto As Decimal, ByVal intActivo As Integer, ByVal maquina As String, ByVal usuario As String) As String
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("DesgloseColecta")
            If intActivo = 0 Then
                For Each d As DataRow In ColectaDesgloses(strestacion, datfecha)
                    If (intID = 0 AndAlso Datos.Igual(d("strHorario"), strturno)) OrElse CInt(d("intID")) = intID Then d("intActivo") = 0
                Next
                Return CStr(intID)
            End If
            Dim r As DataRow = t.Select("intID = " & intID).FirstOrDefault()
            If r Is Nothing Then
                r = t.NewRow()
                r("intID") = ColectaNuevoId(t)
                t.Rows.Add(r)
            Else
                For Each d As DataRow In Datos.Tabla("DesgloseColectaDetalle").Select("intIDDesgloce = " & intID)
                    d.Delete()
                Next
            End If
            r("strEstacion") = strestacion
            r("datFecha") = datfecha.Date
            r("intTurno") = intturno
            r("strHorario") = strturno
            r("intNoColecta") = intnocolecta
            r("intFolioCorte") = intFoliocorte
            r("strNoBolsa") = If(strBolsaCorte, "")
            r("dblMonto") = Monto
            r("intActivo") = intActivo
            r("strMaquina") = If(maquina, "")
            r("strUsuario") = If(usuario, "")
            r("datFechaAlta") = Now
            Return CStr(r("intID"))
        End SyncLock
    End Function

    ''' <summary>
    ''' One count of a breakdown (bills or coins) added to it; answers the breakdown's id.
    ''' </summary>
    Public Function Registro_Detalle_Desgloce_Denominaciones(ByVal intID As Integer, ByVal denominacion As Decimal, ByVal cantidad As Decimal, ByVal total As Decimal, ByVal strTipo As String) As String
        SyncLock Datos.Candado
            Datos.Tabla("DesgloseColectaDetalle").Rows.Add(intID, denominacion, cantidad, total, strTipo)
        End SyncLock
        Return CStr(intID)
    End Function

    ''' <summary>
    ''' The deposit slip of a breakdown: its header with each counted denomination and the sums of
    ''' bills and coins, the company from CuentasTraslado.
    ''' </summary>
    Public Function Reporte_Desglose_Deposito(ByVal id_desgloce As Integer) As DalmeVel.wsCreditos.clsReporteDesgloce()
        Dim lista As New List(Of DalmeVel.wsCreditos.clsReporteDesgloce)
        SyncLock Datos.Candado
            Dim e As DataRow = Datos.Tabla("DesgloseColecta").Select("intID = " & id_desgloce).FirstOrDefault()
            If e Is Nothing Then Return lista.ToArray()
            Dim detalle As DataRow() = Datos.Tabla("DesgloseColectaDetalle").Select("intIDDesgloce = " & id_desgloce, "strTipo, dblDenominacion DESC")
            Dim billetes As Decimal = detalle.Where(Function(d) Datos.Igual(d("strTipo"), "Billetes")).Sum(Function(d) CDec(d("dblTotal")))
            Dim monedas As Decimal = detalle.Where(Function(d) Datos.Igual(d("strTipo"), "Monedas")).Sum(Function(d) CDec(d("dblTotal")))
            Dim cuenta As DataRow = ColectaCuenta(CStr(e("strEstacion")))
            For Each d As DataRow In detalle
                lista.Add(New DalmeVel.wsCreditos.clsReporteDesgloce With {
                    .intId = CInt(e("intID")), .strEstacion = CStr(e("strEstacion")),
                    .strEmpresa = If(cuenta Is Nothing, "", CStr(cuenta("empresa"))),
                    .datfecha = CDate(e("datFecha")), .intturno = CInt(e("intTurno")), .strturno = CStr(e("strHorario")),
                    .intnocolecta = CInt(e("intNoColecta")), .intfoliocorte = CInt(e("intFolioCorte")), .strnobolsa = CStr(e("strNoBolsa")),
                    .dblmonto = CDec(e("dblMonto")), .intactivo = CInt(e("intActivo")), .datfechaalta = CDate(e("datFechaAlta")),
                    .usuario = CStr(e("strUsuario")), .maquina = CStr(e("strMaquina")),
                    .denominacion = CDec(d("dblDenominacion")), .cantidad = CDec(d("dblCantidad")), .total = CDec(d("dblTotal")),
                    .strTipo = CStr(d("strTipo")), .suma_billetes = billetes, .suma_monedas = monedas})
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' Every collection (active and replaced) of one TPV in a window of that station and day.
    ''' </summary>
    Public Function colectas_despachador_horario(ByVal datfecha As Date, ByVal strhorario As String, ByVal strestacion As String, ByVal intTPV As Integer) As DalmeVel.wsCreditos.clscolectas_Despachador()
        Dim lista As New List(Of DalmeVel.wsCreditos.clscolectas_Despachador)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Colectas").Select("intTPV = " & intTPV, "intID")
                If Datos.Igual(r("strEstacion"), strestacion) AndAlso CDate(r("datFechaHora")).Date = datfecha.Date AndAlso Datos.Igual(r("strHorario"), strhorario) Then
                    lista.Add(New DalmeVel.wsCreditos.clscolectas_Despachador With {
                        .idcolecta = CInt(r("intID")), .strestacion = CStr(r("strEstacion")), .datfecha = CDate(r("datFechaHora")),
                        .intTPV = CInt(r("intTPV")), .intFoliocorte = CInt(r("intFoliocorte")), .dblMontocorte = CDec(r("dblMonto")),
                        .intActivo = CInt(r("intActivo")), .strcomentario = CStr(r("strComentario")),
                        .dblPropios = CDec(r("dblPropios")), .dblFiliales = CDec(r("dblFiliales"))})
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' Corrects collection idcolecta: that row becomes inactive with the reason (the program sends
    ''' it in strmaquina) and a new active row, in the same station, time and window, holds the new
    ''' amounts.
    ''' </summary>
    Public Function qrySIO8_Guarda_colecta_V2(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intDispensario As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer, ByVal propios As Decimal, ByVal filiales As Decimal) As String
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("Colectas")
            Dim anterior As DataRow = t.Select("intID = " & idcolecta).FirstOrDefault()
            If anterior Is Nothing Then Throw New Exception("No existe la colecta " & idcolecta)
            anterior("intActivo") = 0
            anterior("strComentario") = If(strmaquina, "")
            Dim id As Integer = ColectaNuevoId(t)
            t.Rows.Add(id, anterior("strEstacion"), anterior("datFechaHora"), anterior("strHorario"), intDispensario, intTPV, intFolioCorte,
                       strDespachador, dblMonto, propios, filiales, intActivo, "", "", If(version, ""))
            Return "Colecta modificada, folio " & id
        End SyncLock
    End Function

    ''' <summary>
    ''' A collection captured by hand: an active row in the window of datFecha's time.
    ''' </summary>
    Public Function qrySIO8_Guarda_colecta_manual(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intDispensario As Integer, ByVal intFolioCorte As Integer, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer) As String
        SyncLock Datos.Candado
            Dim hora As Integer = datFecha.Hour * 100 + datFecha.Minute
            Dim horario As String = ""
            For Each h As DataRow In Datos.Tabla("HorariosColecta").Rows
                Dim nombre As String = CStr(h("strHorario"))
                If nombre.StartsWith("Colecta_") AndAlso CInt(nombre.Substring(8, 4)) <= hora AndAlso hora <= CInt(nombre.Substring(13, 4)) Then horario = nombre
            Next
            Dim t As DataTable = Datos.Tabla("Colectas")
            Dim id As Integer = ColectaNuevoId(t)
            t.Rows.Add(id, strEstacion, datFecha, horario, intDispensario, intTPV, intFolioCorte, strDespachador, dblMonto, 0D, 0D, intActivo, "", If(strmaquina, ""), If(version, ""))
            Return "Colecta registrada, folio " & id
        End SyncLock
    End Function

    ''' <summary>
    ''' The end-of-shift collection of an attendant: an active row in FIN_TURNO_&lt;intFINturno&gt;
    ''' with the first of the cut folios given (a comma list).
    ''' </summary>
    Public Function qrySIO8_Guardar_colecta_FinTurno_V2(ByVal idcolecta As Integer, ByVal strEstacion As String, ByVal datFecha As Date, ByVal intFINturno As Integer, ByVal intFolioCorte As String, ByVal strDespachador As String, ByVal dblMonto As Decimal, ByVal intActivo As Integer, ByVal strmaquina As String, ByVal version As String, ByVal intTPV As Integer, ByVal montocorte As Decimal, ByVal montocolectas As Decimal, ByVal intTurno As Integer) As String
        Dim folio As Integer = 0
        Integer.TryParse(If(intFolioCorte, "").Split(","c)(0), folio)
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("Colectas")
            Dim id As Integer = ColectaNuevoId(t)
            t.Rows.Add(id, strEstacion, datFecha, "FIN_TURNO_" & intFINturno, intTPV, intTPV, folio, strDespachador, dblMonto, 0D, 0D, intActivo, "", If(strmaquina, ""), If(version, ""))
            Return "Colecta de fin de turno registrada, folio " & id
        End SyncLock
    End Function

    ''' <summary>
    ''' The shift cuts liquidated on that day (fecha as text, yyyy-MM-dd) at the station whose
    ''' server has those credentials, by folio.
    ''' </summary>
    Public Function Folios_Liquidaciones(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal fecha As String) As DalmeVel.wsCreditos.clsDespachadoresFaltantes()
        Dim dia As Date = Date.Parse(fecha, CultureInfo.InvariantCulture)
        Dim lista As New List(Of DalmeVel.wsCreditos.clsDespachadoresFaltantes)
        SyncLock Datos.Candado
            For Each l As DataRow In ColectaFolios(Ip, Contraseña, usuario, dia, 0)
                lista.Add(New DalmeVel.wsCreditos.clsDespachadoresFaltantes With {
                    .intFoliocorte = CInt(l("intFoliocorte")), .fecha = CDate(l("datfechainicial")), .datfechainicial = CDate(l("datfechainicial"))})
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The attendants of the turn's cuts (DespachadoresCorte) that have no active collection in
    ''' that turn of the day; fecha is the cut's start.
    ''' </summary>
    Public Function Despachadores_Colectas(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal fecha As Date, ByVal turno As String) As DalmeVel.wsCreditos.clsDespachadoresFaltantes()
        Dim intTurno As Integer = 0
        Integer.TryParse(turno, intTurno)
        Dim lista As New List(Of DalmeVel.wsCreditos.clsDespachadoresFaltantes)
        SyncLock Datos.Candado
            For Each l As DataRow In ColectaFolios(Ip, Contraseña, usuario, fecha, intTurno)
                Dim estacion As String = CStr(l("strEstacion"))
                For Each d As DataRow In Datos.Tabla("DespachadoresCorte").Select("intFoliocorte = " & CInt(l("intFoliocorte")), "intUsuario")
                    If Not Datos.Igual(d("strEstacion"), estacion) Then Continue For
                    Dim conColecta As Boolean = Datos.Tabla("Colectas").Select("intActivo = 1").Any(Function(c) Datos.Igual(c("strEstacion"), estacion) AndAlso CDate(c("datFechaHora")).Date = fecha.Date AndAlso Datos.Igual(c("strDespachador"), CStr(d("despachador"))) AndAlso ColectaTurno(CStr(c("strHorario"))) = CInt(l("intTurno")))
                    If Not conColecta Then
                        lista.Add(New DalmeVel.wsCreditos.clsDespachadoresFaltantes With {
                            .intFoliocorte = CInt(l("intFoliocorte")), .intUsuario = CInt(d("intUsuario")), .despachador = CStr(d("despachador")),
                            .fecha = CDate(l("datfechainicial")), .datfechainicial = CDate(l("datfechainicial"))})
                    End If
                Next
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The liquidated total of the cut folios given (a comma list, the first no_folios of them) at
    ''' the station whose server has those credentials, as text.
    ''' </summary>
    Public Function Obtiene_Total_Foliocorte(ByVal Ip As String, ByVal Contraseña As String, ByVal usuario As String, ByVal foliocorte As String, ByVal no_folios As Integer) As String
        Dim folios As String() = If(foliocorte, "").Split(","c).Select(Function(f) f.Trim()).Take(no_folios).ToArray()
        SyncLock Datos.Candado
            Dim estacion As String = ColectaEstacionServidor(Ip, Contraseña, usuario)
            Return ColectaImporte(Datos.Tabla("FoliosLiquidacion").Rows.Cast(Of DataRow)().Where(Function(l) Datos.Igual(l("strEstacion"), estacion) AndAlso folios.Contains(CStr(l("intFoliocorte")))).Sum(Function(l) CDec(l("dblMonto"))))
        End SyncLock
    End Function

    ''' <summary>
    ''' Per turn of the day (1 to 4, those with collections, a cut or a remission): the active
    ''' collected amount, the cut folio(s) and their total, the remission ("-" = none) and the
    ''' amount broken down.
    ''' </summary>
    Public Function Consulta_Resumen_colectas_V2(ByVal strestacion As String, ByVal datfecha As Date) As DalmeVel.wsCreditos.clsResumencolectas()
        Dim lista As New List(Of DalmeVel.wsCreditos.clsResumencolectas)
        SyncLock Datos.Candado
            For turno As Integer = 1 To 4
                Dim n As Integer = turno
                Dim colectas = Datos.Tabla("Colectas").Select("intActivo = 1").Where(Function(c) Datos.Igual(c("strEstacion"), strestacion) AndAlso CDate(c("datFechaHora")).Date = datfecha.Date AndAlso ColectaTurno(CStr(c("strHorario"))) = n).ToList()
                Dim folios = Datos.Tabla("FoliosLiquidacion").Select("intTurno = " & n, "intFoliocorte").Where(Function(l) Datos.Igual(l("strEstacion"), strestacion) AndAlso CDate(l("datFecha")).Date = datfecha.Date).ToList()
                Dim remision = Datos.Tabla("TrasladosColecta").Select("intActivo = 1 AND intTurno = " & n).LastOrDefault(Function(r) Datos.Igual(r("strEstacion"), strestacion) AndAlso CDate(r("datFecha")).Date = datfecha.Date)
                If colectas.Count = 0 AndAlso folios.Count = 0 AndAlso remision Is Nothing Then Continue For
                lista.Add(New DalmeVel.wsCreditos.clsResumencolectas With {
                    .intturno = n, .Fecha = datfecha.ToString("yyyy-MM-dd"),
                    .dblMontocolecta = colectas.Sum(Function(c) CDec(c("dblMonto"))),
                    .intFolioCorte = If(folios.Count = 0, "0", String.Join(",", folios.Select(Function(l) CStr(l("intFoliocorte"))))),
                    .dblMontoCorte = folios.Sum(Function(l) CDec(l("dblMonto"))),
                    .NoRemision = If(remision Is Nothing, "-", CStr(remision("NoRemision"))),
                    .denominado = ColectaDesgloses(strestacion, datfecha).Where(Function(d) ColectaTurno(CStr(d("strHorario"))) = n).Sum(Function(d) CDec(d("dblMonto")))})
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The transfer sheet of the turns checked (intturnoN = 1): the bills and coins of their active
    ''' breakdowns added up by denomination, with the totals, the amount in words and the station's
    ''' company and bank account. guardar = 1 stores the remission for each of those turns.
    ''' </summary>
    Public Function consulta_traslado_V3(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno1 As Integer, ByVal intturno2 As Integer, ByVal intturno3 As Integer, ByVal intturno4 As Integer, ByVal numeroremision As String, ByVal maquina As String, ByVal usuario As String, ByVal intactivo As Integer, ByVal sellos As String, ByVal guardar As Integer) As DalmeVel.wsCreditos.clsHojaTraslado()
        Dim turnos As New List(Of Integer)
        If intturno1 = 1 Then turnos.Add(1)
        If intturno2 = 1 Then turnos.Add(2)
        If intturno3 = 1 Then turnos.Add(3)
        If intturno4 = 1 Then turnos.Add(4)
        Dim lista As New List(Of DalmeVel.wsCreditos.clsHojaTraslado)
        SyncLock Datos.Candado
            Dim envio As Date = Now
            If guardar = 1 Then
                For Each n As Integer In turnos
                    Datos.Tabla("TrasladosColecta").Rows.Add(strestacion, datfecha.Date, n, If(numeroremision, ""), If(sellos, ""), If(usuario, ""), If(maquina, ""), intactivo, envio)
                Next
            End If
            Dim ids = ColectaDesgloses(strestacion, datfecha).Where(Function(d) turnos.Contains(ColectaTurno(CStr(d("strHorario"))))).Select(Function(d) CInt(d("intID"))).ToList()
            Dim conteo = Datos.Tabla("DesgloseColectaDetalle").Select("dblCantidad <> 0", "strTipo, dblDenominacion DESC").Where(Function(d) ids.Contains(CInt(d("intIDDesgloce")))).
                GroupBy(Function(d) CStr(d("strTipo")) & "|" & CDec(d("dblDenominacion")).ToString(CultureInfo.InvariantCulture)).ToList()
            Dim billetes As Decimal = conteo.Where(Function(g) Datos.Igual(g.First()("strTipo"), "Billetes")).Sum(Function(g) g.Sum(Function(d) CDec(d("dblTotal"))))
            Dim monedas As Decimal = conteo.Where(Function(g) Datos.Igual(g.First()("strTipo"), "Monedas")).Sum(Function(g) g.Sum(Function(d) CDec(d("dblTotal"))))
            Dim cuenta As DataRow = ColectaCuenta(strestacion)
            For Each g In conteo
                Dim hoja As New DalmeVel.wsCreditos.clsHojaTraslado
                With hoja
                    .numero_remision = numeroremision
                    .turnos = String.Join(",", turnos)
                    .estacion = strestacion
                    .fecha = datfecha.Date
                    .fecha_envio = envio
                    .strtipo = CStr(g.First()("strTipo"))
                    .dblDenominacion = CDec(g.First()("dblDenominacion"))
                    .dblCantidad = g.Sum(Function(d) CDec(d("dblCantidad")))
                    .dbltotal = g.Sum(Function(d) CDec(d("dblTotal")))
                    .totalbilletes = billetes
                    .totalMonedas = monedas
                    .importe_en_letra = ColectaEnLetra(billetes + monedas)
                    .usuario = usuario
                    .maquina = maquina
                    .sellos = sellos
                    If cuenta IsNot Nothing Then
                        .empresa = CStr(cuenta("empresa"))
                        .banco = CStr(cuenta("banco"))
                        .cuenta = CStr(cuenta("cuenta"))
                        .sucursal = CStr(cuenta("sucursal"))
                        .direccion_banco = CStr(cuenta("direccion_banco"))
                    End If
                End With
                lista.Add(hoja)
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ' ---- Helpers of the Colectas area (called under SyncLock Datos.Candado) ----

    Private Shared Function ColectaHorario(ByVal horario As String) As DataRow
        Return Datos.Tabla("HorariosColecta").Rows.Cast(Of DataRow)().FirstOrDefault(Function(h) Datos.Igual(h("strHorario"), horario))
    End Function

    ''' <summary>The turn of a window or FIN_TURNO_n column (0 when unknown).</summary>
    Private Shared Function ColectaTurno(ByVal horario As String) As Integer
        Dim h As DataRow = ColectaHorario(horario)
        Return If(h Is Nothing, 0, CInt(h("intTurno")))
    End Function

    ''' <summary>The active breakdown headers of a station and day, by id.</summary>
    Private Shared Function ColectaDesgloses(ByVal estacion As String, ByVal fecha As Date) As List(Of DataRow)
        Return Datos.Tabla("DesgloseColecta").Select("intActivo = 1", "intID").Where(Function(d) Datos.Igual(d("strEstacion"), estacion) AndAlso CDate(d("datFecha")).Date = fecha.Date).ToList()
    End Function

    ''' <summary>
    ''' The station number of the station server with those credentials ("ES578" and "ES0577"
    ''' give "578" and "577"), "" when none has them.
    ''' </summary>
    Private Shared Function ColectaEstacionServidor(ByVal ip As String, ByVal contrasena As String, ByVal usuario As String) As String
        For Each s As DataRow In Datos.Tabla("Servidor").Rows
            If Datos.Igual(s("IP"), ip) AndAlso Datos.Igual(s("Usuario"), usuario) AndAlso CStr(s("Password")) = contrasena Then Return CStr(CInt(CStr(s("Estacion")).Substring(2)))
        Next
        Return ""
    End Function

    ''' <summary>The liquidated cuts of that station server and day (turno 0 = every turn).</summary>
    Private Shared Function ColectaFolios(ByVal ip As String, ByVal contrasena As String, ByVal usuario As String, ByVal fecha As Date, ByVal turno As Integer) As List(Of DataRow)
        Dim estacion As String = ColectaEstacionServidor(ip, contrasena, usuario)
        Return Datos.Tabla("FoliosLiquidacion").Select("", "intFoliocorte").Where(Function(l) Datos.Igual(l("strEstacion"), estacion) AndAlso CDate(l("datFecha")).Date = fecha.Date AndAlso (turno = 0 OrElse CInt(l("intTurno")) = turno)).ToList()
    End Function

    Private Shared Function ColectaCuenta(ByVal estacion As String) As DataRow
        Return Datos.Tabla("CuentasTraslado").Rows.Cast(Of DataRow)().FirstOrDefault(Function(c) Datos.Igual(c("strEstacion"), estacion))
    End Function

    Private Shared Function ColectaNuevoId(ByVal t As DataTable) As Integer
        Dim id As Integer = 0
        For Each r As DataRow In t.Rows
            If r.RowState <> DataRowState.Deleted Then id = Math.Max(id, CInt(r("intID")))
        Next
        Return id + 1
    End Function

    Private Shared Function ColectaImporte(ByVal monto As Decimal) As String
        Return monto.ToString("0.00", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>An amount in words as a deposit slip writes it: "MIL QUINIENTOS PESOS 50/100 M.N.".</summary>
    Private Shared Function ColectaEnLetra(ByVal monto As Decimal) As String
        Dim pesos As Long = CLng(Math.Floor(monto))
        Dim centavos As Integer = CInt(Math.Round((monto - pesos) * 100))
        Dim texto As String = If(pesos = 0, "CERO", ColectaNumeroEnLetra(pesos)) & If(pesos = 1, " PESO ", " PESOS ") & centavos.ToString("00") & "/100 M.N."
        Return String.Join(" ", texto.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries))
    End Function

    Private Shared Function ColectaNumeroEnLetra(ByVal n As Long) As String
        Dim unidades As String() = {"", "UN", "DOS", "TRES", "CUATRO", "CINCO", "SEIS", "SIETE", "OCHO", "NUEVE", "DIEZ", "ONCE", "DOCE", "TRECE", "CATORCE", "QUINCE", "DIECISEIS", "DIECISIETE", "DIECIOCHO", "DIECINUEVE", "VEINTE", "VEINTIUN", "VEINTIDOS", "VEINTITRES", "VEINTICUATRO", "VEINTICINCO", "VEINTISEIS", "VEINTISIETE", "VEINTIOCHO", "VEINTINUEVE"}
        Dim decenas As String() = {"", "", "", "TREINTA", "CUARENTA", "CINCUENTA", "SESENTA", "SETENTA", "OCHENTA", "NOVENTA"}
        Dim centenas As String() = {"", "CIENTO", "DOSCIENTOS", "TRESCIENTOS", "CUATROCIENTOS", "QUINIENTOS", "SEISCIENTOS", "SETECIENTOS", "OCHOCIENTOS", "NOVECIENTOS"}
        If n >= 1000000 Then Return If(n < 2000000, "UN MILLON", ColectaNumeroEnLetra(n \ 1000000) & " MILLONES") & " " & ColectaNumeroEnLetra(n Mod 1000000)
        If n >= 1000 Then Return If(n < 2000, "MIL", ColectaNumeroEnLetra(n \ 1000) & " MIL") & " " & ColectaNumeroEnLetra(n Mod 1000)
        If n = 100 Then Return "CIEN"
        If n > 100 Then Return centenas(CInt(n \ 100)) & " " & ColectaNumeroEnLetra(n Mod 100)
        If n < 30 Then Return unidades(CInt(n))
        Return decenas(CInt(n \ 10)) & If(n Mod 10 = 0, "", " Y " & unidades(CInt(n Mod 10)))
    End Function

End Class
