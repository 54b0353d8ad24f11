' Stand-in for the company's web services (not rebuilt): wsCreditos, the deposits of a station's
' day (frmDepositos, the Polizas page's "Depositos"). Data: table Depositos of datos\polizas.xml.

Imports DalmeVel.wsCreditos

Partial Public Class wsCreditos

    ''' <summary>
    ''' The station's active deposits of the day, by number.
    ''' </summary>
    Public Function Detalle_Depositos(ByVal strEstacion As String, ByVal datFecha As Date) As Depositos()
        Dim lista As New List(Of Depositos)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Depositos").Select("", "intDeposito")
                If Datos.Igual(r("strEstacion"), strEstacion) AndAlso CDate(r("datFecha")).Date = datFecha.Date AndAlso CInt(r("activo")) = 1 Then
                    lista.Add(DepositoLeido(r))
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    Private Shared Function DepositoLeido(ByVal r As DataRow) As Depositos
        Dim d As New Depositos
        With d
            .intDeposito = CInt(r("intDeposito"))
            .strtipoDeposito = CStr(r("strtipoDeposito"))
            .strEstacion = CStr(r("strEstacion"))
            .datFecha = CDate(r("datFecha"))
            .strconcepto = r("strconcepto").ToString
            .dblImporte = CDec(r("dblImporte"))
            .strObservacion = r("strObservacion").ToString
            .strFoliotransferencia = r("strFoliotransferencia").ToString
            .strCuentaOrigen = r("strCuentaOrigen").ToString
            .strBancoOCuentaGalnodor = r("strBancoOCuentaGalnodor").ToString
            .strFechaTransferOAplicacion = r("strFechaTransferOAplicacion").ToString
        End With
        Return d
    End Function

    ''' <summary>
    ''' Saves a deposit: intDeposito 0 adds it with the next number, another number replaces that
    ''' one (activo 0 cancels it). Returns the deposit as saved.
    ''' </summary>
    Public Function Captura_Depositos(ByVal intDeposito As Integer, ByVal strTipoDeposito As String, ByVal strEstacion As String, ByVal datFecha As Date, ByVal strconcepto As String, ByVal dblImporte As Decimal, ByVal strObservacion As String, ByVal strFolioTransferencia As String, ByVal strcuentaOrigen As String, ByVal strBancoCuentaGalnodor As String, ByVal strFechaTransferOAplicacion As String, ByVal activo As Integer, ByVal usuario As String, ByVal maquina As String) As Depositos()
        SyncLock Datos.Candado
            Dim t As DataTable = Datos.Tabla("Depositos")
            Dim r As DataRow = t.Select().FirstOrDefault(Function(x) CInt(x("intDeposito")) = intDeposito)
            If intDeposito = 0 OrElse r Is Nothing Then
                r = t.NewRow()
                r("intDeposito") = 1 + t.Select().Select(Function(x) CInt(x("intDeposito"))).DefaultIfEmpty(0).Max()
                t.Rows.Add(r)
            End If
            r("strtipoDeposito") = strTipoDeposito
            r("strEstacion") = strEstacion
            r("datFecha") = datFecha.Date
            r("strconcepto") = If(strconcepto, "")
            r("dblImporte") = dblImporte
            r("strObservacion") = If(strObservacion, "")
            r("strFoliotransferencia") = If(strFolioTransferencia, "")
            r("strCuentaOrigen") = If(strcuentaOrigen, "")
            r("strBancoOCuentaGalnodor") = If(strBancoCuentaGalnodor, "")
            r("strFechaTransferOAplicacion") = If(strFechaTransferOAplicacion, "")
            r("activo") = activo
            r("usuario") = If(usuario, "")
            r("maquina") = If(maquina, "")
            Return {DepositoLeido(r)}
        End SyncLock
    End Function

End Class
