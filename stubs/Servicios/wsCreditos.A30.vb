' Stand-in for the company's web services (not rebuilt): wsCreditos, the A30 sales of a station
' (frmA30, the Polizas page's "A30"). Data: table VentasA30 of datos\polizas.xml.

Imports DalmeVel.wsCreditos

Partial Public Class wsCreditos

    ''' <summary>
    ''' With Poliza "": the station's A30 sales of the day; with a Poliza: every record of that
    ''' insurance policy, of any station and day. Declared As Object in the proxy: this concrete
    ''' type goes out with xsi:type, which the client casts to.
    ''' </summary>
    Public Function qrySIO8_VentasA30_APP(ByVal strEstacion As String, ByVal fecha As Date, ByVal Poliza As String) As clsBajaVales()
        Dim lista As New List(Of clsBajaVales)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("VentasA30").Select("", "Venta")
                Dim cumple As Boolean
                If String.IsNullOrEmpty(Poliza) Then
                    cumple = Datos.Igual(r("strEstacion"), strEstacion) AndAlso CDate(r("fecha")).Date = fecha.Date
                Else
                    cumple = Datos.Igual(r("Poliza"), Poliza)
                End If
                If cumple Then
                    lista.Add(New clsBajaVales With {.Venta = CStr(r("Venta")), .Estacion = A30Texto(r("Estacion")), .NombreVendedor = A30Texto(r("NombreVendedor")),
                                                     .Celular = A30Texto(r("Celular")), .FechaVenta = A30Texto(r("FechaVenta")), .Poliza = A30Texto(r("Poliza")),
                                                     .NIV = A30Texto(r("NIV")), .NoCliente = A30Texto(r("NoCliente")), .Fecha_Inicio = A30Texto(r("Fecha_Inicio")),
                                                     .Fecha_Final = A30Texto(r("Fecha_Final")), .Version = A30Texto(r("Version")), .TPV = A30Texto(r("TPV")),
                                                     .intEstatus = A30Texto(r("intEstatus")), .MaquinaCancelo = A30Texto(r("MaquinaCancelo")),
                                                     .FechaCancelacion = A30Texto(r("FechaCancelacion"))})
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    Private Shared Function A30Texto(ByVal valor As Object) As String
        If IsDBNull(valor) Then Return ""
        Return CStr(valor)
    End Function

    ''' <summary>
    ''' accion 1: a new A30 sale of the station and day (active) for that phone and policy; accion 0:
    ''' cancels the sale IdVenta, noting where and when. "1", or the reason it could not.
    ''' </summary>
    Public Function qrySIO8_VentasA30_APP_Act(ByVal Estacion As String, ByVal Fecha As Date, ByVal accion As Integer, ByVal celular As String, ByVal strPoliza As String, ByVal IdVenta As Integer) As String
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("VentasA30")
            If accion = 1 Then
                Dim nombre As String = ""
                For Each e As DataRow In Datos.Tabla("Estaciones").Rows
                    If Datos.Igual(e("NoEstacion"), Estacion) Then nombre = CStr(e("NombreEstacion"))
                Next
                Dim n As DataRow = t.NewRow()
                n("Venta") = 1 + t.Select().Select(Function(r) CInt(r("Venta"))).DefaultIfEmpty(0).Max()
                n("strEstacion") = Estacion
                n("fecha") = Fecha.Date
                n("Estacion") = nombre
                n("Celular") = celular
                n("FechaVenta") = Now.ToString("dd/MM/yyyy HH:mm")
                n("Poliza") = strPoliza
                n("intEstatus") = "1"
                t.Rows.Add(n)
                Return "1"
            End If
            For Each r As DataRow In t.Rows
                If CInt(r("Venta")) = IdVenta Then
                    r("intEstatus") = "0"
                    r("MaquinaCancelo") = Environment.MachineName
                    r("FechaCancelacion") = Now.ToString("dd/MM/yyyy HH:mm")
                    Return "1"
                End If
            Next
        End SyncLock
        Return "No existe la venta " & IdVenta
    End Function

End Class
