' Downloads invoice files for a chosen emitter and a set of filters, and writes them into fixed
' folders on disk. The button handler checks the inputs and copies them into form fields; then it
' starts the background worker. The worker runs three phases in order, each fed by a web-service
' query: CFD records, CFDI records, then SIO8 records. Each record is saved as XML, PDF or both,
' depending on the chosen file type. The worker and the progress handler share the counters, and
' the completion handler reads the error flag the worker sets.
Imports System.Text
Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions

Public Class frmExtractorFacturas

    ''' <summary>
    ''' Holds the CFD record count and is then overwritten with the CFDI count; the progress handler
    ''' reads it as the bar maximum.
    ''' </summary>
    Dim Total_Facturas_Konesh As Integer = 0
    Dim Total_Facturas_SIO8 As Integer = 0
    ''' <summary>
    ''' Counts records processed in the current phase; the worker writes it and the progress handler
    ''' reads it to set the bar value.
    ''' </summary>
    Dim Contador As Integer = 0
    ''' <summary>
    ''' Set to 1 by the worker when any phase throws; the completion handler reads it to pick the
    ''' message.
    ''' </summary>
    Dim conerror As Integer = 0
    Dim RFC As String = ""
    ''' <summary>
    ''' The filters are copied here from the controls before the worker starts, so the worker reads
    ''' plain strings and never touches a control.
    ''' </summary>
    Dim FiltroRFC As String = ""
    Dim FiltroSerie As String = ""
    Dim FiltroFolioInicial As String = ""
    Dim FiltroFolioFinal As String = ""
    Dim FiltroFechaInicial As String = ""
    Dim FiltroFechaFinal As String = ""

    Private Sub btnExtraer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtraer.Click

        If Not txtRFC.Text = "" Then
            ' A value is rejected only when both checks fail. "ABC" has length 3 and does not
            ' match the pattern, so it is cleared. Any 13- or 14-character text passes without the
            ' pattern test.
            If (Len(txtRFC.Text) <> 13 And Len(txtRFC.Text) <> 14) And Not Regex.IsMatch(txtRFC.Text, "^([A-ZÑ\x26]{3,4}([0-9]{2})(0[1-9]|1[0-2])(0[1-9]|1[0-9]|2[0-9]|3[0-1]))([A-Z\d]{3})?$") Then
                MsgBox("RFC Cliente invalido!")
                txtRFC.Text = ""
                Exit Sub
            End If
        End If

        ' An empty RFC is allowed only when a series is given; at least one of the two must narrow
        ' the query.
        If (txtRFC.Text = "" And txtSerie.Text = "") Then
            MsgBox("Debe proporcionar al menos RFC o Serie!")

            Exit Sub
        End If

        ' Empty folio bounds widen to the range 0 to 9999999, so leaving both blank means every
        ' folio.
        If txtFolioInicial.Text = "" Then
            txtFolioInicial.Text = "0"
        End If

        If txtFolioFinal.Text = "" Then
            txtFolioFinal.Text = "9999999"
        End If

        If Not IsNumeric(txtFolioInicial.Text) Or Not IsNumeric(txtFolioFinal.Text) Then
            MsgBox("Los folios deben ser numericos")
            Exit Sub
        End If

        ' Compared as numbers, not text: "10" against "9" gives 10 < 9, which is false, so it
        ' passes, whereas a text comparison would reject it.
        If CDbl(txtFolioFinal.Text) < CDbl(txtFolioInicial.Text) Then
            MsgBox("El Folio Final no puede ser menor al Folio Inicial")
            Exit Sub
        End If

        RFC = cboRFCEmisor.Text
        ARCHIVOS = cboArchivos.Text
        FiltroRFC = txtRFC.Text
        FiltroSerie = txtSerie.Text
        FiltroFolioInicial = txtFolioInicial.Text
        FiltroFolioFinal = txtFolioFinal.Text
        ' Dates are sent to the service in yyyy-MM-dd form; for example the ninth of March becomes
        ' "...-03-09".
        FiltroFechaInicial = dtFechainicial.Value.ToString("yyyy-MM-dd")
        FiltroFechaFinal = dtFechaFinal.Value.ToString("yyyy-MM-dd")
        lblMensaje.Text = "Procesando... espere un momento!!"
        ProgressBar1.Visible = True
        ' The button is hidden while the worker runs, so it cannot be clicked again to start a
        ' second run on the same worker.
        btnExtraer.Visible = False
        Hilo.RunWorkerAsync()
    End Sub

    Private Sub frmExtractorFacturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMensaje.Text = ""
        txtFolioFinal.Text = ""
        txtFolioInicial.Text = ""
        txtRFC.Text = ""
        txtSerie.Text = ""


        ' The emitter list is fixed here, and the first entry is selected so RFC is never empty.
        cboRFCEmisor.Items.Clear()
        cboRFCEmisor.Items.Add("XAA010101AA1")
        cboRFCEmisor.Items.Add("XBB010101BB2")
        cboRFCEmisor.Items.Add("XCC010101CC3")
        cboRFCEmisor.Items.Add("XDD010101DD4")
        cboRFCEmisor.Items.Add("XEE010101EE5")
        cboRFCEmisor.Items.Add("XFF010101FF6")
        cboRFCEmisor.Items.Add("XGG010101GG7")

        cboRFCEmisor.SelectedIndex = 0


        ' These three captions are the exact strings the worker compares against to decide which
        ' files to write.
        cboArchivos.Items.Clear()
        cboArchivos.Items.Add("XML/PDF")
        cboArchivos.Items.Add("XML")
        cboArchivos.Items.Add("PDF")
        cboArchivos.SelectedIndex = 0

    End Sub

    Private Sub Hilo_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Hilo.DoWork


        ' The target folders are created up front, because the file writes below open paths inside
        ' them and need them to exist.
        If System.IO.Directory.Exists("C:\GalnodorSystem\Temporales\XEE010101EE5\KONESH\PDF") = False Then
            Call System.IO.Directory.CreateDirectory("C:\GalnodorSystem\Temporales\XEE010101EE5\KONESH\PDF")
        End If

        If System.IO.Directory.Exists("C:\GalnodorSystem\Temporales\XEE010101EE5\KONESH\XML") = False Then
            Call System.IO.Directory.CreateDirectory("C:\GalnodorSystem\Temporales\XEE010101EE5\KONESH\XML")
        End If

        If System.IO.Directory.Exists("C:\GalnodorSystem\Temporales\XEE010101EE5\SIO8") = False Then
            Call System.IO.Directory.CreateDirectory("C:\GalnodorSystem\Temporales\XEE010101EE5\SIO8")
        End If

        Try

            ' Folio filters are converted with CInt here; they were only checked with IsNumeric
            ' and CDbl before.
            Dim FacturasCFD() As wsDallavio.ExtraerFacturas = wsEcn.ExtraerFacturas_CFD(FiltroRFC, FiltroSerie, CInt(FiltroFolioInicial), CInt(FiltroFolioFinal), FiltroFechaInicial, FiltroFechaFinal)

            ' This count is replaced by the CFDI count in the next phase, and Contador is
            ' reset to zero when the CFDI phase starts.
            Total_Facturas_Konesh = FacturasCFD.Length
            ' Progress values 10, 20 and 30 are phase codes, not percentages; the progress handler
            ' picks its label text by them.
            Call Hilo.ReportProgress(10)
            For Each AF In FacturasCFD
                With AF
                    If ARCHIVOS = "XML" Or ARCHIVOS = "XML/PDF" Then
                        ' For CFD records, the XML file is written from the record's
                        ' tipo_documento text rather than downloaded.
                        generar_documento_xml(AF.rfcemisor, AF.serie, AF.folio, "XML", AF.cancelado, AF.tipo_documento)
                    End If

                    If ARCHIVOS = "PDF" Or ARCHIVOS = "XML/PDF" Then
                        obtener_archivos_konesh_CFD(AF.rfcemisor, AF.serie, AF.folio, "PDF", AF.cancelado)
                    End If
                End With
                Contador += 1
                Call Hilo.ReportProgress(10)
            Next

            ' This message box is shown by the worker itself, between the CFD and CFDI phases.
            MsgBox("Fin de CFD!")
            Contador = 0

            ' Unlike the CFD query, this call and the SIO8 one also pass the selected emitter RFC.
            Dim Facturas() As wsDallavio.ExtraerFacturas = wsEcn.ExtraerFacturas_V2(FiltroRFC, FiltroSerie, CInt(FiltroFolioInicial), CInt(FiltroFolioFinal), FiltroFechaInicial, FiltroFechaFinal, RFC)

            Total_Facturas_Konesh = Facturas.Length
            Call Hilo.ReportProgress(20)
            For Each F In Facturas
                With F
                    If ARCHIVOS = "XML" Or ARCHIVOS = "XML/PDF" Then
                        obtener_archivos_konesh(F.rfcemisor, F.serie, F.folio, "XML", F.cancelado)

                    End If
                    If ARCHIVOS = "PDF" Or ARCHIVOS = "XML/PDF" Then
                        obtener_archivos_konesh(F.rfcemisor, F.serie, F.folio, "PDF", F.cancelado)
                    End If
                End With
                Contador += 1
                Call Hilo.ReportProgress(20)
            Next

            ' Contador is not reset before this phase, so it continues from the CFDI count. For
            ' example, with 5 CFDI and 3 SIO8 records it runs 6 to 8 against a maximum of 8.
            Dim Facturas_SIO8() As wsDallavio.ExtraerFacturasSIO8 = wsEcn.ExtraerFacturasSIO8_V2(FiltroRFC, FiltroSerie, CInt(FiltroFolioInicial), CInt(FiltroFolioFinal), FiltroFechaInicial, FiltroFechaFinal, RFC)

            Total_Facturas_SIO8 = Facturas_SIO8.Length
            Call Hilo.ReportProgress(30)

            For Each FF As wsDallavio.ExtraerFacturasSIO8 In Facturas_SIO8
                With FF
                    ' SIO8 files are marked as cancelled when cancelado equals 9, whereas the
                    ' other phases test for 1.
                    obtener_xml("C:\GalnodorSystem\Temporales\XEE010101EE5\SIO8\" & FF.rfcemisor & "-" & FF.serie & "-" & FF.folio & IIf(FF.cancelado = 9, " __CANCELADO", "") & ".xml", FF.folio, FF.serie, FF.rfcemisor)
                End With
                Contador += 1
                Call Hilo.ReportProgress(30)
            Next


        Catch ex As Exception
            ' Any exception ends all remaining phases at once; the files already written stay on
            ' disk.
            MsgBox(ex.Message)
            conerror = 1
        End Try

    End Sub

    ''' <summary>
    ''' Fetches one SIO8 document through the wsFactura service and writes the returned bytes to
    ''' NombreArchivo; the PDF goes beside it with the extension swapped.
    ''' </summary>
    Function obtener_xml(ByVal NombreArchivo As String, ByVal folio As String, ByVal strletrafolio As String, ByVal rfc As String)

        Dim wsF As New wsFactura.wsFactura
        ' The XML remote name uses CInt(folio) but the PDF name below uses folio as given, so a
        ' folio of "007" requests "...-7.xml" but "...-007.pdf".
        Dim archivoXML As String = rfc & "-" & strletrafolio & "-" & CInt(folio) & ".xml"

        If ARCHIVOS = "XML" Or ARCHIVOS = "XML/PDF" Then
            Dim Archivo As Byte() = wsF.ObtenerArchivo(archivoXML, wsFactura.TipoArchivos.XML)
            Dim archivoFacturaXML As String = NombreArchivo
            Dim ByteArchivoXML As Integer = Archivo.Length
            ' FileMode.Create overwrites an existing file of the same name, so running again
            ' replaces earlier downloads.
            Using objArchivoXML As New FileStream(archivoFacturaXML, FileMode.[Create], FileAccess.Write)
                objArchivoXML.Write(Archivo, 0, ByteArchivoXML)
                objArchivoXML.Close()
            End Using
        End If

        If ARCHIVOS = "PDF" Or ARCHIVOS = "XML/PDF" Then
            archivoXML = rfc & "-" & strletrafolio & "-" & folio & ".pdf"
            Dim Archivo2 As Byte() = wsF.ObtenerArchivo(archivoXML, wsFactura.TipoArchivos.PDF)
            Dim archivoFacturaPDF As String = Replace(NombreArchivo, ".xml", ".pdf")
            Dim ByteArchivoPDF As Integer = Archivo2.Length
            Using objArchivoPDF As New FileStream(archivoFacturaPDF, FileMode.[Create], FileAccess.Write)
                objArchivoPDF.Write(Archivo2, 0, ByteArchivoPDF)
                objArchivoPDF.Close()
            End Using
        End If

        ' The result is always 1; no caller reads it.
        Return 1
    End Function

    ''' <summary>
    ''' Writes the text passed in as the file body, encoded as UTF-8. The name is rfc-serie-folio,
    ''' plus " __CANCELADO" when Cancelado is 1, with the type in lower case as the extension.
    ''' </summary>
    Function generar_documento_xml(ByVal rfc As String, ByVal strletrafolio As String, ByVal intFolio As Integer, ByVal Tipo As String, ByVal Cancelado As String, ByVal texto As String)
        Dim archivo As String = "C:\GalnodorSystem\Temporales\XEE010101EE5\KONESH\" & UCase(Tipo) & "\ " & rfc & "-" & strletrafolio & "-" & intFolio & IIf(Cancelado = 1, " __CANCELADO", "") & "." & LCase(Tipo)
        Dim fs As FileStream = File.Create(archivo)
        Dim informacion As Byte() = New UTF8Encoding(True).GetBytes(texto)
        fs.Write(informacion, 0, informacion.Length)
        fs.Close()
        Return 1

    End Function

    ''' <summary>
    ''' Downloads one CFDI document over HTTP GET and streams it into the KONESH folder for its
    ''' type; it returns False when the response body is empty.
    ''' </summary>
    Function obtener_archivos_konesh(ByVal rfc As String, ByVal strletrafolio As String, ByVal intFolio As Integer, ByVal Tipo As String, ByVal Cancelado As String)

        ' The base address comes from the PortalDocumentos app setting, and the four placeholders
        ' are filled by String.Format below.
        Dim URL As String = System.Configuration.ConfigurationManager.AppSettings("PortalDocumentos") & "/CFDPortalWs/getDocumento?rfcemisor={0}&serie={1}&folio={2}&tipo={3}"

        Dim strSolicitud As String = String.Format(URL, rfc, strletrafolio, intFolio, UCase(Tipo))
        Dim SolicitudReq As HttpWebRequest = DirectCast(WebRequest.Create(strSolicitud), HttpWebRequest)
        SolicitudReq.Method = "GET"
        ' The timeout is 3600000 ms, which is one hour per request.
        SolicitudReq.Timeout = 3600000

        Using RespAdjunto As HttpWebResponse = DirectCast(SolicitudReq.GetResponse(), HttpWebResponse)
            Using StreamAdjunto As Stream = RespAdjunto.GetResponseStream()
                ' The file is created before any byte is read, so an empty response leaves a
                ' zero-length file behind.
                Using fstref As New FileStream("C:\GalnodorSystem\Temporales\XEE010101EE5\KONESH\" & UCase(Tipo) & "\ " & rfc & "-" & strletrafolio & "-" & intFolio & IIf(Cancelado = 1, " __CANCELADO", "") & "." & LCase(Tipo), FileMode.Create)
                    ' The buffer has a length of one, so the copy loop moves one byte per read.
                    Dim buffer As Byte() = New Byte(0) {255}
                    Dim bytesLeidos As Integer = StreamAdjunto.Read(buffer, 0, buffer.Length)
                    If bytesLeidos <= 0 Then
                        Return False
                    End If

                    While bytesLeidos > 0
                        fstref.Write(buffer, 0, bytesLeidos)
                        bytesLeidos = StreamAdjunto.Read(buffer, 0, buffer.Length)
                    End While

                    Return True
                End Using
            End Using
        End Using
    End Function

    Private Sub Hilo_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles Hilo.ProgressChanged
        ' Every phase sets the bar maximum again, because the total changes between phases.
        Select Case e.ProgressPercentage
            Case 10
                lblMensaje.Text = "Procesadas " & Contador & " de KONESH CFD(" & Total_Facturas_Konesh & "): " & Total_Facturas_Konesh
                ProgressBar1.Maximum = Total_Facturas_Konesh
                ProgressBar1.Value = Contador
            Case 20
                lblMensaje.Text = "Procesadas " & Contador & " de KONESH CFDI(" & Total_Facturas_Konesh & "): " & Total_Facturas_Konesh
                ProgressBar1.Maximum = Total_Facturas_Konesh
                ProgressBar1.Value = Contador
            Case 30
                ' The maximum is the CFDI and SIO8 totals combined, which matches Contador
                ' carrying over from the CFDI phase.
                lblMensaje.Text = "Procesadas " & Contador & " de WS(" & Total_Facturas_SIO8 & "): " & Total_Facturas_Konesh + Total_Facturas_SIO8
                ProgressBar1.Maximum = Total_Facturas_Konesh + Total_Facturas_SIO8
                ProgressBar1.Value = Contador

        End Select
    End Sub

    ''' <summary>
    ''' Runs on the UI thread once the worker ends, whether it succeeded or failed; it reports,
    ''' restores the button, opens the SIO8 folder and closes the form.
    ''' </summary>
    Private Sub Hilo_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Hilo.RunWorkerCompleted
        If conerror = 0 Then
            MessageBox.Show("Archivos creados", "Proceso Correcto", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Else
            MessageBox.Show("Ocurrio un error, intente mas tarde!", "Error del sistema", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If
        ProgressBar1.Visible = False
        btnExtraer.Visible = True
        Try
            Process.Start("explorer.exe", "C:\GalnodorSystem\Temporales\XEE010101EE5\SIO8")
        Catch ex As Exception
            ' Where there is no Explorer (as under mono) the folder is not opened; the form still closes.
        End Try
        Me.Close()
    End Sub

    Private Sub frmExtractorFacturas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter is turned into Tab so the user can move through the fields with the keyboard.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub


    ''' <summary>
    ''' Has the same request, naming and copy logic as obtener_archivos_konesh; it is called only
    ''' for the PDF of CFD records.
    ''' </summary>
    Function obtener_archivos_konesh_CFD(ByVal rfc As String, ByVal strletrafolio As String, ByVal intFolio As Integer, ByVal Tipo As String, ByVal Cancelado As String)

        Dim URL As String = System.Configuration.ConfigurationManager.AppSettings("PortalDocumentos") & "/CFDPortalWs/getDocumento?rfcemisor={0}&serie={1}&folio={2}&tipo={3}"

        Dim strSolicitud As String = String.Format(URL, rfc, strletrafolio, intFolio, UCase(Tipo))
        Dim SolicitudReq As HttpWebRequest = DirectCast(WebRequest.Create(strSolicitud), HttpWebRequest)
        SolicitudReq.Method = "GET"
        SolicitudReq.Timeout = 3600000

        Using RespAdjunto As HttpWebResponse = DirectCast(SolicitudReq.GetResponse(), HttpWebResponse)
            Using StreamAdjunto As Stream = RespAdjunto.GetResponseStream()
                Using fstref As New FileStream("C:\GalnodorSystem\Temporales\XEE010101EE5\KONESH\" & UCase(Tipo) & "\ " & rfc & "-" & strletrafolio & "-" & intFolio & IIf(Cancelado = 1, " __CANCELADO", "") & "." & LCase(Tipo), FileMode.Create)
                    Dim buffer As Byte() = New Byte(0) {255}
                    Dim bytesLeidos As Integer = StreamAdjunto.Read(buffer, 0, buffer.Length)
                    If bytesLeidos <= 0 Then
                        ' As in the CFDI version, False here leaves an empty file created under
                        ' the expected name.
                        Return False
                    End If

                    While bytesLeidos > 0
                        fstref.Write(buffer, 0, bytesLeidos)
                        bytesLeidos = StreamAdjunto.Read(buffer, 0, buffer.Length)
                    End While

                    Return True
                End Using
            End Using
        End Using
    End Function

End Class
