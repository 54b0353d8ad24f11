' Stand-in for the company's web services (not rebuilt): wsSD, the method of the Colectas page
' (usrColectas, frmTraslado, frmCapturaColectaFinTurno): ObtenerServidores. Data:
' datos\colectas.xml (table Servidor).

Partial Public Class wsSD

    ''' <summary>
    ''' The station servers ("ES" and the station's code) with their address and credentials.
    ''' </summary>
    Public Function ObtenerServidores() As DalmeVel.wsSD.Servidor()
        Dim lista As New List(Of DalmeVel.wsSD.Servidor)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("Servidor").Select("", "ID")
                lista.Add(New DalmeVel.wsSD.Servidor With {
                    .ID = CInt(r("ID")),
                    .Estacion = CStr(r("Estacion")),
                    .NombreEstacion = CStr(r("NombreEstacion")),
                    .IP = CStr(r("IP")),
                    .Usuario = CStr(r("Usuario")),
                    .Password = CStr(r("Password"))})
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

End Class
