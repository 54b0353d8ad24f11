' Displays a station's collections for one date and shift in a grid, and opens the dialog that
' breaks down or captures the collection for the clicked cell. cargar_colectas finds the station's
' server credentials, lists its liquidation folios, binds the collections returned by the wsCre
' service, and then calls recorrer_grid to colour the totals row. The cell-click handler and the
' dialogs it opens share state through the global Variables module, so each branch fills those
' fields before it calls ShowDialog and reloads the grid afterwards. Two buttons hand off to a
' transfer form and write placeholder collections, and a label click prints a summary report.
Option Explicit On

Imports RG.Functions
Imports System.Data
Imports RG.Controls
Imports RG.Reports
Imports Tools

Public Class usrColectas
    ''' <summary>
    ''' Viewer for the summary report; lblConsulta_Click replaces it with a new instance on each
    ''' click.
    ''' </summary>
    Private WithEvents frmReporte As New frmViewer
    ''' <summary>
    ''' Server list from wsService; each lookup reloads it, then scans it to find the row of the
    ''' selected station.
    ''' </summary>
    Dim Nombre_Servidores() As DalmeVel.wsSD.Servidor
    ''' <summary>
    ''' Ip, Contrasena and UserName hold the credentials of the last matching server row, and are
    ''' reset to empty before every lookup.
    ''' </summary>
    Dim Ip As String = ""
    Dim Contrasena As String = ""
    Dim UserName As String = ""
    Dim accion As Integer = 0

    ''' <summary>
    ''' Entry point for the host; it only resets the shift list and labels.
    ''' </summary>
    Public Sub inicio()
        Me.limpiar()
    End Sub
    ''' <summary>
    ''' Metodo para cargar las colectas.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub cargar_colectas()
        ' Any failure while loading, including a missing named column, ends in a message box with
        ' the grid left as far as it got.
        Try
            ' Cleared here so a load that exits early leaves the end-of-shift lock off;
            ' recorrer_grid sets it again after a successful bind.
            Variables.existe_fin_turno = 0
            lblConsulta.Text = UCase(Variables.tipo_colecta)
            Variables.suma_colectas = 0
            Dim intTurno As Integer = 0
            Variables.nofolios_liquidacioncolecta = 0
            Variables.folios_liquidacioncolecta = ""
            Variables.datfechainicial_Desglosecolecta = ""
            Dim dtColectas As New DataTable
            Dim intcont As Integer = 3
            Dim a_seguir As Boolean = False
            ' Mono's grid paints from the column it was scrolled to (its field first_col_index, which
            ' neither HorizontalScrollingOffset nor FirstDisplayedScrollingColumnIndex moves), so an empty
            ' result after a sideways scroll would paint columns that are gone. .NET has no such field.
            GetType(DataGridView).GetField("first_col_index", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.SetValue(dgcolectas, 0)
            dgcolectas.DataSource = Nothing
            If cboTurno.Text = "TODOS" Then
                intTurno = 0
            End If
            If cboTurno.Text = "TURNO 1" Then
                intTurno = 1
            End If
            If cboTurno.Text = "TURNO 2" Then
                intTurno = 2
            End If
            If cboTurno.Text = "TURNO 3" Then
                intTurno = 3
            End If
            If cboTurno.Text = "TURNO 4" Then
                intTurno = 4
            End If

            lblFolios.Text = "Folios Liquidación: "


            Nombre_Servidores = Variables.wsService.ObtenerServidores
            ' Noes keeps the unpadded code for the prefix step below, while
            ' strEstacion_Desglosecolecta is rewritten in the loop and keeps the rewritten value
            ' afterwards.
            Variables.strEstacion_Desglosecolecta = CType(cboEstacionesColectas.SelectedValue, String)
            Variables.Noes = Variables.strEstacion_Desglosecolecta
            Me.Ip = ""
            Me.Contrasena = ""
            Me.UserName = ""

            For Each objFilas As DalmeVel.wsSD.Servidor In Nombre_Servidores
                ' Codes 410 and 577 get a leading zero, so "410" is compared as "ES0410". Because
                ' the check runs on every pass, it only fires on the first pass and later passes
                ' see "0410".
                If Variables.strEstacion_Desglosecolecta = "410" Or Variables.strEstacion_Desglosecolecta = "577" Then
                    Variables.strEstacion_Desglosecolecta = "0" & Variables.Noes
                End If

                ' "3583" becomes "35831" once; after that the value no longer equals "3583", so
                ' later passes leave it alone.
                If Variables.strEstacion_Desglosecolecta = "3583" Then
                    Variables.strEstacion_Desglosecolecta = Variables.strEstacion_Desglosecolecta + "1"
                End If

                ' Case-insensitive match against the server's station name, for example "ES35831".
                ' If several rows match, the last one wins.
                If UCase("ES" & Variables.strEstacion_Desglosecolecta) = UCase(objFilas.Estacion) Then
                    Me.Ip = objFilas.IP
                    Me.Contrasena = objFilas.Password
                    Me.UserName = objFilas.Usuario
                End If
            Next

            ' With no matching server, no folios are fetched and the label keeps only its caption.
            If Me.Ip <> "" Then
                ' The date goes as a zero-padded text, so month 3 and day 7 are sent as "03" and
                ' "07" after the year.
                Variables.lista_Folios = Variables.wsCre.Folios_Liquidaciones(Me.Ip, Me.Contrasena, Me.UserName, CStr(dtFecha.Value.Year) + "-" + CStr(dtFecha.Value.Month).PadLeft(2, "0"c) + "-" + CStr(dtFecha.Value.Day).PadLeft(2, "0"c))
                ' Builds the folio list and the start-date list in step as comma-separated texts.
                ' Folios 12 and 15 give "12,15", a count of 2, and a label ending " (12)  (15) ".
                For Each ObjFila As wsCreditos.clsDespachadoresFaltantes In Variables.lista_Folios
                    lblFolios.Text = lblFolios.Text + " (" + CStr(ObjFila.intFoliocorte) + ") "
                    Variables.nofolios_liquidacioncolecta = Variables.nofolios_liquidacioncolecta + 1
                    If Variables.folios_liquidacioncolecta = "" Then
                        Variables.folios_liquidacioncolecta = CStr(ObjFila.intFoliocorte)
                        Variables.datfechainicial_Desglosecolecta = CStr(ObjFila.datfechainicial)
                    Else
                        Variables.folios_liquidacioncolecta = Variables.folios_liquidacioncolecta + "," + CStr(ObjFila.intFoliocorte)
                        Variables.datfechainicial_Desglosecolecta = Variables.datfechainicial_Desglosecolecta + "," + CStr(ObjFila.datfechainicial)
                    End If
                    a_seguir = True
                Next
                ' A server was found but it returned no folios.
                If a_seguir = False Then
                    lblFolios.Text = lblFolios.Text + " (No hay folios liquidados) "
                End If
            End If

            ' The service returns rows without a root element, so they are wrapped in <Datos> to
            ' parse as one document. Formatting the date as "yyyy-MM-dd" and converting it back
            ' drops the time of day.
            dtColectas = Tools.Tools.XmltoDT_UTF8("<Datos>" + Variables.wsCre.consultas_colectas_turno_x_V2(CType(cboEstacionesColectas.SelectedValue, String), CDate(Format(CDate(dtFecha.Value.ToShortDateString()), "yyyy-MM-dd")), intTurno, Variables.tipo_colecta) + "</Datos>")
            dgcolectas.DataSource = dtColectas

            ' No rows, or a lone column, means there is nothing to show. The grid is cleared and
            ' recorrer_grid is skipped, so existe_fin_turno stays 0.
            If dgcolectas.RowCount <= 0 Or dgcolectas.ColumnCount = 1 Then
                dgcolectas.DataSource = Nothing
                Exit Sub
            End If

            ' Columns from index 3 onward are the amount columns, one per collection time. The
            ' first three are identifying columns, which the click handler also skips.
            While intcont <= dgcolectas.ColumnCount - 1
                dgcolectas.Columns(intcont).Width = 100
                dgcolectas.Columns(intcont).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                intcont = intcont + 1
            End While
            dgcolectas.Columns("Fecha").Width = 80
            dgcolectas.Columns("Fecha").Visible = False
            dgcolectas.Columns("Despachador").Width = 300
            dgcolectas.Columns("TPV").Width = 50
            dgcolectas.Columns("TPV").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' Cell selection makes CurrentCell the single clicked cell that the click handler
            ' reads.
            dgcolectas.SelectionMode = DataGridViewSelectionMode.CellSelect

            ' Must follow the bind, because it reads the bound totals row and sets
            ' existe_fin_turno, which the click handler checks.
            Me.recorrer_grid()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills only the four shift entries and selects the first. Setting SelectedIndex raises
    ''' cboTurno_SelectedIndexChanged, whose handler does nothing.
    ''' </summary>
    Public Sub limpiar()
        cboTurno.Items.Clear()
        cboTurno.Items.Add("TURNO 1")
        cboTurno.Items.Add("TURNO 2")
        cboTurno.Items.Add("TURNO 3")
        cboTurno.Items.Add("TURNO 4")
        cboTurno.SelectedIndex = 0
        lblConsulta.Text = ""
        lblFolios.Text = ""
    End Sub

    ''' <summary>
    ''' Three cases, chosen by the clicked row and column: the TOTAL row opens the shift breakdown;
    ''' a dispatcher row in an ordinary time column opens the per-dispatcher collection; a
    ''' dispatcher row in a FIN_TURNO column opens the end-of-shift capture. Each case reloads the
    ''' grid after its dialog closes.
    ''' </summary>
    Private Sub dgcolectas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgcolectas.CellContentClick
        Dim fila As Integer = 0
        Dim Turno As Integer = 0
        Dim columna As Integer = 0
        Dim intexiste As Integer = 0

        If cboTurno.Text = "TODOS" Then
            Turno = 0
        End If
        If cboTurno.Text = "TURNO 1" Then
            Turno = 1
        End If
        If cboTurno.Text = "TURNO 2" Then
            Turno = 2
        End If
        If cboTurno.Text = "TURNO 3" Then
            Turno = 3
        End If
        If cboTurno.Text = "TURNO 4" Then
            Turno = 4
        End If

        ' Reads the grid's current cell, not the event arguments; CellSelect mode keeps the two
        ' the same.
        fila = dgcolectas.CurrentCell.RowIndex
        columna = dgcolectas.CurrentCell.ColumnIndex
        Variables.Existe_Denominacion = False

        ' Errors in this handler are swallowed silently, so a null cell simply makes the click do
        ' nothing.
        Try
            If dgcolectas.Columns(columna).Name = "TOTAL" Then
                Exit Sub
            End If
            ' Columns 0–2 hold identifying values, not amounts.
            If columna <= 2 Then
                Exit Sub
            End If

            If dgcolectas.Rows(fila).Cells("Despachador").Value.ToString = "TOTAL" Then
                Variables.strHorario_DesgloceColecta = dgcolectas.Columns(columna).Name
                Variables.fecha_Desglosecolecta = dtFecha.Value
                Variables.strEstacion_Desglosecolecta = CType(cboEstacionesColectas.SelectedValue, String)
                ' The clicked amount is parsed from the cell text; a zero amount has nothing to
                ' break down, so no dialog opens.
                Variables.Monto_Desglosecolecta = CDec(dgcolectas.Rows(fila).Cells(dgcolectas.Columns(columna).Name).Value.ToString)
                If Variables.Monto_Desglosecolecta = 0 Then
                    Exit Sub
                End If
                Variables.usuario_Desglosecolecta = Variables.usuario_session
                Variables.turno_Desglosecolecta = CStr(Turno)
                ' A nonzero result means a denomination breakdown is already stored for this
                ' station, date, shift, time and amount. That flag is placed in Variables before
                ' the dialog opens.
                intexiste = Variables.wsCre.qry_Revision_Denominacion_Colecta(CType(cboEstacionesColectas.SelectedValue, String), CDate(Format(CDate(dtFecha.Value.ToShortDateString()), "yyyy-MM-dd")), Turno, Variables.strHorario_DesgloceColecta, Variables.Monto_Desglosecolecta)
                If intexiste <> 0 Then
                    Variables.Existe_Denominacion = True
                End If
                ' Once recorrer_grid has found a stored end-of-shift breakdown, every other time
                ' column of the TOTAL row is locked until that breakdown is deleted.
                If Variables.existe_fin_turno = 1 And Variables.strHorario_DesgloceColecta <> "FIN_TURNO_1" And Variables.strHorario_DesgloceColecta <> "FIN_TURNO_2" And Variables.strHorario_DesgloceColecta <> "FIN_TURNO_3" And Variables.strHorario_DesgloceColecta <> "FIN_TURNO_4" Then
                    MsgBox("Para modificar hay que eliminar el desgloce de FIN DE TURNO")
                    Exit Sub
                End If
                Dim wfrmDesgloseColecta As New frmDesgloseColecta
                wfrmDesgloseColecta.ShowDialog()
                Call Me.cargar_colectas()
            End If
            'Desglosar colecta por despachador
            If dgcolectas.Rows(fila).Cells("Despachador").Value.ToString <> "TOTAL" And dgcolectas.Columns(columna).Name <> "FIN_TURNO_1" And dgcolectas.Columns(columna).Name <> "FIN_TURNO_2" And dgcolectas.Columns(columna).Name <> "FIN_TURNO_3" And dgcolectas.Columns(columna).Name <> "FIN_TURNO_4" Then
                ' Takes the TPV from column 2 and the dispatcher from column 1 by position, not by
                ' name.
                Variables.TPV_Desglosecolecta = dgcolectas.Rows(fila).Cells(dgcolectas.Columns(2).Name).Value.ToString
                Variables.Despachador_Desglosecolecta = dgcolectas.Rows(fila).Cells(dgcolectas.Columns(1).Name).Value.ToString
                Variables.fecha_Desglosecolecta = dtFecha.Value
                Variables.strHorario_DesgloceColecta = dgcolectas.Columns(columna).Name
                Variables.strEstacion_Desglosecolecta = CType(cboEstacionesColectas.SelectedValue, String)
                ' This branch never sets Monto_Desglosecolecta, so the check uses the amount
                ' already in Variables. If a breakdown exists, the click is ignored without a
                ' message.
                intexiste = Variables.wsCre.qry_Revision_Denominacion_Colecta(CType(cboEstacionesColectas.SelectedValue, String), CDate(Format(CDate(dtFecha.Value.ToShortDateString()), "yyyy-MM-dd")), Turno, Variables.strHorario_DesgloceColecta, Variables.Monto_Desglosecolecta)
                If intexiste <> 0 Then
                    Exit Sub
                End If
                Dim wfrmColecta_Despachador As New frmColecta_Despachador
                wfrmColecta_Despachador.ShowDialog()
                Call Me.cargar_colectas()

            End If
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' COLECTA DE FIN DE TURNO
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If dgcolectas.Rows(fila).Cells("Despachador").Value.ToString <> "TOTAL" And (dgcolectas.Columns(columna).Name = "FIN_TURNO_1" Or dgcolectas.Columns(columna).Name = "FIN_TURNO_2" Or dgcolectas.Columns(columna).Name = "FIN_TURNO_3" Or dgcolectas.Columns(columna).Name = "FIN_TURNO_4") Then
                Variables.suma_colectas = 0
                Variables.TPV_Desglosecolecta = dgcolectas.Rows(fila).Cells(dgcolectas.Columns(2).Name).Value.ToString
                Variables.Despachador_Desglosecolecta = dgcolectas.Rows(fila).Cells(dgcolectas.Columns(1).Name).Value.ToString
                Variables.fecha_Desglosecolecta = dtFecha.Value
                Variables.strHorario_DesgloceColecta = dgcolectas.Columns(columna).Name
                Variables.strEstacion_Desglosecolecta = CType(cboEstacionesColectas.SelectedValue, String)
                Variables.turno_Desglosecolecta = CStr(Turno)
                intexiste = Variables.wsCre.qry_Revision_Denominacion_Colecta(CType(cboEstacionesColectas.SelectedValue, String), CDate(Format(CDate(dtFecha.Value.ToShortDateString()), "yyyy-MM-dd")), Turno, Variables.strHorario_DesgloceColecta, Variables.Monto_Desglosecolecta)
                ' The end-of-shift total is read from the TOTAL cell of the grid's last row, so it
                ' relies on the totals row being last.
                Variables.suma_colectas = CDec(dgcolectas.Rows(dgcolectas.RowCount - 1).Cells("TOTAL").Value.ToString)

                If intexiste <> 0 Then
                    Exit Sub
                End If
                Dim wfrmCapturaColectaFinTurno As New frmCapturaColectaFinTurno
                wfrmCapturaColectaFinTurno.ShowDialog()
                Call Me.cargar_colectas()

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' For each numeric cell in the TOTAL row, asks the service whether a breakdown exists for that
    ''' column's time; this is one call per cell. Stored breakdowns are shown in dark blue and
    ''' missing ones in dark red. A stored FIN_TURNO breakdown raises existe_fin_turno.
    ''' </summary>
    Private Sub recorrer_grid()

        Dim colIndex As Integer = 0
        Dim intExiste As Integer = 0
        Dim Turno As Integer = 0
        Variables.existe_fin_turno = 0
        If cboTurno.Text = "TODOS" Then
            Turno = 0
        End If
        If cboTurno.Text = "TURNO 1" Then
            Turno = 1
        End If
        If cboTurno.Text = "TURNO 2" Then
            Turno = 2
        End If
        If cboTurno.Text = "TURNO 3" Then
            Turno = 3
        End If
        If cboTurno.Text = "TURNO 4" Then
            Turno = 4
        End If

        Try
            For Each rowgrid As DataGridViewRow In dgcolectas.Rows
                colIndex = 0
                While colIndex <= dgcolectas.Columns.Count - 1
                    ' Only the totals row is checked, and text cells in it are skipped by
                    ' IsNumeric.
                    If rowgrid.Cells("Despachador").Value = "TOTAL" And IsNumeric(rowgrid.Cells(colIndex).Value) Then
                        intExiste = Variables.wsCre.qry_Revision_Denominacion_Colecta(CType(cboEstacionesColectas.SelectedValue, String), CDate(Format(CDate(dtFecha.Value.ToShortDateString()), "yyyy-MM-dd")), Turno, dgcolectas.Columns(colIndex).HeaderText, 0)
                        ' TPV and TOTAL are still queried, but they are never coloured and never
                        ' count as end-of-shift.
                        If dgcolectas.Columns(colIndex).HeaderText <> "TPV" And dgcolectas.Columns(colIndex).HeaderText <> "TOTAL" Then
                            If intExiste > 0 Then
                                rowgrid.Cells(colIndex).Style.ForeColor = Color.DarkBlue
                                If dgcolectas.Columns(colIndex).HeaderText = "FIN_TURNO_1" Or dgcolectas.Columns(colIndex).HeaderText = "FIN_TURNO_2" Or dgcolectas.Columns(colIndex).HeaderText = "FIN_TURNO_3" Or dgcolectas.Columns(colIndex).HeaderText = "FIN_TURNO_4" Then
                                    Variables.existe_fin_turno = 1
                                End If
                            End If
                            If intExiste <= 0 Then
                                rowgrid.Cells(colIndex).Style.ForeColor = Color.DarkRed
                            End If
                        End If


                    End If
                    colIndex = colIndex + 1

                End While

            Next
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'RECORRER EL DGV YA CARGADO
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboTurno_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTurno.SelectedIndexChanged

    End Sub
    Private Sub dtFecha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtFecha.ValueChanged

    End Sub
    ''' <summary>
    ''' Set by the host. While it is False, which is its default, the sheet button does nothing.
    ''' </summary>
    Property PermisoDesgloseColecta As Boolean
    ''' <summary>
    ''' Passes the date and station to frmTraslado through Variables.
    ''' </summary>
    Private Sub btnHoja_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHoja.Click
        If PermisoDesgloseColecta Then
            Variables.fecha_Desglosecolecta = dtFecha.Value
            Variables.strEstacion_Desglosecolecta = CType(cboEstacionesColectas.SelectedValue, String)
            Dim frmNvo As New frmTraslado
            frmNvo.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' For each dispatcher the station server reports as missing a collection, saves a manual
    ''' collection of 0.01 labelled "DESPACHADORES FALTANTES". The folio starts at 50 and goes up by
    ''' one per dispatcher, and the same number is passed in both folio positions.
    ''' </summary>
    Private Sub btnDespachadores_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDespachadores.Click
        Dim intTurno As Integer = 0
        Dim intFolio As Integer = 50
        If cboTurno.Text = "TODOS" Then
            intTurno = 0
        End If
        If cboTurno.Text = "TURNO 1" Then
            intTurno = 1
        End If
        If cboTurno.Text = "TURNO 2" Then
            intTurno = 2
        End If
        If cboTurno.Text = "TURNO 3" Then
            intTurno = 3
        End If
        If cboTurno.Text = "TURNO 4" Then
            intTurno = 4
        End If
        Nombre_Servidores = Variables.wsService.ObtenerServidores
        Variables.strEstacion_Desglosecolecta = CType(cboEstacionesColectas.SelectedValue, String)
        ' The server name is matched on a copy, so the collections below are saved under the
        ' station's own code.
        Dim strEstacionServidor As String = Variables.strEstacion_Desglosecolecta
        Me.Ip = ""
        Me.Contrasena = ""
        Me.UserName = ""

        For Each objFilas As DalmeVel.wsSD.Servidor In Nombre_Servidores
            If strEstacionServidor = "410" Or strEstacionServidor = "577" Then
                ' Uses Noes, which cargar_colectas sets from the selected station when it loads.
                strEstacionServidor = "0" & Variables.Noes
            End If
            If strEstacionServidor = "3583" Then
                strEstacionServidor = strEstacionServidor + "1"
            End If
            If UCase("ES" & strEstacionServidor) = UCase(objFilas.Estacion) Then
                Me.Ip = objFilas.IP
                Me.Contrasena = objFilas.Password
                Me.UserName = objFilas.Usuario
            End If
        Next
        Try
            ' Sends the shift as the text left after removing "TURNO ", so "TURNO 2" is sent as
            ' "2". If no server matched, empty credentials are sent.
            Variables.lista_FaltanDesachadores = Variables.wsCre.Despachadores_Colectas(Me.Ip, Me.Contrasena, Me.UserName, CDate(dtFecha.Value.ToShortDateString()), Replace(cboTurno.Text, "TURNO ", ""))
            For Each objFila As wsCreditos.clsDespachadoresFaltantes In Variables.lista_FaltanDesachadores
                ' Saved under the unpadded station code. The grid is not reloaded afterwards.
                Variables.wsCre.qrySIO8_Guarda_colecta_manual(0, Variables.strEstacion_Desglosecolecta, objFila.fecha, intFolio, objFila.intFoliocorte, objFila.despachador, 0.01D, 1, My.Computer.Name, "DESPACHADORES FALTANTES", intFolio)
                intFolio = intFolio + 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Prints the collections summary on the default printer. It always queries shift 0, whatever
    ''' shift is selected in the combo.
    ''' </summary>
    Private Sub lblConsulta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConsulta.Click
        Dim prtDefault As New Drawing.Printing.PrinterSettings()
        Dim strImpresora As String = prtDefault.PrinterName

        Dim prtPapel As New Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)

        Dim dtResumen As New DataTable
        Me.frmReporte = New frmViewer()

        dtResumen = Tools.Tools.XmltoDT_UTF8("<Datos>" + Variables.wsCre.consultas_colectas_turno_x_V2(CType(cboEstacionesColectas.SelectedValue, String), CDate(Format(CDate(dtFecha.Value.ToShortDateString()), "yyyy-MM-dd")), 0, Variables.tipo_colecta) + "</Datos>")
        ' Names the table for the report definition, which binds its data by that name.
        dtResumen.TableName = "DataSet1"
        With Me.frmReporte
            .Datos = dtResumen
            ' The report file path is built by appending the file name to the ReportesPoliza
            ' setting, so that setting must end with a path separator.
            .PathReporte = My.Settings.ReportesPoliza & "rptResumenColectas.rdlc"
            .Maximizado = True
            .Tipo_Consulta = frmViewer.TipoConsulta.Datos
            .Impresora = strImpresora
            .Iniciar()
        End With

    End Sub

End Class
