' Stand-in for the company's web services (not rebuilt): wsCreditos, the methods of the Fac
' Creditos page (ctrFacturacionCreditos, frmProductos, frmMigrarACartera): qrySIO_Sel_MovtosDet,
' qrySIO_Sel_MovtosDetporCte, qrySIO_Sel_MovtosDet_Tradicional,
' qrySIO_Sel_MovtosDetporCte_Tradicional, qrySIO8_App_FacturasFiliales,
' qrySIO8_App_FacturasTradicional, qrySIO8_App_FacturasOtros_V2, FacturasVales,
' qrySIO8_MigrarFacturaVales_A_Credito, qrySIO_Marino_Sel_MovtosDetporCte, Elimina_Nota_Marina,
' qrySIO8_Factura_Marino, qrySIO8_Transmitir_Marino, Consulta_TiposProductos, guardar_producto_V2.
' Data: datos\creditos.xml; also read: NotasCapturadas (notas.xml), ClientesNotas,
' SucursalesClientes and ProductosNotas (catalogos.xml), Empresa (clientes.xml). The invoices are
' stored where the Envios page and the reports read them (FacturaEnc / FacturaDet, facturas.xml),
' through wsFactura.GuardaFactura.

Imports System.Globalization

Partial Public Class wsCreditos

#Region "Movimientos por facturar"

    ''' <summary>
    ''' One consumption movement (or credit note) waiting to be invoiced.
    ''' </summary>
    Private Class Movimiento
        Public Transaccion As Integer
        Public Cliente, Area, Depto As Integer
        Public Fecha As Date
        Public Producto As Integer
        Public NomProducto As String
        Public Cantidad, Precio, Total As Decimal
    End Class

    ''' <summary>
    ''' The station's movements of that consumption type not yet invoiced: the rows of
    ''' qrySIO_Sel_MovtosDetporCte, or for type 3 (CREDITO) the notes captured (NotasCapturadas). A
    ''' movement is invoiced once a FacturaDet line of an invoice of the station carries its
    ''' transaction. The caller holds Datos.Candado.
    ''' </summary>
    Private Function Pendientes(ByVal estacion As String, ByVal tipo As Integer) As List(Of Movimiento)
        Dim facturas As New HashSet(Of String)
        For Each f As DataRow In Datos.Tabla("FacturaEnc").Rows
            If Datos.Igual(f("NoEstacion"), estacion) Then facturas.Add(ClaveFactura(f("NoFactura"), f("LetraFolio"), f("RFCEmpresa")))
        Next
        Dim facturadas As New HashSet(Of Decimal)
        For Each d As DataRow In Datos.Tabla("FacturaDet").Rows
            If Not IsDBNull(d("Transaccion")) AndAlso facturas.Contains(ClaveFactura(d("Factura"), d("LetraFolio"), d("RFCEmpresa"))) Then facturadas.Add(CDec(d("Transaccion")))
        Next

        Dim lista As New List(Of Movimiento)
        If tipo = 3 Then
            For Each r As DataRow In Datos.Tabla("NotasCapturadas").Rows
                If Datos.Igual(r("strEstacion"), estacion) AndAlso CInt(r("inttipoConsumo")) = tipo Then
                    lista.Add(New Movimiento With {.Transaccion = CInt(r("dbltransaccion")), .Cliente = CInt(r("lngcliente")), .Area = CInt(r("intArea")), .Depto = CInt(r("intDepto")),
                                                   .Fecha = CDate(r("fecha")), .Producto = CInt(r("intproducto")), .NomProducto = CStr(r("strProducto")),
                                                   .Cantidad = CDec(r("dblCantidad")), .Precio = CDec(r("dblPrecio")), .Total = CDec(r("dblTotal"))})
                End If
            Next
        Else
            For Each r As DataRow In Datos.Tabla("qrySIO_Sel_MovtosDetporCte").Rows
                If Datos.Igual(r("strEstacion"), estacion) AndAlso CInt(r("intTipoConsumo")) = tipo Then
                    lista.Add(New Movimiento With {.Transaccion = CInt(r("dbltransaccion")), .Cliente = CInt(r("lngcliente")), .Area = CInt(r("intArea")), .Depto = CInt(r("intDepto")),
                                                   .Fecha = CDate(r("datfecha")), .Producto = CInt(r("intProducto")), .NomProducto = CStr(r("NomProducto")),
                                                   .Cantidad = CDec(r("dblCantidad")), .Precio = CDec(r("dblPrecio")), .Total = CDec(r("dbltotal"))})
                End If
            Next
        End If
        Return lista.Where(Function(m) Not facturadas.Contains(m.Transaccion)).OrderBy(Function(m) m.Fecha).ToList()
    End Function

    Private Shared Function ClaveFactura(ByVal factura As Object, ByVal letraFolio As Object, ByVal rfcEmpresa As Object) As String
        Return Convert.ToString(factura) & "|" & Convert.ToString(letraFolio).Trim.ToUpper & "|" & Convert.ToString(rfcEmpresa).Trim.ToUpper
    End Function

    ''' <summary>
    ''' The consumption type of a TRADICIONAL process: "qrySIO_ProcesaNotasDetalle" the Telvarex
    ''' movements (6), "qrySIO_ProcesaNotasDetalleCV" the credit notes (3).
    ''' </summary>
    Private Shared Function TipoTradicional(ByVal sp As String) As Integer
        Select Case If(sp, "")
            Case "qrySIO_ProcesaNotasDetalle" : Return 6
            Case "qrySIO_ProcesaNotasDetalleCV" : Return 3
        End Select
        Throw New Exception("No existe el proceso " & sp)
    End Function

    ''' <summary>
    ''' Whether a movement of that day enters the cut: that very day when pordia is 1, else every
    ''' day up to it.
    ''' </summary>
    Private Shared Function EnCorte(ByVal fecha As Date, ByVal corte As Date, ByVal pordia As Integer) As Boolean
        Return If(pordia = 1, fecha.Date = corte.Date, fecha.Date <= corte.Date)
    End Function

    ''' <summary>
    ''' Per client, area and department (by number): the sum of the movements; intDesg = how many.
    ''' </summary>
    Private Function Agrupar(ByVal estacion As String, ByVal movimientos As IEnumerable(Of Movimiento)) As DalmeVel.wsCreditos.clsqrySIO_Sel_MovtosDet()
        Dim lista As New List(Of DalmeVel.wsCreditos.clsqrySIO_Sel_MovtosDet)
        For Each g In movimientos.GroupBy(Function(m) New With {Key m.Cliente, Key m.Area, Key m.Depto}).OrderBy(Function(x) x.Key.Cliente).ThenBy(Function(x) x.Key.Area).ThenBy(Function(x) x.Key.Depto)
            Dim cliente As DataRow = FilaCliente(estacion, g.Key.Cliente)
            Dim sucursal As DataRow = FilaSucursal(estacion, g.Key.Cliente, g.Key.Area, g.Key.Depto)
            Dim renglon As New DalmeVel.wsCreditos.clsqrySIO_Sel_MovtosDet
            With renglon
                .lngcliente = CStr(g.Key.Cliente)
                .Nomcliente = If(cliente Is Nothing, "", CStr(cliente("strNombre")))
                .intDesg = CStr(g.Count)
                .intArea = CStr(g.Key.Area)
                .strNomArea = If(sucursal Is Nothing, "", CStr(sucursal("strNomArea")))
                .intDepto = CStr(g.Key.Depto)
                .strNomDepto = If(sucursal Is Nothing, "", CStr(sucursal("strNomDepto")))
                .intEstacion = estacion
                .dbltotal = g.Sum(Function(m) m.Total).ToString(CultureInfo.InvariantCulture)
            End With
            lista.Add(renglon)
        Next
        Return lista.ToArray()
    End Function

    Private Function Lineas(ByVal movimientos As IEnumerable(Of Movimiento)) As DalmeVel.wsCreditos.clsqrySIO_Sel_MovtosDetporCte()
        Return movimientos.Select(Function(m) New DalmeVel.wsCreditos.clsqrySIO_Sel_MovtosDetporCte With {
            .datfecha = m.Fecha, .dblCantidad = m.Cantidad, .intProducto = m.Producto, .NomProducto = m.NomProducto, .dblPrecio = m.Precio, .dbltotal = m.Total}).ToArray()
    End Function

    ''' <summary>
    ''' FILIALES: per client and branch, the station's movements of type tipo (11 vales, 12 notes,
    ''' 8 debit) up to the day fecha not yet invoiced.
    ''' </summary>
    Public Function qrySIO_Sel_MovtosDet(ByVal strestacion As String, ByVal fecha As Date, ByVal tipo As Integer) As DalmeVel.wsCreditos.clsqrySIO_Sel_MovtosDet()
        SyncLock Datos.Candado
            Return Agrupar(strestacion, Pendientes(strestacion, tipo).Where(Function(m) m.Fecha.Date <= fecha.Date))
        End SyncLock
    End Function

    ''' <summary>
    ''' FILIALES: the lines of one client and branch of qrySIO_Sel_MovtosDet.
    ''' </summary>
    Public Function qrySIO_Sel_MovtosDetporCte(ByVal strestacion As String, ByVal fecha As Date, ByVal tipo As Integer, ByVal lngcliente As Integer, ByVal intarea As Integer, ByVal intdepto As Integer) As DalmeVel.wsCreditos.clsqrySIO_Sel_MovtosDetporCte()
        SyncLock Datos.Candado
            Return Lineas(Pendientes(strestacion, tipo).Where(Function(m) m.Fecha.Date <= fecha.Date AndAlso m.Cliente = lngcliente AndAlso m.Area = intarea AndAlso m.Depto = intdepto))
        End SyncLock
    End Function

    ''' <summary>
    ''' TRADICIONAL: per client and branch, the movements of the process sp (see TipoTradicional) of
    ''' the client cte (0 = all) in the cut of fecha (pordia, see EnCorte) not yet invoiced.
    ''' </summary>
    Public Function qrySIO_Sel_MovtosDet_Tradicional(ByVal strestacion As String, ByVal cte As Integer, ByVal fecha As Date, ByVal pordia As Integer, ByVal sp As String) As DalmeVel.wsCreditos.clsqrySIO_Sel_MovtosDet()
        SyncLock Datos.Candado
            Return Agrupar(strestacion, Pendientes(strestacion, TipoTradicional(sp)).Where(Function(m) EnCorte(m.Fecha, fecha, pordia) AndAlso (cte = 0 OrElse m.Cliente = cte)))
        End SyncLock
    End Function

    ''' <summary>
    ''' TRADICIONAL: the lines of one client and branch up to the day fecfin.
    ''' </summary>
    Public Function qrySIO_Sel_MovtosDetporCte_Tradicional(ByVal strestacion As String, ByVal cte As Integer, ByVal area As Integer, ByVal depto As Integer, ByVal fecfin As Date, ByVal sp As String) As DalmeVel.wsCreditos.clsqrySIO_Sel_MovtosDetporCte()
        SyncLock Datos.Candado
            Return Lineas(Pendientes(strestacion, TipoTradicional(sp)).Where(Function(m) m.Fecha.Date <= fecfin.Date AndAlso m.Cliente = cte AndAlso m.Area = area AndAlso m.Depto = depto))
        End SyncLock
    End Function

#End Region

#Region "Facturas"

    ''' <summary>
    ''' The company intempresa (0 = any) that invoices at the station intestacion. A fault when
    ''' there is none. The caller holds Datos.Candado.
    ''' </summary>
    Private Function EmpresaQueFactura(ByVal intestacion As Integer, Optional ByVal intempresa As Integer = 0) As DataRow
        For Each r As DataRow In Datos.Tabla("Empresa").Rows
            If CInt(r("NoEstacion")) = intestacion AndAlso (intempresa = 0 OrElse CInt(r("NoEmpresa")) = intempresa) Then Return r
        Next
        Throw New Exception("No hay empresa que facture en la estacion " & intestacion)
    End Function

    Private Function FilaCliente(ByVal estacion As String, ByVal cliente As Integer) As DataRow
        Return Datos.Tabla("ClientesNotas").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Datos.Igual(r("strEstacion"), estacion) AndAlso CInt(r("lngCliente")) = cliente)
    End Function

    Private Function FilaSucursal(ByVal estacion As String, ByVal cliente As Integer, ByVal area As Integer, ByVal depto As Integer) As DataRow
        Return Datos.Tabla("SucursalesClientes").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Datos.Igual(r("strEstacion"), estacion) AndAlso CInt(r("lngCliente")) = cliente AndAlso CInt(r("intArea")) = area AndAlso CInt(r("intDepto")) = depto)
    End Function

    ''' <summary>
    ''' Issues an invoice of the company to the client of the station estacion (ClientesNotas: name
    ''' and RFC) dated fecha, with those lines (totals their sum), through wsFactura.GuardaFactura:
    ''' the next folio of the company's series, Estatus 1. TipoPago "CREDITO" and CuentaPago "NO
    ''' IDENTIFICADO" when none is given. A fault with the reason when it is refused. The caller
    ''' holds Datos.Candado.
    ''' </summary>
    Private Function GuardarFactura(ByVal empresa As DataRow, ByVal estacion As String, ByVal cliente As Integer, ByVal fecha As Date, ByVal tipo As Integer, ByVal usuario As String, ByVal maquina As String,
                                    ByVal tipoPago As String, ByVal cuentaPago As String, ByVal observaciones As String, ByVal iva As Decimal, ByVal detalles As List(Of DalmeVel.wsFactura.FacturaDet)) As DalmeVel.wsFactura.Resultado
        Dim datosCliente As DataRow = FilaCliente(estacion, cliente)
        Dim enc As New DalmeVel.wsFactura.FacturaEnc
        With enc
            .NoEmpresa = CInt(empresa("NoEmpresa"))
            .NombreEmpresa = CStr(empresa("NombreEmpresa"))
            .DireccionEmpresa = CStr(empresa("DireccionEmpresa"))
            .CiudadEmpresa = CStr(empresa("CiudadEmpresa"))
            .CPEmpresa = CStr(empresa("CPEmpresa"))
            .RFCEmpresa = CStr(empresa("RFCEmpresa"))
            .NoEstacion = CInt(empresa("NoEstacion"))
            .NombreEstacion = CStr(empresa("NombreEstacion"))
            .ClienteUnico = cliente
            .RFC = If(datosCliente Is Nothing, "", CStr(datosCliente("RFC")))
            .NombreFiscal = If(datosCliente Is Nothing, "", CStr(datosCliente("strNombre")))
            .IVA = iva
            .Subtotal = detalles.Sum(Function(d) d.Subtotal)
            .MontoIVA = detalles.Sum(Function(d) d.MontoIVA)
            .Total = detalles.Sum(Function(d) d.Total)
            .Observaciones = If(observaciones, "")
            .TipoPago = If(String.IsNullOrEmpty(tipoPago), "CREDITO", tipoPago)
            .CuentaPago = If(String.IsNullOrEmpty(cuentaPago), "NO IDENTIFICADO", cuentaPago)
            .UsuarioAlta = usuario
            .MaquinaAlta = maquina
            .TotalLetra = ""
            .FechaEmision = fecha.ToString("yyyy-MM-dd") & "T" & Now.ToString("HH:mm:ss")
            .Tipo = tipo
        End With
        Dim resultado As DalmeVel.wsFactura.Resultado = New wsFactura().GuardaFactura(enc, detalles.ToArray())
        If resultado.Codigo <> 0 Then Throw New Exception(resultado.Mensaje)
        Return resultado
    End Function

    ''' <summary>
    ''' One invoice per client and branch of the movements (a line per movement, carrying its
    ''' transaction; amounts include IVA at the rate iva). The series and the first and last folio
    ''' issued; none when there are no movements.
    ''' </summary>
    Private Function FacturarMovimientos(ByVal empresa As DataRow, ByVal estacion As String, ByVal movimientos As IEnumerable(Of Movimiento), ByVal iva As Decimal, ByVal fecha As Date, ByVal tipo As Integer,
                                         ByVal usuario As String, ByVal maquina As String, ByVal tipoPago As String, ByVal cuentaPago As String, ByVal observaciones As String) As DalmeVel.wsCreditos.clsFacturasFiliales()
        Dim folios As New List(Of Integer)
        Dim serie As String = ""
        For Each g In movimientos.GroupBy(Function(m) New With {Key m.Cliente, Key m.Area, Key m.Depto}).OrderBy(Function(x) x.Key.Cliente).ThenBy(Function(x) x.Key.Area).ThenBy(Function(x) x.Key.Depto)
            Dim detalles As New List(Of DalmeVel.wsFactura.FacturaDet)
            For Each m As Movimiento In g
                Dim subtotal As Decimal = Math.Round(m.Total / (1D + iva), 2)
                detalles.Add(New DalmeVel.wsFactura.FacturaDet With {.Partida = detalles.Count + 1, .TipoProd = 1, .Producto = m.Producto, .Unidad = 1, .Cantidad = m.Cantidad,
                                                                     .PrecioU = Math.Round(m.Precio / (1D + iva), 4), .IVA = iva, .Subtotal = subtotal, .MontoIVA = m.Total - subtotal,
                                                                     .Total = m.Total, .Transaccion = m.Transaccion, .Descripcion = m.NomProducto})
            Next
            Dim resultado As DalmeVel.wsFactura.Resultado = GuardarFactura(empresa, estacion, g.Key.Cliente, fecha, tipo, usuario, maquina, tipoPago, cuentaPago, observaciones, iva, detalles)
            serie = resultado.LetraFolio
            folios.Add(resultado.NoFactura)
        Next
        If folios.Count = 0 Then Return New DalmeVel.wsCreditos.clsFacturasFiliales() {}
        Return {New DalmeVel.wsCreditos.clsFacturasFiliales With {.strletrafolio = serie, .intFolioIni = folios.Min, .intFolioFin = folios.Max}}
    End Function

    ''' <summary>
    ''' FILIALES: invoices, dated fecha2, the movements of qrySIO_Sel_MovtosDet(strestacion, fecha1,
    ''' TipoFac) as the company intempresa of the station intestacion; the invoice's Tipo is TipoFac.
    ''' </summary>
    Public Function qrySIO8_App_FacturasFiliales(ByVal strestacion As String, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal IVA As Decimal, ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal TipoFac As Integer, ByVal usuario As String, ByVal maquina As String) As DalmeVel.wsCreditos.clsFacturasFiliales()
        SyncLock Datos.Candado
            Dim empresa As DataRow = EmpresaQueFactura(intestacion, intempresa)
            Return FacturarMovimientos(empresa, strestacion, Pendientes(strestacion, TipoFac).Where(Function(m) m.Fecha.Date <= fecha1.Date), IVA, fecha2, TipoFac, usuario, maquina, "", "", "")
        End SyncLock
    End Function

    ''' <summary>
    ''' TRADICIONAL: invoices, dated fecha2, the movements of
    ''' qrySIO_Sel_MovtosDet_Tradicional(strestacion, intCte, fecha1, intDiaFact, sp) as the company
    ''' intempresa of the station intestacion, with the payment and the observation given.
    ''' </summary>
    Public Function qrySIO8_App_FacturasTradicional(ByVal strestacion As String, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal IVA As Decimal, ByVal intCte As Integer, ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal intDiaFact As Integer, ByVal usuario As String, ByVal maquina As String, ByVal formaspago As String, ByVal cuentaspago As String, ByVal observacion As String, ByVal sp As String) As DalmeVel.wsCreditos.clsFacturasFiliales()
        SyncLock Datos.Candado
            Dim empresa As DataRow = EmpresaQueFactura(intestacion, intempresa)
            Dim tipo As Integer = TipoTradicional(sp)
            Return FacturarMovimientos(empresa, strestacion, Pendientes(strestacion, tipo).Where(Function(m) EnCorte(m.Fecha, fecha1, intDiaFact) AndAlso (intCte = 0 OrElse m.Cliente = intCte)),
                                       IVA, fecha2, tipo, usuario, maquina, formaspago, cuentaspago, observacion)
        End SyncLock
    End Function

    ''' <summary>
    ''' OTROS: one concept line of an "otros" invoice (Tipo 5) of the station's company. detalle 0
    ''' issues the invoice with this line; otherwise the line is added to the invoice of that folio
    ''' (of the company's series) and its totals grow. The product's name is the station's
    ''' catalogue one; the unit price is kept with 2 decimals when decimales is 1, else 4. Answers
    ''' the series and the folio. sp is not read.
    ''' </summary>
    Public Function qrySIO8_App_FacturasOtros_V2(ByVal strestacion As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal lngCliente As Integer, ByVal datfecha As Date, ByVal usuario As String, ByVal maquina As String, ByVal strObs As String, ByVal srtTipoPago As String, ByVal strcuentapago As String, ByVal detalle As Integer, ByVal intproducto As Integer, ByVal dblCantidad As Decimal, ByVal dblPrecioU As Decimal, ByVal dblIVA As Decimal, ByVal dblSubtotal_Detalle As Decimal, ByVal dblMontoIVA_DETALLE As Decimal, ByVal dbltotal_DETALLE As Decimal, ByVal sp As String, ByVal decimales As Integer) As DalmeVel.wsCreditos.clsFacturasFiliales()
        SyncLock Datos.Candado
            Dim empresa As DataRow = EmpresaQueFactura(CInt(strestacion))
            Dim nombre As String = Datos.Tabla("ProductosNotas").Select("", "fecha").Where(Function(r) Datos.Igual(r("strEstacion"), strestacion) AndAlso CInt(r("intProducto")) = intproducto).Select(Function(r) CStr(r("Nombre"))).LastOrDefault()
            If nombre Is Nothing Then Throw New Exception("No existe el producto " & intproducto)
            Dim linea As New DalmeVel.wsFactura.FacturaDet With {.Partida = 1, .TipoProd = 1, .Producto = intproducto, .Unidad = 1, .Cantidad = dblCantidad,
                                                                 .PrecioU = Math.Round(dblPrecioU, If(decimales = 1, 2, 4), MidpointRounding.AwayFromZero), .IVA = dblIVA, .Subtotal = Math.Round(dblSubtotal_Detalle, 2, MidpointRounding.AwayFromZero),
                                                                 .MontoIVA = Math.Round(dblMontoIVA_DETALLE, 2, MidpointRounding.AwayFromZero), .Total = Math.Round(dbltotal_DETALLE, 2, MidpointRounding.AwayFromZero), .Descripcion = nombre}
            Dim serie As String = CStr(empresa("LetraFolio"))
            If detalle = 0 Then
                Dim resultado As DalmeVel.wsFactura.Resultado = GuardarFactura(empresa, strestacion, lngCliente, datfecha, 5, usuario, maquina, srtTipoPago, strcuentapago, strObs, dblIVA, New List(Of DalmeVel.wsFactura.FacturaDet) From {linea})
                Return {New DalmeVel.wsCreditos.clsFacturasFiliales With {.strletrafolio = resultado.LetraFolio, .intFolioIni = resultado.NoFactura, .intFolioFin = resultado.NoFactura}}
            End If

            Dim rfc As String = CStr(empresa("RFCEmpresa"))
            Dim enc As DataRow = Datos.Tabla("FacturaEnc").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) ClaveFactura(r("NoFactura"), r("LetraFolio"), r("RFCEmpresa")) = ClaveFactura(detalle, serie, rfc))
            If enc Is Nothing Then Throw New Exception("No existe la factura " & serie & "-" & detalle)
            Dim partidas As DataTable = Datos.Tabla("FacturaDet")
            Dim propias = partidas.Rows.Cast(Of DataRow)().Where(Function(r) ClaveFactura(r("Factura"), r("LetraFolio"), r("RFCEmpresa")) = ClaveFactura(detalle, serie, rfc))
            With linea
                .ID = 1 + partidas.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("ID"))).DefaultIfEmpty(0).Max()
                .Partida = 1 + propias.Select(Function(r) CInt(r("Partida"))).DefaultIfEmpty(0).Max()
                .Factura = detalle
                .LetraFolio = serie
                .RFCEmpresa = rfc
            End With
            Dim fila As DataRow = partidas.NewRow()
            For Each c As DataColumn In partidas.Columns
                Dim p = linea.GetType().GetProperty(c.ColumnName)
                If p IsNot Nothing Then fila(c) = If(p.GetValue(linea, Nothing), DBNull.Value)
            Next
            partidas.Rows.Add(fila)
            enc("Subtotal") = CDec(enc("Subtotal")) + linea.Subtotal
            enc("MontoIVA") = CDec(enc("MontoIVA")) + linea.MontoIVA
            enc("Total") = CDec(enc("Total")) + linea.Total
            Return {New DalmeVel.wsCreditos.clsFacturasFiliales With {.strletrafolio = serie, .intFolioIni = detalle, .intFolioFin = detalle}}
        End SyncLock
    End Function

#End Region

#Region "Vales a credito"

    ''' <summary>
    ''' The station's voucher invoices (FacturasVales) of the days fecha_inicio to fecha_final, of the
    ''' RFC strrfc ("" = any), not yet moved to credit; by date and folio.
    ''' </summary>
    Public Function FacturasVales(ByVal strEstacion As String, ByVal fecha_inicio As Date, ByVal fecha_final As Date, ByVal strrfc As String) As DalmeVel.wsCreditos.Depositos()
        Dim lista As New List(Of DalmeVel.wsCreditos.Depositos)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("FacturasVales").Select("", "Fecha, LetraFolio, Factura")
                Dim fecha As Date = CDate(r("Fecha")).Date
                If Datos.Igual(r("strEstacion"), strEstacion) AndAlso fecha >= fecha_inicio.Date AndAlso fecha <= fecha_final.Date AndAlso CInt(r("lngcliente")) = 0 _
                    AndAlso (If(strrfc, "") = "" OrElse Datos.Igual(r("RFC"), strrfc)) Then
                    lista.Add(New DalmeVel.wsCreditos.Depositos With {
                        .strEstacion = strEstacion,
                        .Fecha = fecha,
                        .LetraFolio = CStr(r("LetraFolio")),
                        .Factura = CInt(r("Factura")),
                        .intEmpresa = CInt(r("intEmpresa")),
                        .intestacion = CInt(r("intestacion")),
                        .Cliente = CStr(r("Cliente")),
                        .RFC = CStr(r("RFC")),
                        .Total = CDec(r("Total")).ToString(CultureInfo.InvariantCulture)})
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' Moves the station's (strcodigo) voucher invoice strletrafolio-dblfactura to the credit of the
    ''' client lngcliente of the station, branch intarea / intdepto, RFC strrfc. Answers what was
    ''' done or why not.
    ''' </summary>
    Public Function qrySIO8_MigrarFacturaVales_A_Credito(ByVal strcodigo As String, ByVal dblfactura As Integer, ByVal strletrafolio As String, ByVal strrfc As String, ByVal lngcliente As Integer, ByVal intarea As Integer, ByVal intdepto As Integer) As String
        Dim folio As String = strletrafolio & "-" & dblfactura
        SyncLock Datos.Candado
            Dim factura As DataRow = Datos.Tabla("FacturasVales").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Datos.Igual(r("strEstacion"), strcodigo) AndAlso Datos.Igual(r("LetraFolio"), strletrafolio) AndAlso CInt(r("Factura")) = dblfactura)
            If factura Is Nothing Then Return "No existe la factura de vales " & folio
            If CInt(factura("lngcliente")) <> 0 Then Return "La factura " & folio & " ya esta a credito del cliente " & CInt(factura("lngcliente"))
            If FilaCliente(strcodigo, lngcliente) Is Nothing Then Return "No existe el cliente " & lngcliente
            factura("lngcliente") = lngcliente
            factura("intarea") = intarea
            factura("intdepto") = intdepto
            factura("strRFCCredito") = If(strrfc, "")
        End SyncLock
        Return "Factura " & folio & " migrada a credito del cliente " & lngcliente
    End Function

#End Region

#Region "Marino"

    ''' <summary>
    ''' The client's marine notes of the company intempresa at the station intestacion not yet
    ''' invoiced, by folio; names from the catalogue.
    ''' </summary>
    Public Function qrySIO_Marino_Sel_MovtosDetporCte(ByVal intempresa As Integer, ByVal intestacion As String, ByVal lngcliente As Integer) As DalmeVel.wsCreditos.clsqrySIO_Marino_Sel_MovtosDet()
        Dim lista As New List(Of DalmeVel.wsCreditos.clsqrySIO_Marino_Sel_MovtosDet)
        SyncLock Datos.Candado
            Dim cliente As DataRow = FilaCliente(intestacion, lngcliente)
            For Each r As DataRow In Datos.Tabla("qrySIO_Marino_Sel_MovtosDet").Select("", "dblfolioref")
                If CInt(r("intEmpresa")) <> intempresa OrElse Not Datos.Igual(r("intEstacion"), intestacion) OrElse CInt(r("lngcliente")) <> lngcliente OrElse CStr(r("strLetraFolio")) <> "" Then Continue For
                Dim sucursal As DataRow = FilaSucursal(intestacion, lngcliente, CInt(r("intArea")), CInt(r("intDepto")))
                Dim nota As New DalmeVel.wsCreditos.clsqrySIO_Marino_Sel_MovtosDet
                With nota
                    .lngcliente = CStr(lngcliente)
                    .Nomcliente = If(cliente Is Nothing, "", CStr(cliente("strNombre")))
                    .intDesg = "1"
                    .intArea = CStr(r("intArea"))
                    .strNomArea = If(sucursal Is Nothing, "", CStr(sucursal("strNomArea")))
                    .intDepto = CStr(r("intDepto"))
                    .strNomDepto = If(sucursal Is Nothing, "", CStr(sucursal("strNomDepto")))
                    .intEmpresa = intempresa
                    .intEstacion = CInt(r("intEstacion"))
                    .dblfolioref = CInt(r("dblfolioref"))
                    .datfechahora = CDate(r("datfechahora"))
                    .NombreBarco = CStr(r("NombreBarco"))
                    .Litros = CDec(r("Litros"))
                    .ieps = CDec(r("ieps"))
                    .dblsubtotal = CDec(r("dblsubtotal"))
                    .dblMontoIVa = CDec(r("dblMontoIVa"))
                    .dblTotal = CDec(r("dblTotal"))
                    .dbltotalCon = .dblTotal.ToString(CultureInfo.InvariantCulture)
                End With
                lista.Add(nota)
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' Deletes the pending marine note of that folio; answers what was done or why not.
    ''' </summary>
    Public Function Elimina_Nota_Marina(ByVal Nota As Integer) As String
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("qrySIO_Marino_Sel_MovtosDet")
            Dim fila As DataRow = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r("dblfolioref")) = Nota AndAlso CStr(r("strLetraFolio")) = "")
            If fila Is Nothing Then Return "No existe la nota " & Nota & " por facturar"
            fila.Delete()
            t.AcceptChanges()
        End SyncLock
        Return "Nota " & Nota & " eliminada"
    End Function

    ''' <summary>
    ''' Invoices one pending marine note (folio dblFolioREF of the client lngCliente and the company
    ''' intempresa) as that company at the station intestacion: one line with the concept
    ''' comentario, the note's litres and the amounts given, dated datFecha, in the series
    ''' strLetrafolio (the company's; intFolio 0 = its next folio). Answers "series-folio" and marks
    ''' the note invoiced. A fault with the reason when it can't. intArea, intDepto, strRFC (the
    ''' client's RFC comes from the catalogue), strCantLetra and FecFin are not read.
    ''' </summary>
    Public Function qrySIO8_Factura_Marino(ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal intFolio As Integer, ByVal strLetrafolio As String, ByVal lngCliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal strRFC As String, ByVal dblPtaje As Decimal, ByVal datFecha As Date, ByVal dblSubtotal As Decimal, ByVal dblMontoIVA As Decimal, ByVal dblTotal As Decimal, ByVal strCantLetra As String, ByVal usuario As String, ByVal maquina As String, ByVal FecFin As Date, ByVal dblFolioREF As Decimal, ByVal comentario As String) As String
        SyncLock Datos.Candado
            Dim nota As DataRow = Datos.Tabla("qrySIO_Marino_Sel_MovtosDet").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r("intEmpresa")) = intempresa AndAlso CInt(r("lngcliente")) = lngCliente AndAlso CInt(r("dblfolioref")) = dblFolioREF AndAlso CStr(r("strLetraFolio")) = "")
            If nota Is Nothing Then Throw New Exception("La nota " & dblFolioREF & " no esta pendiente de facturar")
            Dim empresa As DataRow = EmpresaQueFactura(intestacion, intempresa)
            If Not Datos.Igual(empresa("LetraFolio"), strLetrafolio) Then Throw New Exception("La serie " & strLetrafolio & " no es de la empresa " & intempresa)
            Dim litros As Decimal = CDec(nota("Litros"))
            Dim linea As New DalmeVel.wsFactura.FacturaDet With {.Partida = 1, .TipoProd = 1, .Unidad = 1, .Cantidad = litros, .PrecioU = If(litros = 0, 0D, Math.Round(dblSubtotal / litros, 4)),
                                                                 .IVA = dblPtaje, .Subtotal = dblSubtotal, .MontoIVA = dblMontoIVA, .Total = dblTotal, .Descripcion = comentario}
            Dim resultado As DalmeVel.wsFactura.Resultado = GuardarFactura(empresa, CStr(nota("intEstacion")), lngCliente, datFecha, 3, usuario, maquina, "", "", comentario, dblPtaje, New List(Of DalmeVel.wsFactura.FacturaDet) From {linea})
            nota("strLetraFolio") = resultado.LetraFolio
            nota("intFactura") = resultado.NoFactura
            Return resultado.LetraFolio & "-" & resultado.NoFactura
        End SyncLock
    End Function

    ''' <summary>
    ''' Sends the invoice strletrafolio-dbfactura to receivables (a row of TransmisionesMarino, with
    ''' navieros: issued for shipowners). Answers what was done or why not.
    ''' </summary>
    Public Function qrySIO8_Transmitir_Marino(ByVal strletrafolio As String, ByVal dbfactura As Integer, ByVal navieros As Boolean) As String
        Dim folio As String = strletrafolio & "-" & dbfactura
        SyncLock Datos.Candado
            If Not Datos.Tabla("FacturaEnc").Rows.Cast(Of DataRow)().Any(Function(r) Datos.Igual(r("LetraFolio"), strletrafolio) AndAlso CInt(r("NoFactura")) = dbfactura) Then Return "No existe la factura " & folio
            Dim t As DataTable = Datos.Tabla("TransmisionesMarino")
            If t.Rows.Cast(Of DataRow)().Any(Function(r) Datos.Igual(r("strLetraFolio"), strletrafolio) AndAlso CInt(r("intFactura")) = dbfactura) Then Return "La factura " & folio & " ya fue transmitida a cartera"
            t.Rows.Add(strletrafolio, dbfactura, navieros, Now)
        End SyncLock
        Return "Factura " & folio & " transmitida a cartera" & If(navieros, " (navieros)", "")
    End Function

#End Region

#Region "Productos"

    ''' <summary>
    ''' The product families of the station (NumeroFamilia, NombreFamilia), by number.
    ''' </summary>
    Public Function Consulta_TiposProductos(ByVal strEstacion As String) As DalmeVel.wsCreditos.clsProductosNotas()
        Dim familias As New SortedDictionary(Of Integer, String)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("ProductosNotas").Rows
                If Datos.Igual(r("strEstacion"), strEstacion) Then familias(CInt(r("NumeroFamilia"))) = CStr(r("NombreFamilia"))
            Next
        End SyncLock
        Return familias.Select(Function(f) New DalmeVel.wsCreditos.clsProductosNotas With {.NumeroFamilia = f.Key, .NombreFamilia = f.Value}).ToArray()
    End Function

    ''' <summary>
    ''' The price of a product of the station from the day fecha on (a ProductosNotas row), its name
    ''' and family: intproducto 9999999 adds a new product (the next number; IEPS 0 and the family's
    ''' IVA rate), another keeps the IEPS and IVA of its latest price. "OK", or why not.
    ''' strusuario and strmaquina are not kept.
    ''' </summary>
    Public Function guardar_producto_V2(ByVal strestacion As String, ByVal intproducto As Integer, ByVal strnombre As String, ByVal dblPrecio As Decimal, ByVal intTipoProd As Integer, ByVal strusuario As String, ByVal strmaquina As String, ByVal fecha As Date) As String
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("ProductosNotas")
            Dim propios = t.Select("", "fecha").Where(Function(r) Datos.Igual(r("strEstacion"), strestacion)).ToList()
            Dim familia As DataRow = propios.LastOrDefault(Function(r) CInt(r("NumeroFamilia")) = intTipoProd)
            If familia Is Nothing Then Return "No existe la familia " & intTipoProd
            Dim ieps As Decimal = 0D
            Dim ptajeIVA As Decimal = CDec(familia("ptajeIVA"))
            If intproducto = 9999999 Then
                intproducto = 1 + propios.Select(Function(r) CInt(r("intProducto"))).DefaultIfEmpty(0).Max()
            Else
                Dim ultimo As DataRow = propios.LastOrDefault(Function(r) CInt(r("intProducto")) = intproducto)
                If ultimo Is Nothing Then Return "No existe el producto " & intproducto
                ieps = CDec(ultimo("ieps"))
                ptajeIVA = CDec(ultimo("ptajeIVA"))
            End If
            Dim fila As DataRow = t.NewRow()
            fila("strEstacion") = strestacion
            fila("fecha") = fecha.Date
            fila("intProducto") = intproducto
            fila("Nombre") = UCase(strnombre)
            fila("dblPrecio") = dblPrecio
            fila("ieps") = ieps
            fila("ptajeIVA") = ptajeIVA
            fila("NumeroFamilia") = intTipoProd
            fila("NombreFamilia") = familia("NombreFamilia")
            t.Rows.Add(fila)
        End SyncLock
        Return "OK"
    End Function

#End Region

End Class
