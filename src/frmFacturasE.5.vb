Imports DalmeVel.wsFactura

Partial Public Class frmFacturasE
    Inherits RG.Controls.frmPlantilla

#Region "/* ************************************************************** Variables */"
#End Region

#Region "/* *************************************************************** Eventos */"
    ''' <summary>
    ''' Suma cada valor de la columna de Total, de la factura ha generar.
    ''' </summary>
    Private Sub SumaTotales_Rentas()
        Dim st = 0.0
        For Each r As DataGridViewRow In dgrentas.Rows
            With r
                ' Values are added by implicit conversion, so every Total cell must hold a number.
                ' Text that is not numeric throws from here.
                st += .Cells("colTotal_Rentas").Value
            End With
        Next
        Label19.Text = st
    End Sub

    ''' <summary>
    ''' Al cambiar el producto o la fecha, llenar columnas Unidad e IVA
    ''' </summary>
    Private Sub dgrentas_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrentas.CellValueChanged
        'Llena columnas de Unidad e IVA.
        Try
            With dgrentas
                ' Only a product or date change refills Unidad and IVA. The writes below raise
                ' this event again, but they stop here because neither column matches.
                If .Columns(e.ColumnIndex).Name = "colProducto_Rentas" Or .Columns(e.ColumnIndex).Name = "colFecha_Rentas" Then
                    .Rows(e.RowIndex).Cells("colUnidad_Rentas").Value = "Servicio"
                    ' Unidad is written first, so if Empresa_Actual is not set the row keeps
                    ' Servicio and the error is swallowed below.
                    .Rows(e.RowIndex).Cells("colIVA_Rentas").Value = Empresa_Actual.IVA
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Llena lista de transacciones anticipos para luego ser enviadas al Web service
    ''' </summary>
    Private Sub ObtenerTransacciones_Rentas()
        ' Cleared first so that repeated calls rebuild the list instead of appending duplicates.
        Transacciones.Clear()
        For Each r As DataGridViewRow In dgrentas.Rows
            ' CStr turns an empty cell into "", so blank rows and the new-row placeholder are
            ' skipped.
            If CStr(r.Cells("colProducto_Rentas").Value) <> "" Then
                Dim newTicket As New Ticket
                With newTicket
                    ' Transaccion, IDProducto, TipoProducto and Unidad are fixed for every rental
                    ' line. Unidad is 3 even though the grid shows Servicio.
                    .Transaccion = 999
                    .Fecha = r.Cells("colFecha_Rentas").Value
                    .Producto = r.Cells("colProducto_Rentas").Value
                    .IDProducto = 0
                    .TipoProducto = 0
                    .Cantidad = r.Cells("colCantidad_Rentas").Value
                    .Unidad = 3
                    .PrecioUnitario = r.Cells("colPrecio_Rentas").Value
                    .IVA = r.Cells("colIVA_Rentas").Value
                    .MontoIVA = r.Cells("colMontoIVA_Rentas").Value
                    .Subtotal = r.Cells("colSubtotal_Rentas").Value
                    .Total = r.Cells("colTotal_Rentas").Value
                    .Predial = r.Cells("colPredial").Value
                End With
                Transacciones.Add(newTicket)
            End If
        Next
    End Sub
#End Region

#Region "Llenado/Adaptador"

#Region "Etiqueta"
    ''' <summary>
    ''' Despliega calendario, cuando se selecciona una fecha
    ''' </summary>
    Private Sub FechaSeleccionada_rentas(sender As Object, e As DateRangeEventArgs)
        'Asignamos la fecha seleccionada a la celda
        dgrentas.Rows(Fila1).Cells(Columna1).Value = Format(btn1.SelectionRange.Start, "yyyy-MM-dd")
        frm1.Dispose()
    End Sub

    ''' <summary>
    ''' Crea una etiqueta para poder seleccionar una fecha
    ''' </summary>
    Public Sub MuestraEtiqueta_rentas(ByVal locacion As Point, ByVal col As Integer, ByVal fil As Integer)

        Try
            ' On the first call frm1 is Nothing and the error is ignored. Later calls close the
            ' previous calendar, so only one is open.
            frm1.Dispose()
        Catch ex As Exception
        End Try

        btn1 = New MonthCalendar
        AddHandler btn1.DateSelected, AddressOf FechaSeleccionada_rentas
        btn1.Dock = DockStyle.Fill
        btn1.Font = New Font("Arial Rounded", 14)
        btn1.Margin = New Padding(0)

        frm1 = New Form
        ' A Form must not be top-level to be added to another form's Controls.
        frm1.TopLevel = False
        frm1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frm1.Size = New Drawing.Size(228, 165)
        frm1.Padding = New Padding(0)

        'agregamos control al formulario flotante
        frm1.Controls.Add(btn1)

        'Agregamos el formulario al MDI
        Me.ParentForm.Controls.Add(frm1)

        'ubicamos el label sobre el afilado detectado
        Dim locX As Integer = locacion.X, locY As Integer = locacion.Y
        ' These coordinates are in the parent form's client space, since frm1 is added there.
        frm1.Location = New Point(locX, locY)

        'mostramos 
        frm1.Show()

        'Pasamos la visibilidad al frente
        frm1.BringToFront()
        ' Read by FechaSeleccionada_rentas, which only runs after a later click, so setting them
        ' last is enough.
        Fila1 = fil
        Columna1 = col

    End Sub
#End Region
#End Region

#Region "Box"
    Public Sub estado_inicio()
        AgregarBoton("Reenviar", My.Resources.briefcase, Nothing)
    End Sub

#End Region

    Public Enum TipoBusqueda
        RFC
        ClienteUnico
    End Enum

    ' Not yet joined: the Castores Manual page.

    Private Sub EstadoInicio1()
        QuitarBotones()
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub EstadoNuevo1()
    End Sub

    Private Sub ObtenerTransaccionesM()
    End Sub

    Private Sub Limpiar1()
    End Sub

    Private Function Guardar() As Boolean
        Return False
    End Function

    Private Sub ImprimirDirecto()
    End Sub
End Class
