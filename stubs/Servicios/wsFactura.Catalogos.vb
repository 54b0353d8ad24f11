' Stand-in for the company's web services (not rebuilt): wsFactura, the voucher denominations that
' frmCatalogo shows (ObtieneDenominacionesVales). Data: datos\catalogos.xml.

Partial Public Class wsFactura

    ''' <summary>
    ''' The voucher denominations (table tblProductos), from the smallest.
    ''' </summary>
    Public Function ObtieneDenominacionesVales() As DalmeVel.wsFactura.tblProductos()
        Dim lista As New List(Of DalmeVel.wsFactura.tblProductos)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("tblProductos").Rows
                lista.Add(New DalmeVel.wsFactura.tblProductos With {
                    .intID = CInt(r("intID")),
                    .intProducto = CInt(r("intProducto")),
                    .intTipoProd = CInt(r("intTipoProd")),
                    .strNombre = CStr(r("strNombre")),
                    .strDescripcion = CStr(r("strDescripcion")),
                    .Denominacion = CDec(r("Denominacion")),
                    .dblIEPS = CDec(r("dblIEPS"))})
            Next
        End SyncLock
        Return lista.OrderBy(Function(d) d.Denominacion).ToArray()
    End Function

End Class
