' Lets a user split a collection amount into counts of bills and coins, check that they add up to
' the amount, save or delete the breakdown through the wsCre service, and print it. On load,
' limpiar rebuilds the two grid tables and fills the header labels from the service. It then
' either loads a saved breakdown or lists blank denominations, depending on Existe_Denominacion.
' Cell edits recompute the row totals, the two sum labels and lblDiferencia, and guardar reads
' those labels as its balance check. The sums are kept as label text, so each step converts them
' back with CDbl.
Imports System.Drawing.Printing
Imports RG.Reports
Public Class frmDesgloseColecta

    ''' <summary>
    ''' Declared WithEvents so the FormClosing handler below follows whichever viewer Imprimir
    ''' created last; closing that viewer closes this form.
    ''' </summary>
    Private WithEvents frmReporte As New frmViewer
    ''' <summary>
    ''' Stays 0 until consulta_denominaciones finds a saved breakdown, then holds that record's id.
    ''' It is sent to the service by guardar and used by the Imprimir button.
    ''' </summary>
    Private numero_desgloce As Integer = 0

    Private Sub frmDesgloseColecta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        BarraMenu.QuitarBotones()

        BarraMenu.Titulo = fecha_Desglosecolecta.ToShortDateString

        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo() = RG.Controls.ModGeneral.Fondo.Defecto
        BarraMenu.ColorLtras() = RG.Controls.ModGeneral.ColorLetras.Blanco
        ' The caption includes the amount formatted to two decimals, and the click handler matches
        ' on this same string, so Monto_Desglosecolecta must hold the same value at click time for
        ' the match to succeed.
        BarraMenu.AgregarBoton("Desglosar $ " & FormatNumber(Monto_Desglosecolecta, 2), Nothing, Nothing)

        ' Printing is offered only when a saved breakdown existed at load.
        If Existe_Denominacion Then
            BarraMenu.AgregarBoton("Imprimir", Nothing, Nothing)
        End If
        BarraMenu.AgregarBoton("Eliminar", Nothing, Nothing)

        limpiar()


    End Sub

    ''' <summary>
    ''' Rebuilds both tables with Denominacion, Cantidad and Total columns, then reloads the header
    ''' and rows. Denominacion is read-only in the table, so only counts are typed.
    ''' </summary>
    Private Sub limpiar()
        dtDenominaciones_billete.Columns.Clear()
        dtDenominaciones_morralla.Columns.Clear()
        With dtDenominaciones_billete.Columns
            .Add("Denominacion")
            .Add("Cantidad")
            .Add("Total")
        End With
        With dtDenominaciones_morralla.Columns
            .Add("Denominacion")
            .Add("Cantidad")
            .Add("Total")
        End With
        With dtDenominaciones_billete
            .Columns("Denominacion").ReadOnly = True
            .Columns("Cantidad").ReadOnly = False
            .Columns("Total").ReadOnly = False
        End With
        With dtDenominaciones_morralla
            .Columns("Denominacion").ReadOnly = True
            .Columns("Cantidad").ReadOnly = False
            .Columns("Total").ReadOnly = False
        End With

        ' Reset before loading so the id stays 0 unless consulta_denominaciones sets it.
        numero_desgloce = 0
        Datos_Encabezado()

        lblsumabilletes.Text = "0.00"
        lblsumamorralla.Text = "0.00"

        ' With both sums at zero, the difference starts as the whole amount, e.g. 2000 - (0 + 0) =
        ' 2000.
        lblDiferencia.Text = Monto_Desglosecolecta - (CDbl(lblsumabilletes.Text) + CDbl(lblsumamorralla.Text))

        lblFecha.Text = fecha_Desglosecolecta.ToShortDateString
        lblEstacion.Text = strEstacion_Desglosecolecta

        If Existe_Denominacion Then
            consulta_denominaciones()
        Else
            Denominaciones()
        End If

        ' Recomputed after loading because consulta_denominaciones adds the saved row amounts to
        ' the sum labels; the blank list leaves them at 0.
        lblDiferencia.Text = Monto_Desglosecolecta - (CDbl(lblsumabilletes.Text) + CDbl(lblsumamorralla.Text))
    End Sub

    Private Sub frmDesgloseColecta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form, and Enter is turned into Tab so it moves focus to the next
        ' control.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
            Exit Sub
        End If
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' With cancelar 1, registers the header and detail rows and then prints; with 0, registers
    ''' only the header and returns without printing. Both paths first require a bag number and a
    ''' zero difference, so a breakdown can be deleted only while it balances.
    ''' </summary>
    Private Sub guardar(ByVal cancelar As Integer)

        Dim iddesgloce As Integer = 0
        Dim existe_desgloce As Integer = 0

        If txtNoBolsa.Text = "" Then
            MsgBox("Proporcione el dato No. Bolsa")
            txtNoBolsa.Select()
            Exit Sub
        End If

        ' Rejects when the amount differs from bills plus coins, or when the difference label is
        ' not exactly 0. For example, amount 2000 with sums 1500 and 450 leaves 50.00 and stops
        ' here.
        If Not CDbl(Monto_Desglosecolecta) = CDbl(lblsumabilletes.Text) + CDbl(lblsumamorralla.Text) Or Not CDbl(lblDiferencia.Text) = 0 Then
            MsgBox("No cuadra el monto contra el desgloce de las denominaciones")
            Exit Sub
        End If

        Try
            If CDbl(Monto_Desglosecolecta) = CDbl(lblsumabilletes.Text) + CDbl(lblsumamorralla.Text) And CDbl(lblDiferencia.Text) = 0 Then

                ' The service returns the id used for the detail rows and the printout. Shift,
                ' collection number and folio come from labels filled by Datos_Encabezado and
                ' consulta_denominaciones.
                iddesgloce = wsCre.Registro_Desgloce_Denominaciones(numero_desgloce, strEstacion_Desglosecolecta, fecha_Desglosecolecta, lblTurno.Text, strHorario_DesgloceColecta, lblNoColecta.Text, lblFolioCorte.Text, txtNoBolsa.Text, Monto_Desglosecolecta, cancelar, maquina, usuario_session)

                If cancelar = 0 Then
                    MsgBox("Desgloce eliminado")
                    Exit Sub
                Else

                    ' Only rows whose three cells are all numeric are sent. Each detail is tagged
                    ' "Billetes" or "Monedas", the same values consulta_denominaciones splits on
                    ' when reading back.
                    For Each dgRow As DataGridViewRow In dgBilletes.Rows
                        If IsNumeric(dgRow.Cells("Total").Value) And IsNumeric(dgRow.Cells("Denominacion").Value) And IsNumeric(dgRow.Cells("Cantidad").Value) Then
                            wsCre.Registro_Detalle_Desgloce_Denominaciones(iddesgloce, dgRow.Cells("Denominacion").Value, dgRow.Cells("Cantidad").Value, dgRow.Cells("Total").Value, "Billetes")
                        End If
                    Next

                    For Each dgRow As DataGridViewRow In dgMonedas.Rows
                        If IsNumeric(dgRow.Cells("Total").Value) And IsNumeric(dgRow.Cells("Denominacion").Value) And IsNumeric(dgRow.Cells("Cantidad").Value) Then
                            wsCre.Registro_Detalle_Desgloce_Denominaciones(iddesgloce, dgRow.Cells("Denominacion").Value, dgRow.Cells("Cantidad").Value, dgRow.Cells("Total").Value, "Monedas")
                        End If
                    Next


                End If

            End If
            ' After saving, the printout opens, and closing it closes this form through
            ' frmReporte_FormClosing.
            Imprimir(iddesgloce)

        Catch ex As Exception
            ' Any failure in validation conversions or service calls shows the message and closes
            ' the form, discarding what was typed.
            MsgBox(ex.Message)
            Me.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Buttons are identified by caption text, so these strings must match the ones added on load.
    ''' </summary>
    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton

        If Nombre = "Desglosar $ " & FormatNumber(Monto_Desglosecolecta, 2) Then
            guardar(1)
        End If

        If Nombre = "Imprimir" Then
            Imprimir(numero_desgloce)

        End If

        If Nombre = "Eliminar" Then
            guardar(0)
            ' The form closes after the delete attempt even when guardar rejected it.
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Reads the saved breakdown for the shown station, date and schedule and splits it by strTipo
    ''' into the two tables. Each matching entry overwrites the bag number, folio and id, so the
    ''' last one wins.
    ''' </summary>
    Private Sub consulta_denominaciones()

        dgBilletes.ReadOnly = False
        dgMonedas.ReadOnly = False

        lista_consulta_denominaciones = wsCre.consulta_Denominaciones(lblEstacion.Text, CDate(lblFecha.Text), strHorario_DesgloceColecta, "")

        'Billetes
        dtDenominaciones_billete.Clear()
        For Each den In lista_consulta_denominaciones
            If den.strTipo = "Billetes" Then
                Dim rowDenominacion As DataRow = dtDenominaciones_billete.NewRow
                rowDenominacion("Denominacion") = den.dblDenominacion
                rowDenominacion("Cantidad") = den.dblCantidad
                rowDenominacion("Total") = den.dblTotal
                dtDenominaciones_billete.Rows.Add(rowDenominacion)
                txtNoBolsa.Text = den.strnobolsa
                lblFolioCorte.Text = den.intFolioCorte
                numero_desgloce = den.intID
                ' The sum is built from count times denomination, rounded to two decimals, not
                ' from the stored total, e.g. 3 x 500 adds 1500.00.
                lblsumabilletes.Text = CDbl(lblsumabilletes.Text) + CDbl(FormatNumber(CDbl(den.dblCantidad) * CDbl(den.dblDenominacion), 2))
            End If
        Next
        With dgBilletes
            .DataSource = dtDenominaciones_billete
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' These flags apply only to the cells of the grid's current row.
            .CurrentRow.Cells("Denominacion").ReadOnly = True
            .CurrentRow.Cells("Cantidad").ReadOnly = False
            .CurrentRow.Cells("Total").ReadOnly = True
        End With

        dtDenominaciones_morralla.Clear()
        'Monedas
        For Each den In lista_consulta_denominaciones
            If den.strTipo = "Monedas" Then
                Dim rowpMonedas As DataRow = dtDenominaciones_morralla.NewRow
                rowpMonedas("Denominacion") = den.dblDenominacion
                rowpMonedas("Cantidad") = den.dblCantidad
                rowpMonedas("Total") = den.dblTotal
                dtDenominaciones_morralla.Rows.Add(rowpMonedas)
                txtNoBolsa.Text = den.strnobolsa
                lblFolioCorte.Text = den.intFolioCorte
                numero_desgloce = den.intID
                lblsumamorralla.Text = CDbl(lblsumamorralla.Text) + CDbl(FormatNumber(CDbl(den.dblCantidad) * CDbl(den.dblDenominacion), 2))
            End If
        Next
        With dgMonedas
            .DataSource = dtDenominaciones_morralla
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .CurrentRow.Cells("Denominacion").ReadOnly = True
            .CurrentRow.Cells("Cantidad").ReadOnly = False
            .CurrentRow.Cells("Total").ReadOnly = True
        End With

    End Sub


    ''' <summary>
    ''' Loads the denomination catalog, bills with (True, False) and coins with (False, True), as
    ''' rows with count 0 and total 0.00.
    ''' </summary>
    Private Sub Denominaciones()
        'Denominaciones Billetes
        dgBilletes.ReadOnly = False
        dgMonedas.ReadOnly = False

        lista_denominaciones_billetes = wsCre.Denominaciones_colectas(True, False)
        lista_denominaciones_morralla = wsCre.Denominaciones_colectas(False, True)

        dtDenominaciones_billete.Clear()
        For Each den In lista_denominaciones_billetes
            Dim rowDenominacion As DataRow = dtDenominaciones_billete.NewRow
            rowDenominacion("Denominacion") = den.dblmonto
            rowDenominacion("Cantidad") = "0"
            rowDenominacion("Total") = "0.00"
            dtDenominaciones_billete.Rows.Add(rowDenominacion)
        Next

        With dgBilletes
            .DataSource = dtDenominaciones_billete
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .CurrentRow.Cells("Denominacion").ReadOnly = True
            .CurrentRow.Cells("Cantidad").ReadOnly = False
            .CurrentRow.Cells("Total").ReadOnly = True
        End With
        dtDenominaciones_morralla.Clear()
        'Denominaciones Monedas
        For Each den In lista_denominaciones_morralla
            Dim rowpMonedas As DataRow = dtDenominaciones_morralla.NewRow
            rowpMonedas("Denominacion") = den.dblmonto
            rowpMonedas("Cantidad") = "0"
            rowpMonedas("Total") = "0.00"
            dtDenominaciones_morralla.Rows.Add(rowpMonedas)
        Next

        With dgMonedas
            .DataSource = dtDenominaciones_morralla
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .CurrentRow.Cells("Denominacion").ReadOnly = True
            .CurrentRow.Cells("Cantidad").ReadOnly = False
            .CurrentRow.Cells("Total").ReadOnly = True
        End With

    End Sub

  
    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub


    ''' <summary>
    ''' Recomputes every row and the bills sum after any edit, not only the edited cell.
    ''' </summary>
    Private Sub dgBilletes_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgBilletes.CellEndEdit

        lblsumabilletes.Text = "0.00"

        For Each gr As DataGridViewRow In dgBilletes.Rows
            ' A blank or non-numeric count becomes 0.00 first so that CDbl does not fail.
            If (Not IsNumeric(gr.Cells("Cantidad").Value)) OrElse (gr.Cells("Cantidad").Value = "") Then
                gr.Cells("Cantidad").Value = "0.00"
            End If
            ' For example, 4 x 200 sets Total to 800.00.
            gr.Cells("Total").Value = FormatNumber(CDbl(gr.Cells("Cantidad").Value) * CDbl(gr.Cells("Denominacion").Value), 2)

            lblsumabilletes.Text = CDbl(lblsumabilletes.Text) + CDbl(FormatNumber(CDbl(gr.Cells("Cantidad").Value) * CDbl(gr.Cells("Denominacion").Value), 2))
        Next
        ' Difference = amount - (bills + coins), then formatted to two decimals because guardar
        ' compares it with 0.
        lblDiferencia.Text = Monto_Desglosecolecta - (CDbl(lblsumabilletes.Text) + CDbl(lblsumamorralla.Text))
        lblDiferencia.Text = FormatNumber(lblDiferencia.Text, 2)
    End Sub

    ''' <summary>
    ''' Mirrors the bills handler for coins, using the current lblsumabilletes in the difference.
    ''' </summary>
    Private Sub dgMonedas_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgMonedas.CellEndEdit
        lblsumamorralla.Text = "0.00"

        For Each gr As DataGridViewRow In dgMonedas.Rows
            If (Not IsNumeric(gr.Cells("Cantidad").Value)) OrElse (gr.Cells("Cantidad").Value = "") Then
                gr.Cells("Cantidad").Value = "0.00"
            End If
            gr.Cells("Total").Value = FormatNumber(CDbl(gr.Cells("Cantidad").Value) * CDbl(gr.Cells("Denominacion").Value), 2)

            lblsumamorralla.Text = CDbl(lblsumamorralla.Text) + CDbl(FormatNumber(CDbl(gr.Cells("Cantidad").Value) * CDbl(gr.Cells("Denominacion").Value), 2))

        Next
        lblDiferencia.Text = Monto_Desglosecolecta - (CDbl(lblsumabilletes.Text) + CDbl(lblsumamorralla.Text))
        lblDiferencia.Text = FormatNumber(lblDiferencia.Text, 2)
    End Sub

    ''' <summary>
    ''' Fills folio, collection number and shift from the service, and the last entry returned wins.
    ''' The shift label is then overwritten with turno_Desglosecolecta.
    ''' </summary>
    Private Sub Datos_Encabezado()
        'Turnos
        encabezado_colecta = wsCre.Colectas_Turno(fecha_Desglosecolecta.ToShortDateString, strHorario_DesgloceColecta, strEstacion_Desglosecolecta, 0, "", 0)
        For Each encabezadocolecta In encabezado_colecta
            lblFolioCorte.Text = encabezadocolecta.FolioCorte
            lblNoColecta.Text = encabezadocolecta.NoColecta
            lblTurno.Text = encabezadocolecta.Turno
        Next
        Dim arrayList As String() = Split(folios_liquidacioncolecta, ",")

        lblTurno.Text = turno_Desglosecolecta


    End Sub

    Private Sub frmReporte_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles frmReporte.FormClosing
        ' Closing the report viewer also closes this form.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds a new viewer on each call for the report file under the ReportesPoliza settings path.
    ''' It sets the viewer's printer to the default printer's name and loads the data for the given
    ''' id through Reporte_Desgloce_Denominaciones.
    ''' </summary>
    Public Sub Imprimir(ByVal id_desglose As Integer)
        Dim rptPrinter As PrinterSettings = New PrinterSettings()
        Dim printerName As String = rptPrinter.PrinterName
        Dim p As New Papel(27.94, 21.59, 0.762, 0.762, 0.977, 0.977)

        Me.frmReporte = New RG.Reports.frmViewer
        With Me.frmReporte
            .PathReporte = My.Settings.ReportesPoliza & "rptReporteDesgloceDeposito.rdlc"
            .Maximizado = True
            .Tipo_Consulta = frmViewer.TipoConsulta.manual
            .Impresora = printerName
            .Datos = Reporte_Desgloce_Denominaciones(id_desglose)
            .Iniciar(Nothing)
        End With
    End Sub

End Class
