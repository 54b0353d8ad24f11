' Stand-in for the company's web services (not rebuilt): wsVales, the methods of the Captura Vales
' page (usrCapturaVales): DigitoVerificador, ValidaVale_V3, ConsumeVale. Data: datos\vales.xml
' (tables Vales and BajaVales).

Partial Public Class wsVales

    ''' <summary>
    ''' The check digit of the voucher's 18 data digits (ISO 7064 MOD 97-10: 98 - (N * 100 mod 97),
    ''' 2 to 98), as text without padding. Anything but 18 digits has no check digit: "".
    ''' </summary>
    Public Function DigitoVerificador(ByVal Vale As String) As String
        Vale = If(Vale, "").Trim
        If Vale.Length <> 18 OrElse Not Vale.All(Function(c) Char.IsDigit(c)) Then Return ""
        Dim resto As Integer = 0
        For Each c As Char In Vale & "00"
            resto = (resto * 10 + Val(c)) Mod 97
        Next
        Return CStr(98 - resto)
    End Function

    ''' <summary>
    ''' Validates a voucher read at station EstacionRec for the day Fecha_Consumo: 2 Correcto (it
    ''' becomes Validado there, waiting for ConsumeVale), 3 Duplicado (already validated), 4
    ''' Cancelado, 5 InValido (not 20 digits, wrong check digit or not issued), 6 Consumido.
    ''' </summary>
    Public Function ValidaVale_V3(ByVal Vale As String, ByVal EstacionRec As Integer, ByVal TPV As String, ByVal Fecha_Consumo As Date) As Integer
        Vale = If(Vale, "").Trim
        If Vale.Length <> 20 OrElse DigitoVerificador(Vale.Substring(0, 18)).PadLeft(2, "0"c) <> Vale.Substring(18, 2) Then Return 5
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Vales").Rows
                If Datos.Igual(r("Vale"), Vale) Then
                    Select Case CStr(r("Estatus"))
                        Case "Activo"
                            r("Estatus") = "Validado"
                            r("strEstacion") = CStr(EstacionRec)
                            r("fecha") = Fecha_Consumo.Date
                            r("TPV") = If(TPV, "")
                            Return 2
                        Case "Validado"
                            Return 3
                        Case "Cancelado"
                            Return 4
                        Case "Consumido"
                            Return 6
                    End Select
                End If
            Next
        End SyncLock
        Return 5
    End Function

    ''' <summary>
    ''' Consumes every voucher validated at station EstacionRec for the day FechaConsumo: each
    ''' becomes Consumido and gets its BajaVales row (what Consulta_BajaVales lists).
    ''' </summary>
    Public Sub ConsumeVale(ByVal EstacionRec As Integer, ByVal FechaConsumo As Date)
        SyncLock Datos.Candado
            Dim nombreEstacion As String = CStr(EstacionRec)
            For Each r As DataRow In Datos.Tabla("Estaciones").Rows
                If CInt(r("NoEstacion")) = EstacionRec Then nombreEstacion = CStr(r("NombreEstacion"))
            Next
            Dim bajas As DataTable = Datos.Tabla("BajaVales")
            For Each r As DataRow In Datos.Tabla("Vales").Rows
                If Datos.Igual(r("Estatus"), "Validado") AndAlso Datos.Igual(r("strEstacion"), CStr(EstacionRec)) AndAlso CDate(r("fecha")).Date = FechaConsumo.Date Then
                    r("Estatus") = "Consumido"
                    Dim baja As DataRow = bajas.NewRow()
                    baja("Estacion") = nombreEstacion
                    baja("EstacionOrigen") = r("EstacionOrigen")
                    baja("intValor") = r("intValor")
                    baja("intEstatus") = "1"
                    baja("strUsuarioAlta") = r("TPV")
                    baja("datFechaAlta") = FechaConsumo.Date
                    baja("dblFolio") = r("dblFolio")
                    baja("FormatoValeEscaneado") = r("Vale")
                    baja("TPV") = r("TPV")
                    baja("Captura_Manual") = 0
                    baja("strEstacion") = CStr(EstacionRec)
                    baja("fecha") = FechaConsumo.Date
                    bajas.Rows.Add(baja)
                End If
            Next
        End SyncLock
    End Sub

End Class
