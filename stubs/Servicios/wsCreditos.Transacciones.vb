' Stand-in for the company's web services (not rebuilt): wsCreditos, a station's sales tickets of
' the day (frmTransacciones, the Polizas page's "Transacciones"). Data: table Transacciones of
' datos\polizas.xml.

Imports DalmeVel.wsCreditos

Partial Public Class wsCreditos

    ''' <summary>
    ''' The ticket transaccion of the station and day (empty when there is none). accion 1 first sets
    ''' its client, key and card.
    ''' </summary>
    Public Function Consulta_Transaccion_SD(ByVal strEstacion As String, ByVal Fecha As Date, ByVal transaccion As Decimal, ByVal accion As Integer, ByVal NoCliente As Integer, ByVal Clave As Integer, ByVal Tarjeta As Integer) As clsTransacciones()
        Dim lista As New List(Of clsTransacciones)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Transacciones").Rows
                If Datos.Igual(r("strEstacion"), strEstacion) AndAlso CDate(r("fecha")).Date = Fecha.Date AndAlso CDec(r("transaccion")) = transaccion Then
                    If accion = 1 Then
                        r("NoCliente") = NoCliente
                        r("Clave") = Clave
                        r("NoTarjeta") = Tarjeta
                    End If
                    lista.Add(New clsTransacciones With {.Tabla = CStr(r("Tabla")), .Resultado = If(accion = 1, "Actualizada", "Encontrada"),
                                                         .monto = CDec(r("monto")), .fecha = CDate(r("fecha")), .NoCliente = CInt(r("NoCliente")),
                                                         .Clave = CInt(r("Clave")), .NoTarjeta = CInt(r("NoTarjeta"))})
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

End Class
