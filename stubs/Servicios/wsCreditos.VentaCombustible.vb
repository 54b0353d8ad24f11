' Stand-in for the company's web services (not rebuilt): wsCreditos, the fuel sales of a day per
' product and price number (frmCapturaCombustible, the Polizas page's "Venta $"). Data: table
' VentaCombustible of datos\polizas.xml.

Imports DalmeVel.wsCreditos

Partial Public Class wsCreditos

    ''' <summary>
    ''' The station's fuel sales of the day, by price number and product.
    ''' </summary>
    Public Function Consulta_Poliza_VentaCombustible_V2(ByVal strEstacion As String, ByVal fecha As Date) As clsVentaCombustible()
        Dim lista As New List(Of clsVentaCombustible)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("VentaCombustible").Select("", "intNoPrecio, intProducto")
                If Datos.Igual(r("intEstacion"), strEstacion) AndAlso CDate(r("datfecha")).Date = fecha.Date Then
                    lista.Add(New clsVentaCombustible With {.datfecha = CDate(r("datfecha")), .intEstacion = CInt(r("intEstacion")), .intProducto = CInt(r("intProducto")),
                                                            .Precio = CDbl(r("Precio")), .Cantidad = CDbl(r("Cantidad")), .Total = CDbl(r("Total")),
                                                            .Jarreo = CDbl(r("Jarreo")), .intNoPrecio = CInt(r("intNoPrecio"))})
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' Saves one product's sale at a price number of the day (replacing the one of the same station,
    ''' day, product and price number): "1".
    ''' </summary>
    Public Function Registro_VentaCombustible_V2(ByVal strEstacion As String, ByVal fecha As Date, ByVal intProducto As Integer, ByVal dcmlPrecio As Decimal, ByVal dcmlCantidad As Decimal, ByVal dcmlTotal As Decimal, ByVal dcmlJarreo As Decimal, ByVal intNoPrecio As Integer) As String
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("VentaCombustible")
            Dim r As DataRow = t.Select().FirstOrDefault(Function(x) Datos.Igual(x("intEstacion"), strEstacion) AndAlso CDate(x("datfecha")).Date = fecha.Date AndAlso
                                                             CInt(x("intProducto")) = intProducto AndAlso CInt(x("intNoPrecio")) = intNoPrecio)
            If r Is Nothing Then
                r = t.NewRow()
                r("intEstacion") = CInt(strEstacion)
                r("datfecha") = fecha.Date
                r("intProducto") = intProducto
                r("intNoPrecio") = intNoPrecio
                t.Rows.Add(r)
            End If
            r("Precio") = dcmlPrecio
            r("Cantidad") = dcmlCantidad
            r("Total") = dcmlTotal
            r("Jarreo") = dcmlJarreo
        End SyncLock
        Return "1"
    End Function

    ''' <summary>
    ''' Deletes every product's sale at that price number of the day.
    ''' </summary>
    Public Function Eliminar_VentaCombustible(ByVal strEstacion As String, ByVal datFecha As Date, ByVal intNoPrecio As Integer) As RespuestaOperacion()
        Dim n As Integer = 0
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("VentaCombustible")
            For Each r As DataRow In t.Select()
                If Datos.Igual(r("intEstacion"), strEstacion) AndAlso CDate(r("datfecha")).Date = datFecha.Date AndAlso CInt(r("intNoPrecio")) = intNoPrecio Then
                    r.Delete()
                    n += 1
                End If
            Next
            t.AcceptChanges()
        End SyncLock
        If n = 0 Then Return {New RespuestaOperacion With {.Resultado = False, .Mensaje = "No existe el precio " & intNoPrecio & " en esta fecha."}}
        Return {New RespuestaOperacion With {.Resultado = True, .Mensaje = "Precio eliminado."}}
    End Function

End Class
