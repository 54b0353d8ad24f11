' Lists a station's credit invoices from the web service in a grid with a tick column, then queues
' e-mails for the ticked "Emitida" rows or prints them one by one. Printing runs on
' BackgroundWorker4, which sets the shared fields RFCEmpresa, LetraFolio and NoFactura for each
' row and has the form's thread run ImprimirDirectoCredito. That method calls TablaFacturaImp,
' which fills the report table and also sets Salir and CFDI, and then reads those two flags to set
' up the viewer. The same form also manages a rentas grid, where each line is worked out backwards
' from a total that includes IVA, and it reacts to the events of CtrDatos1 and of the other page
' controls.
Imports DalmeVel.wsFactura
Imports RG.Functions
Imports RG.Controls
Imports RG.Reports
Partial Public Class frmFacturasE
    Inherits RG.Controls.frmPlantilla

    Private Sub buscar_facturas()
        ' Any earlier grid layout is dropped first, so the tick column added below is always
        ' column 0 and the bound columns follow it.
        dgListaFacturaCreditos.Columns.Clear()
        ' The folio range, then the date range, are checked before the service is called. For
        ' example, initial folio 10 and final folio 5 stops here with a message and puts the focus
        ' on the initial folio.
        If Not IsNumeric(txtFolio_inicial.Text) Then
            Mensaje("Folio inicial no es numerico")
            txtFolio_inicial.Focus()
            Exit Sub
        End If
        If Not IsNumeric(txtFolio_final.Text) Then
            Mensaje("Folio final no es numerico")
            txtFolio_final.Focus()
            Exit Sub
        End If
        If CInt(txtFolio_inicial.Text) > CInt(txtFolio_final.Text) Then
            Mensaje("Folio inicial no puede ser superior al folio final")
            txtFolio_inicial.Focus()
            Exit Sub
        End If
        If dtFecha_inicial.Value > dtFecha_final.Value Then
            Mensaje("Fecha inicial no puede ser mayor a la fecha final")
            Exit Sub
        End If

        Dim facturas As wsFactura.FacturaEnc()
        facturas = ws.ListaFacturaCreditos(CStr(cboEstacion.SelectedValue),
                                           dtFecha_inicial.Value,
                                           dtFecha_final.Value,
                                           CInt(txtFolio_inicial.Text),
                                           CInt(txtFolio_final.Text),
                                           txtSerie.Text,
                                           txtEnviosRFC.Text)
        If facturas.Length = 0 Then
            Mensaje("No se encontraron resultado(s)")
            btnSeleccionaTodos.Enabled = False
            btnPrintAll.Enabled = False
            hay_seleccionados = 0
            seleccionados = False
            btnSeleccionaTodos.Text = "Seleccionar Todos"
            Exit Sub
        End If
        btnSeleccionaTodos.Enabled = True
        btnPrintAll.Enabled = True
        Dim dtFacturas As New DataTable
        Dim chk As New DataGridViewCheckBoxColumn
        dgListaFacturaCreditos.Columns.Add(chk)

        ' The names of these columns are the keys that sending and printing later use to read the
        ' cells ("Emisor", "L", "Folio", "Correo", "Estatus"), so renaming one breaks those
        ' lookups.
        dtFacturas.Columns.Add("Emisor")
        dtFacturas.Columns.Add("L")
        dtFacturas.Columns.Add("Folio")
        dtFacturas.Columns.Add("Fecha")
        dtFacturas.Columns.Add("RFC_Cliente")
        dtFacturas.Columns.Add("Cliente")
        dtFacturas.Columns.Add("Total")
        dtFacturas.Columns.Add("Correo")
        dtFacturas.Columns.Add("Estatus")
        dtFacturas.Columns.Add("Cliente_UG")

        Dim dRow As DataRow
        For Each f As FacturaEnc In facturas
            dRow = dtFacturas.NewRow
            dRow(0) = f.RFCEmpresa
            dRow(1) = f.LetraFolio
            dRow(2) = f.NoFactura
            dRow(3) = f.FechaEmision
            dRow(4) = f.RFC
            dRow(5) = f.NombreFiscal
            ' Total is stored as text already formatted to two decimals, so the grid shows it as
            ' given and does not format it again.
            dRow(6) = FormatNumber(f.Total, 2)
            ' The customer's mail address is taken from the Direccion field, and
            ' enviar_facturascredito reads it back from the "Correo" column.
            dRow(7) = f.Direccion
            ' The status is kept as text. Sending and printing act only on rows whose text is
            ' exactly "Emitida", so the mapping in Estatus decides which rows can be processed.
            dRow(8) = Estatus(f.Estatus)
            ' A ClienteUnico of zero or less is shown as "No Aplica" instead of the number.
            If f.ClienteUnico > 0 Then
                dRow(9) = f.ClienteUnico
            Else
                dRow(9) = "No Aplica"
            End If
            dtFacturas.Rows.Add(dRow)
        Next
        dgListaFacturaCreditos.DataSource = dtFacturas

        ' Every column is made read-only here; column 0 is opened again after the loop, so the
        ' tick is the only cell a user can change.
        For Each c As DataGridViewColumn In dgListaFacturaCreditos.Columns
            c.ReadOnly = True
            If c.Name = "Emisor" Then
                c.Visible = False
            End If
            ' c.Index = 0 matches the unbound tick column, which has no name of its own.
            If c.Name = "Cliente" Or c.Name = "Folio" Or c.Name = "Fecha" Or c.Name = "RFC_Cliente" Or c.Name = "Cliente_UG" Or c.Name = "Total" Or c.Index = 0 Or c.Name = "L" Or c.Name = "Estatus" Or c.Name = "Correo" Then
                c.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End If
            If c.Name = "Total" Then
                c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End If
        Next
        ' This must come after the loop above, because the loop also set this column to read-only.
        dgListaFacturaCreditos.Columns(0).ReadOnly = False
    End Sub

    ''' <summary>
    ''' Service status codes 1 and 5 both map to "Emitida", 8 to "En Revision", 9 to "Cancelada" and
    ''' 2 to "Error Timbre"; any other code becomes "No Definido" and is never sent or printed.
    ''' </summary>
    Public Function Estatus(ByVal value As Integer) As String
        Select Case value
            Case 1
                Return "Emitida"
            Case 5
                Return "Emitida"
            Case 8
                Return "En Revision"
            Case 9
                Return "Cancelada"
            Case 2
                Return "Error Timbre"
            Case Else
                Return "No Definido"
        End Select
    End Function

    ''' <summary>
    ''' Queues e-mails for each ticked "Emitida" row: one to the CC address when txtCC has text, and
    ''' one to the customer's "Correo" address only when the user confirms the prompt.
    ''' </summary>
    Private Sub enviar_facturascredito()
        If dgListaFacturaCreditos.Rows.Count = 0 Then
            Mensaje("No hay facturas por enviar!")
            Exit Sub
        End If
        hay_seleccionados = 0
        Dim bandera As Boolean = False
        Dim seCorreoCliente As Boolean = False
        Dim seCorreoCC As Boolean = False
        Dim Mensaje1 As String = ""
        ' The answer is asked once before the loop and applies to every row.
        If MessageBox.Show("¿Desea enviar las facturas a los clientes?", "Mensaje", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            bandera = True
        End If
        For Each f As DataGridViewRow In dgListaFacturaCreditos.Rows
            ' A ticked row whose status is not "Emitida" is skipped and is not counted.
            If f.Cells(0).Value = True And f.Cells("Estatus").Value = "Emitida" Then

                hay_seleccionados += 1
                If txtCC.Text <> "" Then
                    ' The CC copy is queued for every qualifying row, whether or not the customer
                    ' mailing was confirmed.
                    ws.AgregarEnvio(CStr(f.Cells("L").Value), CInt(f.Cells("Folio").Value), txtCC.Text, CStr(f.Cells("Emisor").Value))
                    seCorreoCC = True
                Else
                    seCorreoCC = False
                End If
                If bandera Then
                    ws.AgregarEnvio(CStr(f.Cells("L").Value), CInt(f.Cells("Folio").Value), CStr(f.Cells("Correo").Value), CStr(f.Cells("Emisor").Value))
                    seCorreoCliente = True
                Else
                    seCorreoCliente = False
                End If

            End If
        Next
        ' The count covers qualifying rows even when nothing was queued for them, as when the user
        ' answers No and txtCC is empty.
        If hay_seleccionados = 0 Then
            Mensaje("No hay facturas seleccionadas!")
            Exit Sub
        End If
        ' Both flags depend only on the confirmation and on txtCC, because those do not change
        ' inside the loop, so the message reflects those two choices.
        If seCorreoCliente Then Mensaje1 += ControlChars.CrLf + " Correo enviados a Clientes "
        If seCorreoCC Then Mensaje1 += ControlChars.CrLf + " Correo enviados a " + txtCC.Text
        Mensaje(Mensaje1 + ControlChars.CrLf + CStr(hay_seleccionados) + " Facturas en proceso de envió")

    End Sub

    ''' <summary>
    ''' Counts the printable rows, resets the shared counters the worker and the pop-up use, starts
    ''' BackgroundWorker4, and then shows the progress pop-up until the worker closes it.
    ''' </summary>
    Private Sub ImprimirTodas()
        If dgListaFacturaCreditos.Rows.Count = 0 Then
            Mensaje("No hay facturas por enviar!")
            Exit Sub
        End If

        ' The count is done again here and does not reuse the value left by btnSeleccionaTodos,
        ' because that value also counts rows that are not "Emitida".
        hay_seleccionados = 0
        For Each f As DataGridViewRow In dgListaFacturaCreditos.Rows
            If f.Cells(0).Value = True And f.Cells("Estatus").Value = "Emitida" Then
                hay_seleccionados += 1
            End If
        Next
        If hay_seleccionados = 0 Then
            Mensaje("No hay facturas seleccionadas! (O puede ser que la(s) factura(s) no exten Emitida(s), Revise el estatus!)")
            Exit Sub
        End If
        frmImp = New frmPopUpImpresion
        ' The pop-up is told the total in advance so it can show processed against expected.
        frmImp.Totales = hay_seleccionados
        ' These counters are written by the worker and copied to the pop-up in ProgressChanged, so
        ' they must be zero before RunWorkerAsync starts.
        procesadas = 0
        correctas = 0
        Errores = 0
        TextoFactura = ""
        BackgroundWorker4.RunWorkerAsync()
        ' The result is OK when BackgroundWorker4_RunWorkerCompleted calls frmImp.Cerrar after the
        ' last row.
        If ModShared.MostrarPopUp(frmImp, True) = Windows.Forms.DialogResult.OK Then
            Mensaje("Se procesaron todas las facturas")
        End If
        ModShared.fondo.Dispose()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. For each ticked "Emitida" row it loads the shared invoice fields,
    ''' reports progress, prints through the form's thread, counts the result and reports again.
    ''' </summary>
    Private Sub BackgroundWorker4_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker4.DoWork
        For Each f As DataGridViewRow In dgListaFacturaCreditos.Rows
            If f.Cells(0).Value = True And f.Cells("Estatus").Value = "Emitida" Then
                ' These shared fields are the only input ImprimirDirectoCredito reads, so they
                ' must be set before the Invoke below.
                RFCEmpresa = CStr(f.Cells("Emisor").Value)
                LetraFolio = CStr(f.Cells("L").Value)
                NoFactura = CInt(f.Cells("Folio").Value)
                TextoFactura = LetraFolio + "-" + CStr(NoFactura)
                procesadas += 1
                ' The percentage value is not used; ProgressChanged only copies the shared
                ' counters and TextoFactura to the pop-up, so each invoice refreshes the pop-up
                ' once before it is printed and once after.
                BackgroundWorker4.ReportProgress(20)
                If f.Cells("Estatus").Value = "Emitida" Then
                    ' The viewer is a window, so it is made and started on the form's own thread.
                    If CInt(Me.Invoke(New Func(Of Integer)(AddressOf ImprimirDirectoCredito))) = 0 Then
                        ' ImprimirDirectoCredito returns 0 on success and 1 on failure, so these
                        ' counters split the processed invoices into successes and errors.
                        correctas += 1
                    Else
                        Errores += 1
                    End If

                Else
                    Errores += 1
                End If
                BackgroundWorker4.ReportProgress(20)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs on the form's thread, so it can safely write to the pop-up's properties.
    ''' </summary>
    Private Sub BackgroundWorker4_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker4.ProgressChanged
        frmImp.Procesadas = procesadas
        frmImp.Correctas = correctas
        frmImp.Errores = Errores
        frmImp.Factura = TextoFactura
    End Sub

    Private Sub BackgroundWorker4_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker4.RunWorkerCompleted
        frmImp.Cerrar()
    End Sub

    ''' <summary>
    ''' Prints the invoice named by the shared fields NoFactura, LetraFolio and RFCEmpresa and
    ''' returns 0 on success or 1 on failure. Any exception is written to the log and returned as 1,
    ''' so callers never see it.
    ''' </summary>
    Public Function ImprimirDirectoCredito() As Integer
        Try
            ' A new PrinterSettings starts with the system's default printer, and its name is
            ' handed to the viewer.
            Dim Impresora As New System.Drawing.Printing.PrinterSettings
            Dim Nombre As String = Impresora.PrinterName

            Dim pagina As New Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)
            Dim Datos As New DataTable
            ' This call must come before the viewer is set up, because TablaFacturaImp sets the
            ' CFDI flag used for the report choice and the Salir flag checked below.
            Datos = TablaFacturaImp(NoFactura, LetraFolio, RFCEmpresa)
            frmReporte = New RG.Reports.frmViewer
            With frmReporte
                ' The report file is chosen from the CFDI flag that the last service record set.
                If Not CFDI Then .PathReporte = PathReportes & "rptFactura.rdlc" Else .PathReporte = PathReportes & "rptFacturaCFDICredito.rdlc"
                .Maximizado = True
                .Tipo_Consulta = 2
                .Impresora = Nombre
                .Datos = Datos
                ' Salir is true when the service would not issue the invoice; returning here
                ' avoids starting the viewer with an empty table and counts as a failure.
                If Salir Then Return 1
                .Iniciar(pagina)
            End With
            Return 0
        Catch ex As Exception
            FLogs.Escribe(ex.Message, 0)
            Return 1
        End Try
    End Function

    ''' <summary>
    ''' Builds the "dsFactura" table the report reads, with one row per record from
    ''' ObtieneDatosFacturaImp. Each record carries the header fields and one detail line, so the
    ''' header values repeat on every row.
    ''' </summary>
    Private Function TablaFacturaImp(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As DataTable
        Dim tabla As New DataTable
        tabla.TableName = "dsFactura"
        With tabla
            .Columns.Add("NoFactura")
            .Columns.Add("LetraFolio")
            .Columns.Add("NoEmpresa")
            .Columns.Add("NomEmpresa")
            .Columns.Add("DirEmpresa")
            .Columns.Add("CiudadEmpresa")
            .Columns.Add("CPEmpresa")
            .Columns.Add("RFCEmpresa")
            .Columns.Add("NoEstacion")
            .Columns.Add("NomEstacion")
            .Columns.Add("SIICEstacion")
            .Columns.Add("DirEstacion")
            .Columns.Add("CiudadEstacion")
            .Columns.Add("CPEstacion")
            .Columns.Add("NomCliente")
            .Columns.Add("RFCCliente")
            .Columns.Add("DirCliente")
            .Columns.Add("CiudadCliente")
            .Columns.Add("CPCliente")
            .Columns.Add("IVA")
            .Columns.Add("FacMontoIVA")
            .Columns.Add("FacSubtotal")
            .Columns.Add("FacTotal")
            .Columns.Add("FacTotalLetra")
            .Columns.Add("FacObservaciones")
            .Columns.Add("FacTipoPago")
            .Columns.Add("FacCtaPago")
            .Columns.Add("FacSello")
            .Columns.Add("FacCadena")
            .Columns.Add("FacYearAprobacion")
            .Columns.Add("FacNoAprobacion")
            .Columns.Add("FacNoCertificado")
            .Columns.Add("FacFechaEmision")
            .Columns.Add("DetPartida")
            .Columns.Add("DetUnidad")
            .Columns.Add("DetCantidad")
            .Columns.Add("DetPrecio")
            .Columns.Add("DetMontoIVA")
            .Columns.Add("DetSubtotal")
            .Columns.Add("DetTotal")
            .Columns.Add("DetDescripcion")
            .Columns.Add("FolioFiscalSAT")
            .Columns.Add("CertificadoSAT")
            .Columns.Add("FechaCertificadoSAT")
            .Columns.Add("FechaEmisionSAT")
            .Columns.Add("SelloSAT")
            .Columns.Add("ENC_IEPS")
            .Columns.Add("DET_IEPS_TASA")
            .Columns.Add("DET_IEPS_VALOR")
            Dim coll As New DataColumn
            ' The QR code column is typed as a byte array so the report can use the image bytes
            ' directly; the other columns are untyped.
            coll = New Global.System.Data.DataColumn("CODIGOQR", GetType(Byte()))
            .Columns.Add(coll)
            .Columns.Add("lngCliente")
        End With
        ' Data is fetched only when EmiteFactura returns True; otherwise the table comes back
        ' empty and Salir tells the caller to stop.
        If ws.EmiteFactura(Factura, LetraFolio, RFCEmpresa) Then
            Dim regsEnc As wsFactura.FacturaIMP() = ws.ObtieneDatosFacturaImp(Factura, LetraFolio, RFCEmpresa)
            Dim dRow As DataRow
            ' Salir is cleared only on this path, so a failure flag from an earlier invoice does
            ' not carry over to this one.
            Salir = False
            For Each r As wsFactura.FacturaIMP In regsEnc
                dRow = tabla.NewRow
                With r
                    dRow("NoFactura") = .NoFactura
                    dRow("LetraFolio") = .LetraFolio
                    dRow("NoEmpresa") = .NoEmpresa
                    dRow("NomEmpresa") = .NombreEmpresa
                    dRow("DirEmpresa") = .DireccionEmpresa
                    dRow("CiudadEmpresa") = .CiudadEmpresa
                    dRow("CPEmpresa") = .CPEmpresa
                    dRow("RFCEmpresa") = .RFCEmpresa

                    dRow("NoEstacion") = .NoEstacion
                    dRow("NomEstacion") = .NombreEstacion
                    dRow("SIICEstacion") = .ClaveSIIC
                    dRow("DirEstacion") = .DireccionEstacion
                    dRow("CiudadEstacion") = .CiudadEstacion
                    dRow("CPEstacion") = .CPEstacion

                    dRow("NomCliente") = .NombreFiscal
                    dRow("RFCCliente") = .RFC
                    dRow("DirCliente") = .Direccion
                    dRow("CiudadCliente") = .CiudadCliente
                    dRow("CPCliente") = .CPCliente
                    dRow("IVA") = .IVA

                    dRow("FacMontoIVA") = .MontoIVA
                    dRow("FacSubtotal") = .Subtotal
                    dRow("FacTotal") = .Total
                    dRow("FacTotalLetra") = .TotalLetra
                    dRow("FacObservaciones") = .Observaciones

                    dRow("FacTipoPago") = .TipoPago
                    dRow("FacCtaPago") = .CuentaPago
                    dRow("FacSello") = .Sello
                    dRow("FacCadena") = .Cadena
                    dRow("FacYearAprobacion") = .YearAprobacion
                    dRow("FacNoAprobacion") = .NoAprobacion
                    dRow("FacNoCertificado") = .Certificado
                    dRow("FacFechaEmision") = .FechaEmision

                    dRow("DetPartida") = .Partida
                    dRow("DetUnidad") = .Unidad
                    dRow("DetCantidad") = .Cantidad
                    dRow("DetPrecio") = .PrecioU
                    dRow("DetMontoIVA") = .DetMontoIVA
                    dRow("DetSubtotal") = .DetSubtotal
                    dRow("DetTotal") = .DetTotal
                    dRow("DetDescripcion") = .Descripcion

                    dRow("FolioFiscalSAT") = .FolioFiscalSAT
                    dRow("CertificadoSAT") = .CertificadoSAT
                    dRow("FechaCertificadoSAT") = .FechaCertificadoSAT
                    dRow("FechaEmisionSAT") = .FechaEmisionSAT
                    dRow("SelloSAT") = .SelloSAT
                    dRow("CODIGOQR") = .CodigoQR
                    dRow("lngCliente") = .lngCliente
                    dRow("ENC_IEPS") = .ENC_IEPS
                    dRow("DET_IEPS_TASA") = .DET_IEPS_TASA
                    dRow("DET_IEPS_VALOR") = .DET_IEPS_VALOR

                    ' CFDI and TIPOFACTURA are overwritten on each row, so the last record decides
                    ' them. If there are no records, they keep the values from the previous
                    ' invoice.
                    CFDI = (.CFDI <> 0)
                    TIPOFACTURA = .Tipo
                End With
                tabla.Rows.Add(dRow)
            Next
        Else
            Salir = True
        End If
        Return tabla
    End Function


    Private Sub btnPrintAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintAll.Click
        ImprimirTodas()
    End Sub




    ''' <summary>
    ''' Starts a new rentas capture only when CtrDatos1 has a company with an RFC. It swaps the
    ''' toolbar buttons, clears the capture and records the company whose IVA the grid uses.
    ''' </summary>
    Private Sub EstadoNuevo3()
        If CtrDatos1.Empresa.RFCEmpresa <> "" Then
            QuitarBotones()
            AgregarBoton("Cancelar", My.Resources.close, Nothing)
            AgregarBoton("Guardar e Imprimir", My.Resources.print_diskette, Nothing)
            AgregarBoton("Guardar", My.Resources.diskette, Nothing)

            ' The rentas grid stays disabled until CtrDatos1 raises Busqueda_Correcta, so no line
            ' can be entered before a customer is found.
            dgrentas.Enabled = False
            CtrDatos1.Habilita()
            Limpiar3()
            Empresa_Actual = CtrDatos1.Empresa
        Else
            Mensaje("No Seleccionaste una Estacion Valida por favor Valida tu Seleccion")
        End If
    End Sub

    ''' <summary>
    ''' Address 0 supplies the default payment type and account; DireccionSeleccionada replaces them
    ''' when another address is picked.
    ''' </summary>
    Private Sub CtrDatos1_Busqueda_Correcta() Handles CtrDatos1.Busqueda_Correcta
        txtTipo_Rentas.Text = CtrDatos1.TipoPago(0)
        txtCuenta_Renta.Text = CtrDatos1.CuentaPago(0)
        dgrentas.Enabled = True
        clientecredito_actual = CtrDatos1.ClienteCredito
        cliente_actual = CtrDatos1.Cliente
    End Sub

    Private Sub CtrDatos1_Busqueda_Permitida() Handles CtrDatos1.Busqueda_Permitida
        Empresa_Actual = CtrDatos1.Empresa
        EstadoNuevo3()
    End Sub

    Private Sub CtrDatos1_Error_Datos(ByVal Mensaje1 As String) Handles CtrDatos1.Error_Datos
        Mensaje(Mensaje1)
    End Sub

    Private Sub CtrDatos1_DireccionSeleccionada(ByVal ID As Integer) Handles CtrDatos1.DireccionSeleccionada
        txtTipo_Rentas.Text = CtrDatos1.TipoPago(ID)
        txtCuenta_Renta.Text = CtrDatos1.CuentaPago(ID)
    End Sub

    ''' <summary>
    ''' Clears the rentas capture, including the shared invoice fields that ImprimirDirectoCredito
    ''' reads.
    ''' </summary>
    Private Sub Limpiar3()
        Dim Datos As DataTable = New DataTable
        Transacciones.Clear()
        dgrentas.Rows.Clear()
        NoFactura = 0
        LetraFolio = ""
        RFCEmpresa = ""
        ' Label19 shows the capture total, so it is reset to "0.00" together with the rows.
        Label19.Text = "0.00"
        PrecioProd1 = Nothing
        CtrDatos1.Limpiar()
        txtTipo_Rentas.Clear()
        txtCuenta_Renta.Clear()
    End Sub
    Private Sub EstadoInicio3()
        TabControl1.SelectedIndex = 2
        QuitarBotones()
        CtrDatos1.Deshabilita()
        dgrentas.Enabled = False
    End Sub

    ''' <summary>
    ''' An empty IVA cell marks a line that is being edited for the first time. Such a line gets the
    ''' current date if it has none, the unit "Servicio" and the IVA rate of Empresa_Actual, so
    ''' Empresa_Actual must already be set.
    ''' </summary>
    Private Sub dgrentas_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgrentas.CellBeginEdit
        With dgrentas
            If CStr(.Rows(e.RowIndex).Cells("colIVA_Rentas").Value) = "" Then

                If CStr(.Rows(e.RowIndex).Cells("colFecha_Rentas").Value) = "" Then
                    ' The date is stored as text in "yyyy-MM-dd HH:mm:ss" form.
                    .Rows(e.RowIndex).Cells("colFecha_Rentas").Value = Format(Now, "yyyy-MM-dd HH:mm:ss")
                End If

                .Rows(e.RowIndex).Cells("colUnidad_Rentas").Value = "Servicio"
                .Rows(e.RowIndex).Cells("colIVA_Rentas").Value = Empresa_Actual.IVA

            End If
        End With
    End Sub
    ''' <summary>
    ''' A click on the date cell opens the date label 200 pixels above the mouse pointer.
    ''' </summary>
    Private Sub dgrentas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrentas.CellContentClick
        If dgrentas.Columns(e.ColumnIndex).Name = "colFecha_Rentas" Then
            Dim UbicacionX As Integer = MousePosition.X
            Dim UbicacionY As New System.Drawing.Point(UbicacionX, (MousePosition.Y - 200))

            MuestraEtiqueta_rentas(UbicacionY, e.ColumnIndex, e.RowIndex)
        End If
        Exit Sub
    End Sub
    Private Sub dgrentas_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrentas.CellEndEdit

        Try
            With dgrentas
                ' Only changes to the quantity or the total trigger the calculation, and the total
                ' is taken to include IVA.
                If .Columns(e.ColumnIndex).Name = "colCantidad_Rentas" Or .Columns(e.ColumnIndex).Name = "colTotal_Rentas" Then
                    With .Rows(e.RowIndex)
                        Try
                            ' Empty cells become 0 before the arithmetic; if this comparison
                            ' throws, the error is ignored and the cell is left as it was.
                            If .Cells("colTotal_Rentas").Value = "" Then .Cells("colTotal_Rentas").Value = 0
                        Catch ex As Exception

                        End Try

                        Try
                            If .Cells("colCantidad_Rentas").Value = "" Then .Cells("colCantidad_Rentas").Value = 0
                        Catch ex As Exception

                        End Try

                        ' The line is worked out backwards from the total. For example, a total of
                        ' 116 with IVA 0.16 gives a subtotal of 100 and an IVA amount of 16, and a
                        ' quantity of 2 then gives a unit price of 50.
                        .Cells("colSubtotal_Rentas").Value = .Cells("colTotal_Rentas").Value / (1 + Empresa_Actual.IVA)
                        .Cells("colMontoIVA_Rentas").Value = .Cells("colTotal_Rentas").Value - .Cells("colSubtotal_Rentas").Value
                        .Cells("colPrecio_Rentas").Value = .Cells("colSubtotal_Rentas").Value / .Cells("colCantidad_Rentas").Value
                        'calcula costos linea
                    End With
                    ' Any error from these steps goes to the outer Catch and is ignored, so the
                    ' line and the totals stay as they were.
                    SumaTotales_Rentas()
                    'calcula totales
                End If

            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The stations this user may see, as ID / NOMBRE for the station combos.
    ''' </summary>
    Function Estaciones() As DataTable
        ' The ID column gets NoEstacion and NOMBRE gets NombreEstacion for each station the
        ' service returns for usuario_session.
        Dim dtbEstaciones As New DataTable
        dtbEstaciones.Columns.Add("ID")
        dtbEstaciones.Columns.Add("NOMBRE")
        For Each estacion As wsFactura.Estacion In ws.ListaEstaciones_Desktop(usuario_session)
            Dim row As DataRow = dtbEstaciones.NewRow()
            row.Item("ID") = estacion.NoEstacion
            row.Item("NOMBRE") = estacion.NombreEstacion
            dtbEstaciones.Rows.Add(row)
        Next
        Return dtbEstaciones
    End Function

    ''' <summary>
    ''' The check of the Envios search that buscar_facturas leaves out: a station of the list must
    ''' be chosen (a name typed in the combo that is not in the list gives none).
    ''' </summary>
    Private Function ValidaDatosInicio() As Boolean
        If cboEstacion.SelectedValue Is Nothing Then
            Mensaje("Seleccione una estacion de la lista")
            cboEstacion.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Puts the Envios page back in its starting state: toolbar buttons, an empty grid, both dates
    ''' set to today, empty filters, and the selection buttons and counters reset as buscar_facturas
    ''' does on an empty result.
    ''' </summary>
    Private Sub EstadoInicioEnvios()
        QuitarBotones()
        AgregarBoton("Procesar")
        AgregarBoton("Limpiar")
        AgregarBoton("Enviar")
        AgregarBoton("Extractor")
        TabControl1.SelectedIndex = 0
        ' The data source is released before the columns are cleared, so the grid cannot rebuild
        ' the bound columns.
        dgListaFacturaCreditos.DataSource = Nothing
        dgListaFacturaCreditos.Columns.Clear()
        dtFecha_inicial.Value = Today
        dtFecha_final.Value = Today
        txtFolio_inicial.Clear()
        txtFolio_final.Clear()
        txtSerie.Clear()
        txtEnviosRFC.Clear()
        txtCC.Clear()
        btnSeleccionaTodos.Enabled = False
        btnPrintAll.Enabled = False
        btnSeleccionaTodos.Text = "Seleccionar Todos"
        hay_seleccionados = 0
        seleccionados = False
    End Sub

    ''' <summary>
    ''' Ticks every listed invoice, or unticks them all when this button ticked them.
    ''' </summary>
    Private Sub btnSeleccionaTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeleccionaTodos.Click
        ' The button toggles between ticking and unticking, and the text set below tells the user
        ' which action is next.
        seleccionados = Not seleccionados
        For Each f As DataGridViewRow In dgListaFacturaCreditos.Rows
            f.Cells(0).Value = seleccionados
        Next
        If seleccionados Then
            ' This count includes rows of any status; ImprimirTodas and enviar_facturascredito
            ' count again and use only the "Emitida" ones.
            hay_seleccionados = dgListaFacturaCreditos.Rows.Count
            btnSeleccionaTodos.Text = "Quitar Seleccion"
        Else
            hay_seleccionados = 0
            btnSeleccionaTodos.Text = "Seleccionar Todos"
        End If
    End Sub

    ''' <summary>
    ''' Enter on the station passes to the next field, the initial date.
    ''' </summary>
    Private Sub cboEstacion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboEstacion.KeyDown
        If e.KeyCode = Keys.Enter Then Me.SelectNextControl(cboEstacion, True, True, True, True)
    End Sub

    ''' <summary>
    ''' The listed invoices are those of the station searched: when another station of the list is
    ''' chosen the same search is made for it. Nothing is searched while the list is empty (as when
    ''' the combo is filled at start).
    ''' </summary>
    Private Sub cboEstacion_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEstacion.SelectedValueChanged
        ' A grid with rows means a search has already been done, so the same filters are applied
        ' to the new station.
        If dgListaFacturaCreditos.Rows.Count > 0 AndAlso cboEstacion.SelectedValue IsNot Nothing Then
            buscar_facturas()
        End If
    End Sub

    Private Sub UsrCapturaVales1_Mensaje(ByVal msg As String) Handles UsrCapturaVales1.Mensaje
        Mensaje(msg)
    End Sub

    ''' <summary>
    ''' Prints the invoice the Fac Creditos page has just made, as the Envios page prints.
    ''' </summary>
    Private Sub CtrFacturacionCreditos2_Imprimir_factura(ByVal RFC As String, ByVal Letrafolio As String, ByVal NoFacturas As Integer) Handles CtrFacturacionCreditos2.Imprimir_factura
        ' The shared fields must be set before ImprimirDirectoCredito, which reads nothing else.
        ' Me.LetraFolio is needed because the parameter has the same name as the field.
        RFCEmpresa = RFC
        Me.LetraFolio = Letrafolio
        NoFactura = NoFacturas
        ' The call runs on the form's thread, so no Invoke is needed, and any failure is reported
        ' with the invoice's series and number.
        If ImprimirDirectoCredito() <> 0 Then Mensaje("No se pudo imprimir la factura " & Letrafolio & "-" & CStr(NoFacturas))
    End Sub
End Class
