' Windows Forms screen that takes a validated client RFC, a year and a month, asks three
' web-service listings for invoices and saves each invoice's PDF and XML into one extraction
' folder. The button handler copies the inputs into form fields and starts the background worker
' Hilo. DoWork reads only those fields, walks the listings in a fixed order and calls a download
' or write helper for each item. Contador and conerror are shared between the worker and its
' completion handler, which reports the result and re-enables the button. The folder name is built
' from the client RFC and the timestamp fixed in the Load handler.
Imports RG.Controls
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions

Public Class frmExtractor

    Dim Total_Facturas_Konesh As Integer = 0
    Dim Total_Facturas_SIO8 As Integer = 0
    ''' <summary>
    ''' Number of listing items handled across all three passes of one run. It is reset before each
    ''' run, shown on completion and checked on close.
    ''' </summary>
    Dim Contador As Integer = 0
    ''' <summary>
    ''' Set to 1 when the worker catches an exception; 0 means the run finished every pass.
    ''' </summary>
    Dim conerror As Integer = 0
    Dim mes As String = ""
    Dim RFC_cliente As String = ""
    Dim anio As String = ""
    ''' <summary>
    ''' Timestamp suffix set once in the Load handler. It already begins with a hyphen, so folder
    ''' names carry a double hyphen after the RFC.
    ''' </summary>
    Dim fecha_extraccion As String = ""

    Private Sub btnExtraer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtraer.Click

        If (txtRFC.Text = "") Then
            MsgBox("RFC Cliente invalido!")
            txtRFC.Text = ""
        Else

            '#10092015 Validar RFC cliente
            If txtRFC.Text <> "" Then
                ' A 3-letter prefix plus 6 date digits plus 3 tail characters gives 12; a 4-letter
                ' prefix gives 13. The regex below would also accept 9 or 10 characters without
                ' the optional tail, so this check is what rules those out.
                If (Len(txtRFC.Text) <> 12) And (Len(txtRFC.Text) <> 13) Then
                    MsgBox("RFC Cliente invalido!")
                    txtRFC.Focus()
                    txtRFC.Text = ""
                    Exit Sub
                End If

                ' Three or four of A-Z, Ñ or & (\x26), then two year digits, month 01-12, day
                ' 01-31, and an optional three-character tail of uppercase letters or digits.
                ' Matching is case-sensitive, so lowercase input fails.
                Dim ExpresionRegular As String = "^([A-ZÑ\x26]{3,4}([0-9]{2})(0[1-9]|1[0-2])(0[1-9]|1[0-9]|2[0-9]|3[0-1]))([A-Z\d]{3})?$"

                Dim RFC As String = txtRFC.Text

                If Not Regex.IsMatch(RFC, ExpresionRegular) Then
                    MsgBox("RFC Cliente invalido!")
                    txtRFC.Focus()
                    txtRFC.Text = ""
                    Exit Sub
                End If
            End If

            anio = cboAnio.Text
            mes = cboMes.Text

            ' Inputs are copied into fields here, on the UI thread, because DoWork reads these
            ' fields and not the controls.
            Contador = 0
            conerror = 0
            RFC_cliente = txtRFC.Text

            ' Stays disabled until RunWorkerCompleted, so a second click cannot start the worker
            ' while it is busy, which would throw.
            btnExtraer.Enabled = False

            Hilo.RunWorkerAsync()
        End If
    End Sub

    Private Sub Hilo_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Hilo.DoWork
        Dim Arreglo As wsDallavio.ExtraerFacturas()
        Dim ArregloSIO8 As wsDallavio.ExtraerFacturasSIO8()

        'inicio de parametros de la funcion....
        Dim fecha_inicio As String = "0"
        Dim fecha_final As String = "999999999"

        ' Every helper writes into this folder by full path, so it must exist before the first
        ' download.
        If Not IO.Directory.Exists("C:\GalnodorSystem\Temporales\EXTRACCION_DE_FACTURAS-" & RFC_cliente & "-" & fecha_extraccion & "\") Then
            IO.Directory.CreateDirectory("C:\GalnodorSystem\Temporales\EXTRACCION_DE_FACTURAS-" & RFC_cliente & "-" & fecha_extraccion & "\")
        End If

        ' The three listings run in order inside one Try. An exception in any item stops the
        ' remaining items and passes, and the completion handler then shows the error message
        ' instead of the count.
        Try
            'ACTUALIZACION CFD
            Arreglo = wsEcn.ExtraerFacturas_CFD_SD(RFC_cliente, "", fecha_inicio, fecha_final, anio, mes)
            Total_Facturas_Konesh = Arreglo.Length
            ' Each CFD item yields a PDF fetched over HTTP and an XML file written from the item's
            ' tipo_documento text, both under the same name stem.
            For Each item In Arreglo
                With item
                    'Formato PDF
                    Call obtener_archivos_konesh_CFD(.rfcemisor, .serie, .folio, "PDF", .cancelado)
                    'Formato XML
                    Call generar_documento_xml(.rfcemisor, .serie, .folio, "XML", .cancelado, .tipo_documento)

                End With
                Contador += 1
                Hilo.ReportProgress(10)
            Next

            'ACTUALIZACION SDNHOST
            Arreglo = wsEcn.ExtraerFacturas_SD(RFC_cliente, "", fecha_inicio, fecha_final, anio, mes)
            Total_Facturas_Konesh = Arreglo.Length
            ' In this pass both the PDF and the XML are downloaded from the portal.
            For Each item In Arreglo
                With item
                    'Formato PDF
                    Call obtener_archivos_konesh(.rfcemisor, .serie, .folio, "PDF", .cancelado)
                    'Formato XML
                    Call obtener_archivos_konesh(.rfcemisor, .serie, .folio, "XML", .cancelado)

                End With
                Contador += 1
            Next

            'ACTUALIZACION SIO8
            ArregloSIO8 = wsEcn.ExtraerFacturasSIO8_SD(RFC_cliente, "", fecha_inicio, fecha_final, anio, mes)
            Total_Facturas_SIO8 = ArregloSIO8.Length
            For Each item In ArregloSIO8
                With item
                    ' These names leave out the issuer RFC and add the cancelled marker when
                    ' cancelado is 9. The other passes use rfc-serie-folio and compare with 1.
                    Call obtener_xml("C:\GalnodorSystem\Temporales\EXTRACCION_DE_FACTURAS-" & RFC_cliente & "-" & fecha_extraccion & "\" & .serie & "-" & .folio & IIf(.cancelado = 9, " __CANCELADO", "") & ".xml", .folio, .serie, .rfcemisor)
                End With
                Contador += 1
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
            conerror = 1
        End Try
    End Sub


    Private Sub Hilo_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles Hilo.ProgressChanged
        Dim num As Integer
        num = e.ProgressPercentage

    End Sub


    Private Sub Hilo_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Hilo.RunWorkerCompleted
        ' Contador counts items from every pass, so it counts invoices rather than files; each
        ' invoice produces two files.
        If conerror = 0 Then
            MessageBox.Show("Archivos creados:" & Contador & "del Mes:" & mes & " Año: " & anio, "Proceso Correcto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Ocurrio un error, intente mas tarde!", "Error del sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        btnExtraer.Enabled = True

    End Sub

    ''' <summary>
    ''' Downloads one document of the given type from the document portal (setting
    ''' PortalDocumentos). Returns False when the body is empty.
    ''' </summary>
    Public Function obtener_archivos_konesh(ByVal rfc As String, ByVal strletrafolio As String, ByVal intFolio As Integer, ByVal Tipo As String, ByVal Cancelado As String)
        Dim url As String
        Dim oRequest As HttpWebRequest
        Dim arrBuffer As Byte()
        Dim i As Integer
        ' The placeholders take the issuer RFC, series, folio and the type in upper case, while
        ' the saved file extension uses the type in lower case.
        url = System.Configuration.ConfigurationManager.AppSettings("PortalDocumentos") & "/CFDPortalWs/getDocumento?rfcemisor={0}&serie={1}&folio={2}&tipo={3}"
        url = String.Format(url, rfc, strletrafolio, intFolio, UCase(Tipo))
        oRequest = WebRequest.Create(url)
        oRequest.Method = "GET"
        ' Timeout is in milliseconds, so the request may wait up to one hour.
        oRequest.Timeout = 3600000
        Using oResponse As HttpWebResponse = oRequest.GetResponse()
            Using oResponseStream As Stream = oResponse.GetResponseStream()
                ' Example: rfc ABC010203XY1, serie A, folio 15, Cancelado 1 and Tipo PDF give
                ' ABC010203XY1-A-15 __CANCELADO.pdf in the extraction folder. FileMode.Create
                ' replaces an existing file of that name.
                Using oFile As New FileStream("C:\GalnodorSystem\Temporales\EXTRACCION_DE_FACTURAS-" & RFC_cliente & "-" & fecha_extraccion & "\" & rfc & "-" & strletrafolio & "-" & intFolio & IIf(Cancelado = 1, " __CANCELADO", "") & "." & LCase(Tipo), FileMode.Create)
                    ' A one-byte buffer makes each Read return at most one byte, so the loop
                    ' copies the body byte by byte. The &HFF preset is overwritten by the read.
                    ReDim arrBuffer(0)
                    arrBuffer(0) = &HFF
                    i = oResponseStream.Read(arrBuffer, 0, arrBuffer.Length)
                    ' The file has already been created empty at this point, and DoWork does not
                    ' check the return value.
                    If i <= 0 Then
                        Return False
                    End If
                    While 0 < i
                        oFile.Write(arrBuffer, 0, i)
                        i = oResponseStream.Read(arrBuffer, 0, arrBuffer.Length)
                    End While
                    Return True
                End Using
            End Using

        End Using
    End Function

    ''' <summary>
    ''' Same as obtener_archivos_konesh (in production against the CFD portal). It is used for the
    ''' CFD listing, and only for PDF.
    ''' </summary>
    Public Function obtener_archivos_konesh_CFD(ByVal rfc As String, ByVal strletrafolio As String, ByVal intFolio As Integer, ByVal Tipo As String, ByVal Cancelado As String)
        Dim url As String
        Dim oRequest As HttpWebRequest
        Dim arrBuffer As Byte()
        Dim i As Integer
        url = System.Configuration.ConfigurationManager.AppSettings("PortalDocumentos") & "/CFDPortalWs/getDocumento?rfcemisor={0}&serie={1}&folio={2}&tipo={3}"
        url = String.Format(url, rfc, strletrafolio, intFolio, UCase(Tipo))
        oRequest = WebRequest.Create(url)
        oRequest.Method = "GET"
        oRequest.Timeout = 3600000
        Using oResponse As HttpWebResponse = oRequest.GetResponse()
            Using oResponseStream As Stream = oResponse.GetResponseStream()
                ' Same naming rule as obtener_archivos_konesh, so a CFD item and an SDNHOST item
                ' with equal RFC, serie and folio write to the same file.
                Using oFile As New FileStream("C:\GalnodorSystem\Temporales\EXTRACCION_DE_FACTURAS-" & RFC_cliente & "-" & fecha_extraccion & "\" & rfc & "-" & strletrafolio & "-" & intFolio & IIf(Cancelado = 1, " __CANCELADO", "") & "." & LCase(Tipo), FileMode.Create)
                    ReDim arrBuffer(0)
                    arrBuffer(0) = &HFF
                    i = oResponseStream.Read(arrBuffer, 0, arrBuffer.Length)
                    If i <= 0 Then
                        Return False
                    End If
                    While 0 < i
                        oFile.Write(arrBuffer, 0, i)
                        i = oResponseStream.Read(arrBuffer, 0, arrBuffer.Length)
                    End While
                    Return True
                End Using
            End Using

        End Using
    End Function

    Public Function obtener_xml(ByVal NombreArchivo As String, ByVal folio As String, ByVal strletrafolio As String, ByVal rfc As String)
        Dim nombrearchivos As String
        Dim buffer() As Byte

        Dim intLongitud As Integer
        Dim strRuta As String

        ' CInt turns the folio into a number, so a folio of 007 becomes 7 in the XML name, while
        ' the PDF name below keeps the folio text as given. A non-numeric folio throws and ends
        ' the worker's Try.
        nombrearchivos = rfc & "-" & strletrafolio & "-" & CInt(folio) & ".xml"
        buffer = ws.ObtenerArchivo(nombrearchivos, wsFactura.TipoArchivos.XML)

        strRuta = NombreArchivo
        intLongitud = buffer.Length

        ' The whole returned array is written. A Nothing result would throw at buffer.Length.
        Using strm As New FileStream(strRuta, FileMode.Create, FileAccess.Write)
            strm.Write(buffer, 0, intLongitud)
            strm.Close()
        End Using


        nombrearchivos = rfc & "-" & strletrafolio & "-" & folio & ".pdf"
        buffer = ws.ObtenerArchivo(nombrearchivos, wsFactura.TipoArchivos.PDF)
        ' The PDF goes next to the XML by swapping the extension. Replace changes every .xml in
        ' the path, not just the last one.
        strRuta = Replace(NombreArchivo, ".xml", ".pdf")
        intLongitud = buffer.Length

        Using strm As New FileStream(strRuta, FileMode.Create, FileAccess.Write)
            strm.Write(buffer, 0, intLongitud)
            strm.Close()
        End Using

        Return 1
    End Function

    Public Function generar_documento_xml(ByVal rfc As String, ByVal strletrafolio As String, ByVal intFolio As Integer, ByVal Tipo As String, ByVal Cancelado As String, ByVal texto As String)
        Dim Nombre_archivo As String
        ' Built the same way as in obtener_archivos_konesh, so this XML sits beside the PDF from
        ' the same item.
        Nombre_archivo = "C:\GalnodorSystem\Temporales\EXTRACCION_DE_FACTURAS-" & RFC_cliente & "-" & fecha_extraccion & "\" & rfc & "-" & strletrafolio & "-" & intFolio & IIf(Cancelado = 1, " __CANCELADO", "") & "." & LCase(Tipo)

        Dim fs As FileStream = File.Create(Nombre_archivo)
        ' The text is encoded as UTF-8 and written as-is; GetBytes does not add the byte order
        ' mark.
        Dim info As Byte() = New UTF8Encoding(True).GetBytes(texto)

        fs.Write(info, 0, info.Length)
        fs.Close()
        Return 1
    End Function

    Private Sub frmExtractor_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Opens the extraction folder only if at least one item was handled. It uses the current
        ' fecha_extraccion, which matches the last run's folder because the timestamp does not
        ' change after Load.
        If Contador > 0 Then Process.Start("explorer.exe", "C:\GalnodorSystem\Temporales\EXTRACCION_DE_FACTURAS-" + RFC_cliente + "-" + fecha_extraccion)
    End Sub

    Private Sub frmEXTRACCION_DE_FACTURAS_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        If IO.Directory.Exists("C:\GalnodorSystem\Temporales\") = False Then
            IO.Directory.CreateDirectory("C:\GalnodorSystem\Temporales\")
        End If

        ' Month, day and time parts are not zero-padded. The value is fixed for the life of the
        ' form, so repeated runs for the same RFC reuse one folder and overwrite same-named files.
        fecha_extraccion = "-" & Now.Year & "-" & Now.Month & "-" & Now.Day & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second

        cboAnio.Items.Clear()
        cboAnio.Items.Add("2012")
        cboAnio.Items.Add("2013")
        cboAnio.Items.Add("2014")
        cboAnio.Items.Add("2015")
        cboAnio.Items.Add("2016")
        cboAnio.Items.Add("2017")
        ' The first year and month 1 are preselected. The month is sent to the services as text
        ' without zero padding.
        cboAnio.SelectedIndex = 0
        cboMes.Items.Clear()
        cboMes.Items.Add("1")
        cboMes.Items.Add("2")
        cboMes.Items.Add("3")
        cboMes.Items.Add("4")
        cboMes.Items.Add("5")
        cboMes.Items.Add("6")
        cboMes.Items.Add("7")
        cboMes.Items.Add("8")
        cboMes.Items.Add("9")
        cboMes.Items.Add("10")
        cboMes.Items.Add("11")
        cboMes.Items.Add("12")
        cboMes.SelectedIndex = 0
    End Sub
End Class
