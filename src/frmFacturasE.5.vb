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

        'Agregamos el formulario a la ventana principal
        Me.Controls.Add(frm1)

        'ubicamos el label sobre el afilado detectado
        Dim locX As Integer = locacion.X, locY As Integer = locacion.Y
        ' The screen coordinates are turned into this window's client space, since frm1 is added here.
        frm1.Location = Me.PointToClient(New Point(locX, locY))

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

#Region "Castores Manual"
    ''' <summary>
    ''' The page at rest: only Nuevo; the client and the lines wait for a new invoice.
    ''' </summary>
    Private Sub EstadoInicio1()
        TabControl1.SelectedIndex = 1
        QuitarBotones()
        AgregarBoton("Nuevo", My.Resources.agregar, Nothing)
        txtRFC.Enabled = False
        dgManual.Enabled = False
    End Sub

    ''' <summary>
    ''' A new invoice for the chosen station, whose company must have a tax ID. Otherwise only a
    ''' message is shown, as on the Rentas page.
    ''' </summary>
    Private Sub EstadoNuevo1()
        emp = ws.ObtieneEmpresa(CInt(cmbEstacionesCM.SelectedValue))
        If emp.RFCEmpresa <> "" Then
            QuitarBotones()
            AgregarBoton("Cancelar", My.Resources.close, Nothing)
            AgregarBoton("Guardar e Imprimir", My.Resources.print_diskette, Nothing)
            AgregarBoton("Guardar", My.Resources.diskette, Nothing)

            ' The lines stay disabled until a client is found.
            dgManual.Enabled = False
            Limpiar1()
            Empresa_Actual = emp
            txtRFC.Enabled = True
            txtRFC.Focus()
        Else
            Mensaje("No Seleccionaste una Estacion Valida por favor Valida tu Seleccion")
        End If
    End Sub

    ''' <summary>
    ''' Llena lista de transacciones capturadas manualmente para luego ser enviadas al Web service
    ''' </summary>
    Private Sub ObtenerTransaccionesM()
        Transacciones.Clear()
        For Each r As DataGridViewRow In dgManual.Rows
            ' Rows without a product (the new-row placeholder among them) are skipped.
            If CStr(r.Cells("colDescripcion1").Value) <> "" Then
                Dim newTicket As New Ticket
                With newTicket
                    .Transaccion = Val(r.Cells("colNumero1").Value)
                    .Fecha = r.Cells("colFecha1").Value
                    .Producto = r.Cells("colDescripcion1").Value
                    ' The product text is "32011 - MAGNA": its number comes first.
                    .IDProducto = CInt(Split(.Producto, " - ")(0))
                    .TipoProducto = 1
                    .Cantidad = r.Cells("colCantidad1").Value
                    .Unidad = 1
                    .PrecioUnitario = r.Cells("colPrecio1").Value
                    .IVA = r.Cells("colIVA1").Value
                    .MontoIVA = r.Cells("colMonto1").Value
                    .Subtotal = r.Cells("colSubtotal1").Value
                    .Total = r.Cells("colTotal1").Value
                End With
                Transacciones.Add(newTicket)
            End If
        Next
    End Sub

    Private Sub Limpiar1()
        Transacciones.Clear()
        dgManual.Rows.Clear()
        NoFactura = 0
        LetraFolio = ""
        RFCEmpresa = ""
        Label7.Text = "0.00"
        PrecioProd = Nothing
        cliente_actual = New wsFactura.Cliente
        clientecredito_actual = New wsFactura.ClienteCredito
        txtRFC.Clear()
        txtNombreCliente.Clear()
        txtCURP.Clear()
        txtNoCliente.Clear()
        txtTelefono.Clear()
        lblCorreo.Text = ""
        ctrDireccion.Visible = False
        txtTipo.Clear()
        txtNumeroCta.Clear()
    End Sub

    ''' <summary>
    ''' Saves the invoice of the page shown (Castores Manual or Rentas) from Empresa_Actual, the
    ''' client (cliente_actual, clientecredito_actual) and Transacciones. frmPopUpGuardaFactura asks
    ''' for the Observaciones and, on Castores Manual, for the voucher of the consumption, which goes
    ''' in the addenda. A client with credit is saved with GuardaFacturaCredito. On success the
    ''' invoice's NoFactura, LetraFolio and RFCEmpresa are kept for ImprimirDirecto.
    ''' </summary>
    Private Function Guardar() As Boolean
        If Transacciones.Count = 0 Then
            Mensaje("No hay partidas por facturar")
            Return False
        End If

        Dim frmGuarda As New frmPopUpGuardaFactura(Lugar = 1, Lugar = 1)
        Dim Respuesta As DialogResult = RG.Controls.ModShared.MostrarPopUp(frmGuarda, True)
        RG.Controls.ModShared.fondo.Dispose()
        If Respuesta <> Windows.Forms.DialogResult.OK Then Return False

        Try
            Dim Enc As New FacturaEnc
            With Enc
                .NoEmpresa = Empresa_Actual.NoEmpresa
                .NombreEmpresa = Empresa_Actual.NombreEmpresa
                .DireccionEmpresa = Empresa_Actual.DireccionEmpresa
                .CiudadEmpresa = Empresa_Actual.CiudadEmpresa
                .CPEmpresa = Empresa_Actual.CPEmpresa
                .RFCEmpresa = Empresa_Actual.RFCEmpresa
                .NoEstacion = Empresa_Actual.NoEstacion
                .NombreEstacion = Empresa_Actual.NombreEstacion
                .ClienteUnico = cliente_actual.NoClienteUnico
                .RFC = clientecredito_actual.RFC
                .NombreFiscal = clientecredito_actual.NombreFiscal
                .Direccion = Trim(clientecredito_actual.Direccion & " " & clientecredito_actual.noext & " " & clientecredito_actual.noint) & ", " & clientecredito_actual.colonia
                .CiudadCliente = clientecredito_actual.Ciudad
                .CPCliente = clientecredito_actual.Codigo
                .IVA = Empresa_Actual.IVA
                .Subtotal = Transacciones.Sum(Function(t) t.Subtotal)
                .MontoIVA = Transacciones.Sum(Function(t) t.MontoIVA)
                .Total = Transacciones.Sum(Function(t) t.Total)
                .Observaciones = frmGuarda.Observaciones
                If Lugar = 1 Then
                    .TipoPago = txtTipo.Text
                    .CuentaPago = txtNumeroCta.Text
                    .ADDENDA = ws.ObtieneAddendaV2(.RFC, frmGuarda.NumeroVale, frmGuarda.Efectivo, frmGuarda.FechaConsumo)
                Else
                    .TipoPago = txtTipo_Rentas.Text
                    .CuentaPago = txtCuenta_Renta.Text
                    .Predial = Transacciones.Select(Function(t) t.Predial).FirstOrDefault(Function(p) p <> "")
                End If
                .UsuarioAlta = usuario_session
                .MaquinaAlta = maquina
            End With

            Dim Detalles As New List(Of FacturaDet)
            For Each t As Ticket In Transacciones
                Dim Det As New FacturaDet
                With Det
                    .Partida = Detalles.Count + 1
                    .TipoProd = t.TipoProducto
                    .Producto = t.IDProducto
                    .Unidad = t.Unidad
                    .Cantidad = t.Cantidad
                    .PrecioU = t.PrecioUnitario
                    .IVA = t.IVA
                    .MontoIVA = t.MontoIVA
                    .Subtotal = t.Subtotal
                    .Total = t.Total
                    .Transaccion = t.Transaccion
                    .Descripcion = t.Producto
                End With
                Detalles.Add(Det)
            Next

            Dim Res As Resultado
            If clientecredito_actual.ClienteWelridor > 0 Then
                Res = ws.GuardaFacturaCredito(Enc, Detalles.ToArray, clientecredito_actual.ClienteWelridor, Area, 0, clientecredito_actual.DiasDeCredito)
            Else
                Res = ws.GuardaFactura(Enc, Detalles.ToArray)
            End If
            Mensaje(Res.Mensaje)
            If Res.Codigo <> 0 Then Return False

            NoFactura = Res.NoFactura
            LetraFolio = Res.LetraFolio
            RFCEmpresa = Res.RfcEmpresa
            Return True
        Catch ex As Exception
            Mensaje(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Prints the invoice just saved (NoFactura, LetraFolio, RFCEmpresa) as the Envios page prints.
    ''' </summary>
    Private Sub ImprimirDirecto()
        If ImprimirDirectoCredito() <> 0 Then Mensaje("No se pudo imprimir la factura " & LetraFolio & "-" & CStr(NoFactura))
    End Sub

    ''' <summary>
    ''' Enter busca el cliente por RFC; F4 abre la busqueda avanzada y busca el elegido.
    ''' </summary>
    Private Sub txtRFC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRFC.KeyDown
        If e.KeyCode = Keys.F4 Then
            busqueda = New RG.Controls.frmBuscar
            busqueda.FiltroActivos = False
            busqueda.Filtros = New List(Of String) From {"RFC", "Nombre"}
            busqueda.Campo_Retorno = "RFC"
            If busqueda.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            txtRFC.Text = busqueda.Valor
        ElseIf e.KeyCode <> Keys.Enter Then
            Exit Sub
        End If

        Try
            cliente = ws.ObtieneCliente(txtRFC.Text, 0, TipoBusqueda.RFC)
            If cliente.NoClienteUnico = 0 Then
                Mensaje("No existe un cliente con el RFC " & txtRFC.Text)
                txtRFC.Focus()
                Exit Sub
            End If
            cliente_actual = cliente
            clienteCredito = ws.ObtieneClienteCredito(CStr(Empresa_Actual.NoEmpresa), 0, cliente.RFC, Area, 0)
            clientecredito_actual = clienteCredito

            txtNombreCliente.Text = cliente.NombreFiscal
            txtNoCliente.Text = cliente.NoClienteUnico
            txtTelefono.Text = clienteCredito.Telefono
            txtTipo.Text = clienteCredito.TipoPago
            txtNumeroCta.Text = clienteCredito.CuentaPago
            lblCorreo.Text = String.Join(", ", ws.ObtieneCorreos(cliente.NoClienteUnico).Select(Function(c) c.Correo))

            Dim direcciones As Direccion() = ws.ObtieneDirecciones(cliente.NoClienteUnico)
            ctrDireccion.Visible = direcciones.Length > 0
            If direcciones.Length > 0 Then
                With ctrDireccion
                    .ID = direcciones(0).ID
                    .Calle = direcciones(0).Calle
                    .NoExt = direcciones(0).NoExt
                    .NoInt = direcciones(0).NoInt
                    .Colonia = direcciones(0).Colonia
                    .Ciudad = direcciones(0).Ciudad
                    .CodigoPostal = direcciones(0).CodigoPostal
                    .Direccion = direcciones(0).Direccion
                    .Refresh()
                End With
            End If
            dgManual.Enabled = True
        Catch ex As Exception
            Mensaje(ex.Message)
        End Try
    End Sub

    Private Sub busqueda_Buscar(ByVal Filtro As String, ByVal TipoBusqueda As Integer) Handles busqueda.Buscar
        _filtro = Filtro
        _tipo = TipoBusqueda
        ' While a search runs, a new request only changes the filter.
        If Not BackgroundWorker3.IsBusy Then
            busqueda.Cargando = True
            BackgroundWorker3.RunWorkerAsync()
        End If
    End Sub

    Private Sub BackgroundWorker3_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        Try
            dtb = Tools.Tools.ConvertToDataTable(ws.BuscaClientes(_filtro, _tipo))
        Catch ex As Exception
            dtb = New DataTable
        End Try
    End Sub

    Private Sub BackgroundWorker3_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker3.RunWorkerCompleted
        busqueda.Datos = dtb
        busqueda.Cargando = False
    End Sub

    ''' <summary>
    ''' Enter en la estacion empieza la factura nueva de esa estacion.
    ''' </summary>
    Private Sub cmbEstacionesCM_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbEstacionesCM.KeyDown
        If e.KeyCode = Keys.Enter Then EstadoNuevo1()
    End Sub

    Private Sub dgManual_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgManual.CellBeginEdit
        With dgManual
            ' Defaults are filled only on the first edit of a new line, while IVA is blank.
            If CStr(.Rows(e.RowIndex).Cells("colIVA1").Value) = "" Then
                If CStr(.Rows(e.RowIndex).Cells("colFecha1").Value) = "" Then
                    .Rows(e.RowIndex).Cells("colFecha1").Value = Format(Now, "yyyy-MM-dd HH:mm:ss")
                End If
                .Rows(e.RowIndex).Cells("colUnidad1").Value = "Litros"
                .Rows(e.RowIndex).Cells("colIVA1").Value = Empresa_Actual.IVA
            End If
        End With
    End Sub

    ''' <summary>
    ''' Despliega el calendario para la fecha de la linea.
    ''' </summary>
    Private Sub dgManual_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgManual.CellContentClick
        If e.RowIndex < 0 OrElse dgManual.Columns(e.ColumnIndex).Name <> "colFecha1" Then Exit Sub
        If frm IsNot Nothing Then frm.Dispose()
        btn = New MonthCalendar
        btn.Dock = DockStyle.Fill
        frm = New Form
        With frm
            .TopLevel = False
            .FormBorderStyle = Windows.Forms.FormBorderStyle.None
            .Size = New Drawing.Size(228, 165)
            .Controls.Add(btn)
        End With
        Me.Controls.Add(frm)
        frm.Location = Me.PointToClient(MousePosition)
        frm.Show()
        frm.BringToFront()
        Fila = e.RowIndex
        Columna = e.ColumnIndex
    End Sub

    Private Sub btn_DateSelected(ByVal sender As Object, ByVal e As DateRangeEventArgs) Handles btn.DateSelected
        dgManual.Rows(Fila).Cells(Columna).Value = Format(btn.SelectionRange.Start, "yyyy-MM-dd")
        frm.Dispose()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Al cambiar la fecha (calendario), el precio de ese dia y los importes.
    ''' </summary>
    Private Sub dgManual_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgManual.CellValueChanged
        If e.RowIndex >= 0 AndAlso dgManual.Columns(e.ColumnIndex).Name = "colFecha1" Then CalculaLinea1(e.RowIndex)
    End Sub

    ''' <summary>
    ''' Al cambiar el producto o la cantidad, el precio y los importes.
    ''' </summary>
    Private Sub dgManual_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgManual.CellEndEdit
        If dgManual.Columns(e.ColumnIndex).Name = "colDescripcion1" Or dgManual.Columns(e.ColumnIndex).Name = "colCantidad1" Then CalculaLinea1(e.RowIndex)
    End Sub

    ''' <summary>
    ''' Importes de la linea: el precio (con IVA) del producto en la estacion el dia de la linea;
    ''' Total = Cantidad x Precio; el subtotal le quita el IVA. Luego el total de la factura.
    ''' </summary>
    Private Sub CalculaLinea1(ByVal fila As Integer)
        Try
            With dgManual.Rows(fila)
                If CStr(.Cells("colDescripcion1").Value) = "" Then Exit Sub
                PrecioProd = ws.PrecioProducto(CInt(Split(.Cells("colDescripcion1").Value, " - ")(0)), Empresa_Actual.NoEstacion, CDate(.Cells("colFecha1").Value))
                .Cells("colPrecio2").Value = PrecioProd
                If CStr(.Cells("colCantidad1").Value) = "" Then .Cells("colCantidad1").Value = 0
                .Cells("colTotal1").Value = .Cells("colCantidad1").Value * PrecioProd
                .Cells("colSubtotal1").Value = .Cells("colTotal1").Value / (1 + Empresa_Actual.IVA)
                .Cells("colMonto1").Value = .Cells("colTotal1").Value - .Cells("colSubtotal1").Value
                .Cells("colPrecio1").Value = PrecioProd / (1 + Empresa_Actual.IVA)
            End With
            Dim st As Decimal = 0
            For Each r As DataGridViewRow In dgManual.Rows
                If CStr(r.Cells("colTotal1").Value) <> "" Then st += r.Cells("colTotal1").Value
            Next
            Label7.Text = FormatNumber(st, 2)
        Catch ex As Exception
        End Try
    End Sub
#End Region
End Class
