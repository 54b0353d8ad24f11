' Stand-in for the company's web services (not rebuilt): wsFactura, the methods of the Envios page
' (frmFacturasE.4.vb) and of the invoices' files: ListaFacturaCreditos, AgregarEnvio, EmiteFactura,
' ObtieneDatosFacturaImp, ObtenerArchivo. Data: datos\facturas.xml (the clients' mail addresses of
' datos\clientes.xml too).

Imports System.Globalization
Imports System.Reflection
Imports System.Text

Partial Public Class wsFactura

    ''' <summary>
    ''' The station's invoices issued between the two dates (by day), with folio in the range, of
    ''' that serie and client RFC ("" = any), by serie and folio. Direccion carries the address the
    ''' invoice is mailed to: its Correo, else the client's first mail (Correo of NoClienteUnico).
    ''' </summary>
    Public Function ListaFacturaCreditos(ByVal strEstacion As String, ByVal fecha_inicial As Date, ByVal fecha_final As Date, ByVal folio_inicial As Integer, ByVal folio_final As Integer, ByVal serie As String, ByVal rfccliente As String) As DalmeVel.wsFactura.FacturaEnc()
        Dim lista As New List(Of DalmeVel.wsFactura.FacturaEnc)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("FacturaEnc").Select("", "LetraFolio, NoFactura")
                Dim dia As Date = Envios.FechaEmision(r)
                If Datos.Igual(r("NoEstacion"), strEstacion) AndAlso dia >= fecha_inicial.Date AndAlso dia <= fecha_final.Date AndAlso
                   CInt(r("NoFactura")) >= folio_inicial AndAlso CInt(r("NoFactura")) <= folio_final AndAlso
                   (If(serie, "") = "" OrElse Datos.Igual(r("LetraFolio"), serie)) AndAlso
                   (If(rfccliente, "") = "" OrElse Datos.Igual(r("RFC"), rfccliente)) Then
                    Dim factura As New DalmeVel.wsFactura.FacturaEnc
                    Envios.Llenar(factura, r)
                    factura.Direccion = Envios.Texto(r("Correo"))
                    If factura.Direccion = "" Then
                        Dim correo As DataRow = Datos.Tabla("Correo").Select("Cliente = " & factura.ClienteUnico, "ID").FirstOrDefault()
                        If correo IsNot Nothing Then factura.Direccion = CStr(correo("Correo"))
                    End If
                    lista.Add(factura)
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' Queues the mail of an invoice to an address (a row of EnviosCorreo). Codigo 1, with nothing
    ''' queued, when the invoice does not exist or the address is empty.
    ''' </summary>
    Public Function AgregarEnvio(ByVal strLetraFolio As String, ByVal intFactura As Integer, ByVal strcorreo As String, ByVal strRFCEmpresa As String) As DalmeVel.wsFactura.Resultado
        Dim resultado As New DalmeVel.wsFactura.Resultado With {.NoFactura = intFactura, .LetraFolio = strLetraFolio, .RfcEmpresa = strRFCEmpresa}
        SyncLock Datos.Candado
            If Envios.Encabezado(intFactura, strLetraFolio, strRFCEmpresa) Is Nothing Then
                resultado.Codigo = 1
                resultado.Mensaje = "No existe la factura " & strLetraFolio & "-" & intFactura
            ElseIf If(strcorreo, "").Trim = "" Then
                resultado.Codigo = 1
                resultado.Mensaje = "La factura " & strLetraFolio & "-" & intFactura & " no tiene correo"
            Else
                Datos.Tabla("EnviosCorreo").Rows.Add(Now, strLetraFolio, intFactura, strcorreo.Trim, strRFCEmpresa)
                resultado.Codigo = 0
                resultado.Mensaje = "Envio agregado"
            End If
        End SyncLock
        Return resultado
    End Function

    ''' <summary>
    ''' True when the invoice exists and is issued (Estatus 1 or 5), so it may be printed.
    ''' </summary>
    Public Function EmiteFactura(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As Boolean
        SyncLock Datos.Candado
            Dim r As DataRow = Envios.Encabezado(Factura, LetraFolio, RFCEmpresa)
            Return r IsNot Nothing AndAlso (CInt(r("Estatus")) = 1 OrElse CInt(r("Estatus")) = 5)
        End SyncLock
    End Function

    ''' <summary>
    ''' The invoice as printed: one FacturaIMP per line (by Partida), the header repeated on each,
    ''' with the SAT stamp of TimbreFactura (CFDI 1) when it has one (else CFDI 0). An invoice that
    ''' does not exist gives an empty array.
    ''' </summary>
    Public Function ObtieneDatosFacturaImp(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As DalmeVel.wsFactura.FacturaIMP()
        Dim lista As New List(Of DalmeVel.wsFactura.FacturaIMP)
        SyncLock Datos.Candado
            Dim enc As DataRow = Envios.Encabezado(Factura, LetraFolio, RFCEmpresa)
            If enc Is Nothing Then Return lista.ToArray()
            Dim timbre As DataRow = Datos.Tabla("TimbreFactura").Rows.Cast(Of DataRow)().FirstOrDefault(Function(t) Envios.Igual(t, "NoFactura", Factura, LetraFolio, RFCEmpresa))
            For Each d As DataRow In Datos.Tabla("FacturaDet").Select("", "Partida").Where(Function(x) Envios.Igual(x, "Factura", Factura, LetraFolio, RFCEmpresa))
                Dim imp As New DalmeVel.wsFactura.FacturaIMP
                Envios.Llenar(imp, enc)
                With imp
                    .lngCliente = Envios.Texto(enc("ClienteUnico"))
                    .Partida = Envios.Texto(d("Partida"))
                    .Unidad = Envios.Texto(d("Unidad"))
                    .Cantidad = Envios.Texto(d("Cantidad"))
                    .PrecioU = Envios.Texto(d("PrecioU"))
                    .DetMontoIVA = Envios.Texto(d("MontoIVA"))
                    .DetSubtotal = Envios.Texto(d("Subtotal"))
                    .DetTotal = Envios.Texto(d("Total"))
                    .Descripcion = Envios.Texto(d("Descripcion"))
                    .ENC_IEPS = "0"
                    .DET_IEPS_TASA = "0"
                    .DET_IEPS_VALOR = "0"
                    .CodigoQR = New Byte() {}
                    .CFDI = If(timbre Is Nothing, 0, 1)
                    .FolioFiscalSAT = If(timbre Is Nothing, "", Envios.Texto(timbre("FolioFiscalSAT")))
                    .CertificadoSAT = If(timbre Is Nothing, "", Envios.Texto(timbre("CertificadoSAT")))
                    .FechaCertificadoSAT = If(timbre Is Nothing, "", Envios.Texto(timbre("FechaCertificadoSAT")))
                    .FechaEmisionSAT = If(timbre Is Nothing, "", Envios.Texto(timbre("FechaEmisionSAT")))
                    .SelloSAT = If(timbre Is Nothing, "", Envios.Texto(timbre("SelloSAT")))
                End With
                lista.Add(imp)
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The stored file of that name and type (ArchivosFactura). A file not stored is a fault that
    ''' names it.
    ''' </summary>
    Public Function ObtenerArchivo(ByVal FileName As String, ByVal TipoArchivo As DalmeVel.wsFactura.TipoArchivos) As Byte()
        Dim archivo As Byte() = Envios.ArchivoGuardado(FileName, TipoArchivo.ToString)
        If archivo Is Nothing Then Throw New Exception("No existe el archivo " & FileName)
        Return archivo
    End Function

    ''' <summary>
    ''' What the methods of the invoices share (the extractor's and the portal's too).
    ''' </summary>
    Friend Class Envios

        ''' <summary>
        ''' The content of the stored file (name and type XML or PDF, without regard to case), or
        ''' Nothing. Also serves the document portal's GET (Servidor).
        ''' </summary>
        Public Shared Function ArchivoGuardado(ByVal nombre As String, ByVal tipo As String) As Byte()
            SyncLock Datos.Candado
                For Each r As DataRow In Datos.Tabla("ArchivosFactura").Rows
                    If Datos.Igual(r("NombreArchivo"), nombre) AndAlso Datos.Igual(r("TipoArchivo"), tipo) Then Return Encoding.UTF8.GetBytes(CStr(r("Contenido")))
                Next
            End SyncLock
            Return Nothing
        End Function

        ''' <summary>
        ''' The FacturaEnc row of the invoice, or Nothing. The caller holds Datos.Candado.
        ''' </summary>
        Public Shared Function Encabezado(ByVal factura As Integer, ByVal letraFolio As String, ByVal rfcEmpresa As String) As DataRow
            Return Datos.Tabla("FacturaEnc").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Igual(r, "NoFactura", factura, letraFolio, rfcEmpresa))
        End Function

        ''' <summary>
        ''' Whether the row belongs to the invoice (its folio in the column columnaFolio).
        ''' </summary>
        Public Shared Function Igual(ByVal r As DataRow, ByVal columnaFolio As String, ByVal factura As Integer, ByVal letraFolio As String, ByVal rfcEmpresa As String) As Boolean
            Return CInt(r(columnaFolio)) = factura AndAlso Datos.Igual(r("LetraFolio"), letraFolio) AndAlso Datos.Igual(r("RFCEmpresa"), rfcEmpresa)
        End Function

        ''' <summary>
        ''' The day of the invoice's FechaEmision ("yyyy-MM-ddTHH:mm:ss"); Date.MinValue without one.
        ''' </summary>
        Public Shared Function FechaEmision(ByVal r As DataRow) As Date
            Dim fecha As Date
            If Date.TryParse(Texto(r("FechaEmision")), CultureInfo.InvariantCulture, DateTimeStyles.None, fecha) Then Return fecha.Date
            Return Date.MinValue
        End Function

        ''' <summary>
        ''' Sets each property of objeto that has a column of its name with a value in the row (text
        ''' as Texto gives it).
        ''' </summary>
        Public Shared Sub Llenar(ByVal objeto As Object, ByVal fila As DataRow)
            For Each p As PropertyInfo In objeto.GetType().GetProperties()
                If p.CanWrite AndAlso fila.Table.Columns.Contains(p.Name) AndAlso Not IsDBNull(fila(p.Name)) Then
                    p.SetValue(objeto, If(p.PropertyType Is GetType(String), Texto(fila(p.Name)), Convert.ChangeType(fila(p.Name), p.PropertyType)), Nothing)
                End If
            Next
        End Sub

        ''' <summary>
        ''' A column value as text ("" for none), decimals with a point.
        ''' </summary>
        Public Shared Function Texto(ByVal valor As Object) As String
            If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
            Return Convert.ToString(valor, CultureInfo.InvariantCulture)
        End Function

    End Class

End Class
