' Stand-in for the company's web services (not rebuilt): wsDallavio, the lists of the invoice
' extractor (frmExtractorFacturas): ExtraerFacturas_CFD, ExtraerFacturas_V2, ExtraerFacturasSIO8_V2.
' Data: datos\facturas.xml (ExtraerFacturas; FacturaEnc for SIO8).

Imports System.Globalization

Partial Public Class wsDallavio

    ''' <summary>
    ''' The older (CFD) invoices of the client and serie ("" = any of one of them) with folio in
    ''' the range and date between the two ("yyyy-MM-dd", by day); tipo_documento holds their XML.
    ''' </summary>
    Public Function ExtraerFacturas_CFD(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String) As DalmeVel.wsDallavio.ExtraerFacturas()
        Return Documentos("CFD", RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal, "")
    End Function

    ''' <summary>
    ''' The same for the CFDI invoices of the portal issued by RFCEmisor.
    ''' </summary>
    Public Function ExtraerFacturas_V2(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String, ByVal RFCEmisor As String) As DalmeVel.wsDallavio.ExtraerFacturas()
        Return Documentos("CFDI", RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal, RFCEmisor)
    End Function

    ''' <summary>
    ''' The same for the invoices of this system (FacturaEnc) issued by RFCEMISOR: serie is
    ''' LetraFolio, tipo_documento the XML, cancelado the Estatus (9 = cancelled).
    ''' </summary>
    Public Function ExtraerFacturasSIO8_V2(ByVal RFCCliente As String, ByVal serie As String, ByVal folioinicial As Integer, ByVal foliofinal As Integer, ByVal datfechainicial As String, ByVal datfechafinal As String, ByVal RFCEMISOR As String) As DalmeVel.wsDallavio.ExtraerFacturasSIO8()
        Dim lista As New List(Of DalmeVel.wsDallavio.ExtraerFacturasSIO8)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("FacturaEnc").Select("", "LetraFolio, NoFactura")
                If Datos.Igual(r("RFCEmpresa"), RFCEMISOR) AndAlso Cumple(r("RFC"), r("LetraFolio"), CInt(r("NoFactura")), wsFactura.Envios.FechaEmision(r), RFCCliente, serie, folioinicial, foliofinal, datfechainicial, datfechafinal) Then
                    lista.Add(New DalmeVel.wsDallavio.ExtraerFacturasSIO8 With {
                        .rfcemisor = CStr(r("RFCEmpresa")),
                        .serie = CStr(r("LetraFolio")),
                        .folio = CInt(r("NoFactura")),
                        .tipo_documento = wsFactura.Envios.Texto(r("XML")),
                        .cancelado = CStr(r("Estatus"))})
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' The ExtraerFacturas rows of that Esquema (CFD or CFDI) that fit the filters; rfcEmisor ""
    ''' = any.
    ''' </summary>
    Private Function Documentos(ByVal esquema As String, ByVal rfcCliente As String, ByVal serie As String, ByVal folioInicial As Integer, ByVal folioFinal As Integer, ByVal fechaInicial As String, ByVal fechaFinal As String, ByVal rfcEmisor As String) As DalmeVel.wsDallavio.ExtraerFacturas()
        Dim lista As New List(Of DalmeVel.wsDallavio.ExtraerFacturas)
        SyncLock Datos.Candado
            For Each r As DataRow In Datos.Tabla("ExtraerFacturas").Select("", "rfcemisor, serie, folio")
                If Datos.Igual(r("Esquema"), esquema) AndAlso (rfcEmisor = "" OrElse Datos.Igual(r("rfcemisor"), rfcEmisor)) AndAlso
                   Cumple(r("RFCCliente"), r("serie"), CInt(r("folio")), CDate(r("fecha")).Date, rfcCliente, serie, folioInicial, folioFinal, fechaInicial, fechaFinal) Then
                    Dim documento As New DalmeVel.wsDallavio.ExtraerFacturas
                    wsFactura.Envios.Llenar(documento, r)
                    lista.Add(documento)
                End If
            Next
        End SyncLock
        Return lista.ToArray()
    End Function

    ''' <summary>
    ''' Whether a document of that client, serie, folio and day fits the extractor's filters.
    ''' </summary>
    Private Shared Function Cumple(ByVal cliente As Object, ByVal serieDocumento As Object, ByVal folio As Integer, ByVal dia As Date, ByVal rfcCliente As String, ByVal serie As String, ByVal folioInicial As Integer, ByVal folioFinal As Integer, ByVal fechaInicial As String, ByVal fechaFinal As String) As Boolean
        Return (If(rfcCliente, "") = "" OrElse Datos.Igual(cliente, rfcCliente)) AndAlso
               (If(serie, "") = "" OrElse Datos.Igual(serieDocumento, serie)) AndAlso
               folio >= folioInicial AndAlso folio <= folioFinal AndAlso
               dia >= Date.ParseExact(fechaInicial, "yyyy-MM-dd", CultureInfo.InvariantCulture) AndAlso
               dia <= Date.ParseExact(fechaFinal, "yyyy-MM-dd", CultureInfo.InvariantCulture)
    End Function

End Class
