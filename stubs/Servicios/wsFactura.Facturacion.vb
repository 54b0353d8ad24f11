' Stand-in for the company's web services (not rebuilt): wsFactura, the methods of the manual
' invoices (the Castores Manual and Rentas pages, ctrDatos): ObtieneEmpresa, ObtieneCliente,
' BuscaClientes, ObtieneDirecciones, ObtieneCorreos, ObtieneClienteCredito, PrecioProducto,
' ObtieneAddendaV2, GuardaFactura, GuardaFacturaCredito. Data: datos\clientes.xml; the invoices
' are stored in FacturaEnc / FacturaDet (datos\facturas.xml).

Imports System.Reflection
Imports System.Security

Partial Public Class wsFactura

    ''' <summary>
    ''' The company that invoices at the station. A station without one gives an Empresa with only
    ''' NoEstacion (no RFCEmpresa).
    ''' </summary>
    Public Function ObtieneEmpresa(ByVal Estacion As Integer) As DalmeVel.wsFactura.Empresa
        Dim empresa As New DalmeVel.wsFactura.Empresa With {.NoEstacion = Estacion}
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Empresa").Rows
                If CInt(r("NoEstacion")) = Estacion Then Envios.Llenar(empresa, r)
            Next
        End SyncLock
        Return empresa
    End Function

    ''' <summary>
    ''' The client by RFC (TipoBusqueda 0) or by NoClienteUnico (TipoBusqueda 1). Not found: a
    ''' Cliente with NoClienteUnico 0.
    ''' </summary>
    Public Function ObtieneCliente(ByVal RFC As String, ByVal NoClienteUnico As Integer, ByVal TipoBusqueda As Integer) As DalmeVel.wsFactura.Cliente
        Dim cliente As New DalmeVel.wsFactura.Cliente
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Cliente").Rows
                If (TipoBusqueda = 1 AndAlso CInt(r("NoClienteUnico")) = NoClienteUnico) OrElse
                   (TipoBusqueda <> 1 AndAlso Datos.Igual(r("RFC"), If(RFC, ""))) Then
                    Envios.Llenar(cliente, r)
                    Exit For
                End If
            Next
        End SyncLock
        Return cliente
    End Function

    ''' <summary>
    ''' The clients whose RFC (Tipo 0) or NombreFiscal (any other Tipo) contains Filtro, without
    ''' regard to case, by name.
    ''' </summary>
    Public Function BuscaClientes(ByVal Filtro As String, ByVal Tipo As Integer) As DalmeVel.wsFactura.BusquedaCliente()
        Dim lista As New List(Of DalmeVel.wsFactura.BusquedaCliente)
        Dim campo As String = If(Tipo = 0, "RFC", "NombreFiscal")
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Cliente").Select("", "NombreFiscal")
                If CStr(r(campo)).IndexOf(If(Filtro, "").Trim, StringComparison.OrdinalIgnoreCase) >= 0 Then
                    lista.Add(New DalmeVel.wsFactura.BusquedaCliente With {.RFC = CStr(r("RFC")), .NombreFiscal = CStr(r("NombreFiscal"))})
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The addresses of the client (NoClienteUnico), by ID.
    ''' </summary>
    Public Function ObtieneDirecciones(ByVal Cliente As Integer) As DalmeVel.wsFactura.Direccion()
        Dim lista As New List(Of DalmeVel.wsFactura.Direccion)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Direccion").Select("Cliente = " & Cliente, "ID")
                Dim direccion As New DalmeVel.wsFactura.Direccion
                Envios.Llenar(direccion, r)
                lista.Add(direccion)
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The e-mails of the client (NoClienteUnico), by ID.
    ''' </summary>
    Public Function ObtieneCorreos(ByVal Cliente As Integer) As DalmeVel.wsFactura.Correo()
        Dim lista As New List(Of DalmeVel.wsFactura.Correo)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Correo").Select("Cliente = " & Cliente, "ID")
                Dim correo As New DalmeVel.wsFactura.Correo
                Envios.Llenar(correo, r)
                lista.Add(correo)
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The billing data of the client with RFC strrfc (empty when it has none). The other
    ''' arguments don't narrow it here: every client has one row.
    ''' </summary>
    Public Function ObtieneClienteCredito(ByVal intEmpresa As String, ByVal intDepto As Integer, ByVal strrfc As String, ByVal intArea As Integer, ByVal intZona As Integer) As DalmeVel.wsFactura.ClienteCredito
        Dim credito As New DalmeVel.wsFactura.ClienteCredito
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("ClienteCredito").Rows
                If Datos.Igual(r("RFC"), If(strrfc, "")) Then
                    Envios.Llenar(credito, r)
                    Exit For
                End If
            Next
        End SyncLock
        Return credito
    End Function

    ''' <summary>
    ''' The price with tax of the product at the station on the day Fecha: the latest
    ''' PreciosProductos row from that day or before (0 when there is none).
    ''' </summary>
    Public Function PrecioProducto(ByVal Producto As Integer, ByVal Estacion As Integer, ByVal Fecha As Date) As Decimal
        SyncLock Datos.Candado
            Dim filas = Datos.Tabla("PreciosProductos").Rows.Cast(Of DataRow)().
                Where(Function(r) CInt(r("Producto")) = Producto AndAlso CInt(r("NoEstacion")) = Estacion AndAlso CDate(r("Fecha")).Date <= Fecha.Date).
                OrderByDescending(Function(r) CDate(r("Fecha")))
            If filas.Any() Then Return CDec(filas.First()("Precio"))
        End SyncLock
        Return 0
    End Function

    ''' <summary>
    ''' The addenda the client asks for on its invoices: its RFC, the voucher number, the amount
    ''' and the day of consumption, as XML.
    ''' </summary>
    Public Function ObtieneAddendaV2(ByVal strRFCCliente As String, ByVal strnovale As String, ByVal strMonto As String, ByVal FechaConsumo As Date) As String
        Return "<Addenda><RFC>" & SecurityElement.Escape(If(strRFCCliente, "")) & "</RFC>" &
               "<NoVale>" & SecurityElement.Escape(If(strnovale, "")) & "</NoVale>" &
               "<Monto>" & SecurityElement.Escape(If(strMonto, "")) & "</Monto>" &
               "<FechaConsumo>" & FechaConsumo.ToString("yyyy-MM-dd") & "</FechaConsumo></Addenda>"
    End Function

    ''' <summary>
    ''' Stores the invoice (see Facturacion.Guardar).
    ''' </summary>
    Public Function GuardaFactura(ByVal EncFactura As DalmeVel.wsFactura.FacturaEnc, ByVal Detalles As DalmeVel.wsFactura.FacturaDet()) As DalmeVel.wsFactura.Resultado
        SyncLock Datos.Candado
            Return Facturacion.Guardar(EncFactura, Detalles)
        End SyncLock
    End Function

    ''' <summary>
    ''' Stores the invoice of a client with credit (see Facturacion.Guardar) and its credit terms,
    ''' a row in FacturaCredito.
    ''' </summary>
    Public Function GuardaFacturaCredito(ByVal EncFactura As DalmeVel.wsFactura.FacturaEnc, ByVal Detalles As DalmeVel.wsFactura.FacturaDet(), ByVal ClienteWelridor As Integer, ByVal Area As Integer, ByVal Depto As Integer, ByVal DiasCredito As Integer) As DalmeVel.wsFactura.Resultado
        SyncLock Datos.Candado
            Dim resultado As DalmeVel.wsFactura.Resultado = Facturacion.Guardar(EncFactura, Detalles)
            If resultado.Codigo = 0 Then
                Datos.Tabla("FacturaCredito").Rows.Add(resultado.RfcEmpresa, resultado.LetraFolio, resultado.NoFactura, ClienteWelridor, Area, Depto, DiasCredito)
            End If
            Return resultado
        End SyncLock
    End Function

    ''' <summary>
    ''' What the saves and queries of this file share.
    ''' </summary>
    Private Class Facturacion

        ''' <summary>
        ''' Stores the invoice as issued (Estatus 1): the header in FacturaEnc and one FacturaDet row
        ''' per line (Partida as sent), with the next folio of the series (LetraFolio) of the company
        ''' of the station; FechaEmision now when none is sent. Codigo 0 with NoFactura, LetraFolio
        ''' and RfcEmpresa; Codigo 1 with the reason when the company is not the station's or there
        ''' are no lines. The caller holds Datos.Candado.
        ''' </summary>
        Public Shared Function Guardar(ByVal Enc As DalmeVel.wsFactura.FacturaEnc, ByVal Detalles As DalmeVel.wsFactura.FacturaDet()) As DalmeVel.wsFactura.Resultado
            Dim empresa As DataRow = Datos.Tabla("Empresa").Rows.Cast(Of DataRow)().
                FirstOrDefault(Function(r) Datos.Igual(r("RFCEmpresa"), If(Enc.RFCEmpresa, "")) AndAlso CInt(r("NoEstacion")) = Enc.NoEstacion)
            If empresa Is Nothing Then
                Return New DalmeVel.wsFactura.Resultado With {.Codigo = 1, .Mensaje = "La empresa " & Enc.RFCEmpresa & " no factura en la estacion " & Enc.NoEstacion}
            End If
            If Detalles Is Nothing OrElse Detalles.Length = 0 Then
                Return New DalmeVel.wsFactura.Resultado With {.Codigo = 1, .Mensaje = "La factura no tiene partidas"}
            End If

            Dim encabezados As DataTable = Datos.Tabla("FacturaEnc")
            Dim partidas As DataTable = Datos.Tabla("FacturaDet")
            Dim serie As String = CStr(empresa("LetraFolio"))
            With Enc
                .RFCEmpresa = CStr(empresa("RFCEmpresa"))
                .LetraFolio = serie
                .NoFactura = 1 + encabezados.Rows.Cast(Of DataRow)().
                    Where(Function(r) Datos.Igual(r("RFCEmpresa"), Enc.RFCEmpresa) AndAlso Datos.Igual(r("LetraFolio"), serie)).
                    Select(Function(r) CInt(r("NoFactura"))).DefaultIfEmpty(0).Max()
                .ID = 1 + Siguiente(encabezados)
                .Estatus = 1
                If String.IsNullOrEmpty(.FechaEmision) Then .FechaEmision = Now.ToString("yyyy-MM-ddTHH:mm:ss")
            End With
            Dim fila As DataRow = encabezados.NewRow()
            Copiar(Enc, fila)
            encabezados.Rows.Add(fila)

            Dim id As Integer = Siguiente(partidas)
            For Each d As DalmeVel.wsFactura.FacturaDet In Detalles
                id += 1
                d.ID = id
                d.Factura = Enc.NoFactura
                d.LetraFolio = Enc.LetraFolio
                d.RFCEmpresa = Enc.RFCEmpresa
                fila = partidas.NewRow()
                Copiar(d, fila)
                partidas.Rows.Add(fila)
            Next
            Return New DalmeVel.wsFactura.Resultado With {
                .Codigo = 0,
                .Mensaje = "Factura " & Enc.LetraFolio & "-" & Enc.NoFactura & " guardada",
                .NoFactura = Enc.NoFactura,
                .LetraFolio = Enc.LetraFolio,
                .RfcEmpresa = Enc.RFCEmpresa}
        End Function

        ''' <summary>
        ''' The highest ID of the table (0 when empty).
        ''' </summary>
        Public Shared Function Siguiente(ByVal tabla As DataTable) As Integer
            Return tabla.Rows.Cast(Of DataRow)().Where(Function(r) Not IsDBNull(r("ID"))).Select(Function(r) CInt(r("ID"))).DefaultIfEmpty(0).Max()
        End Function

        ''' <summary>
        ''' Writes into each column of the row the property of objeto with its name, where there is one.
        ''' </summary>
        Public Shared Sub Copiar(ByVal objeto As Object, ByVal fila As DataRow)
            For Each c As DataColumn In fila.Table.Columns
                Dim p As PropertyInfo = objeto.GetType().GetProperty(c.ColumnName)
                If p IsNot Nothing Then fila(c) = If(p.GetValue(objeto, Nothing), DBNull.Value)
            Next
        End Sub

    End Class

End Class
