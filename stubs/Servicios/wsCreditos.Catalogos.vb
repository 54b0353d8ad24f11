' Stand-in for the company's web services (not rebuilt): wsCreditos, the catalogues that frmCatalogo
' and its callers read: TiposCuentas_V2, Consulta_ProductosPrecios. Data: datos\catalogos.xml
' (the clients' queries that frmCatalogo and Fac Creditos also use, Consulta_Clientes_Nombre_V2 and
' Consulta_SucursalesClientes, are in wsCreditos.Notas.vb).

Partial Public Class wsCreditos

    ''' <summary>
    ''' The accounts of the station for the poliza type strTipo ("1" piso, "2" vales). With Numero,
    ''' the account of that number; without it, the accounts whose name holds Nombre. Neither given:
    ''' none. intGeneracion is not used.
    ''' </summary>
    Public Function TiposCuentas_V2(ByVal intGeneracion As Integer, ByVal strTipo As String, ByVal Nombre As String, ByVal Numero As String, ByVal strestacion As String) As DalmeVel.wsCreditos.clsTiposCuentas()
        Dim lista As New List(Of DalmeVel.wsCreditos.clsTiposCuentas)
        Numero = If(Numero, "").Trim
        Nombre = If(Nombre, "").Trim
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("TiposCuentas").Rows
                If Not Datos.Igual(r("strEstacion"), strestacion) OrElse Not Datos.Igual(r("strTipo"), strTipo) Then Continue For
                If Numero <> "" Then
                    If Not Datos.Igual(r("intTipoCuenta"), Numero) Then Continue For
                ElseIf Nombre = "" OrElse CStr(r("strNombre")).IndexOf(Nombre, StringComparison.OrdinalIgnoreCase) < 0 Then
                    Continue For
                End If
                lista.Add(New DalmeVel.wsCreditos.clsTiposCuentas With {
                    .intTipoCuenta = CInt(r("intTipoCuenta")),
                    .strNombre = CStr(r("strNombre")),
                    .strCuenta = CStr(r("strCuenta")),
                    .intTipoCuentaIVA = CInt(r("intTipoCuentaIVA")),
                    .strEditablePoliza = CStr(r("strEditablePoliza")),
                    .intdosnaturalezas = CInt(r("intdosnaturalezas")),
                    .strletrafolio = ""})
            Next
        End SyncLock
        Return lista.OrderBy(Function(c) c.intTipoCuenta).ToArray()
    End Function

    ''' <summary>
    ''' The station's products (intProducto 0) or that one, each with the price of its latest row
    ''' dated up to fecha. dblPrecio includes IVA: Subtotal = dblPrecio / (1 + ptajeIVA/100) and
    ''' IVA = dblPrecio - Subtotal, per unit.
    ''' </summary>
    Public Function Consulta_ProductosPrecios(ByVal strEstacion As String, ByVal fecha As Date, ByVal intProducto As Integer) As DalmeVel.wsCreditos.clsProductosNotas()
        Dim vigentes As New Dictionary(Of Integer, DataRow)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("ProductosNotas").Rows
                If Not Datos.Igual(r("strEstacion"), strEstacion) OrElse CDate(r("fecha")).Date > fecha.Date Then Continue For
                Dim producto As Integer = CInt(r("intProducto"))
                If intProducto <> 0 AndAlso producto <> intProducto Then Continue For
                If Not vigentes.ContainsKey(producto) OrElse CDate(r("fecha")) >= CDate(vigentes(producto)("fecha")) Then vigentes(producto) = r
            Next
            Dim lista As New List(Of DalmeVel.wsCreditos.clsProductosNotas)
            For Each r As DataRow In vigentes.Values
                Dim precio As Decimal = CDec(r("dblPrecio"))
                Dim subtotal As Decimal = Math.Round(precio / (1D + CDec(r("ptajeIVA")) / 100D), 4)
                lista.Add(New DalmeVel.wsCreditos.clsProductosNotas With {
                    .intProducto = CInt(r("intProducto")),
                    .Nombre = CStr(r("Nombre")),
                    .dblPrecio = precio,
                    .ieps = CDec(r("ieps")),
                    .ptajeIVA = CDec(r("ptajeIVA")),
                    .Subtotal = subtotal,
                    .IVA = precio - subtotal,
                    .NumeroFamilia = CInt(r("NumeroFamilia")),
                    .NombreFamilia = CStr(r("NombreFamilia"))})
            Next
            Return lista.OrderBy(Function(p) p.intProducto).ToArray()
        End SyncLock
    End Function

End Class
