' Stand-in for the company's web services (not rebuilt): wsCreditos, the methods of the Captura
' Vales page (usrCapturaVales): Consulta_BajaVales. Data: datos\vales.xml (table BajaVales).

Partial Public Class wsCreditos

    ''' <summary>
    ''' The vouchers consumed at station Estacion (number) on the day fecha, in folio order.
    ''' </summary>
    Public Function Consulta_BajaVales(ByVal Estacion As String, ByVal fecha As Date) As DalmeVel.wsCreditos.clsBajaVales()
        Dim lista As New List(Of DalmeVel.wsCreditos.clsBajaVales)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("BajaVales").Select("", "dblFolio")
                If Datos.Igual(r("strEstacion"), Estacion) AndAlso CDate(r("fecha")).Date = fecha.Date Then
                    Dim baja As New DalmeVel.wsCreditos.clsBajaVales
                    With baja
                        .Estacion = CStr(r("Estacion"))
                        .EstacionOrigen = CStr(r("EstacionOrigen"))
                        .intValor = CInt(r("intValor"))
                        .intEstatus = CStr(r("intEstatus"))
                        .strUsuarioAlta = CStr(r("strUsuarioAlta"))
                        .datFechaAlta = CDate(r("datFechaAlta"))
                        .dblFolio = CInt(r("dblFolio"))
                        .FormatoValeEscaneado = CStr(r("FormatoValeEscaneado"))
                        .TPV = CStr(r("TPV"))
                        .Captura_Manual = CInt(r("Captura_Manual"))
                    End With
                    lista.Add(baja)
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

End Class
