''' <summary>
''' Station, company and client of the Rentas page. The station's "Nueva Factura" (shown with
''' PermisoAgregarFactura) takes the station's company and raises Busqueda_Permitida; the client is
''' then found by RFC or client number (Enter, or F4 for the advanced search) and shown with its
''' e-mails and its addresses as ctrDireccion cards, and Busqueda_Correcta is raised. Errors are
''' raised as Error_Datos; choosing an address card raises DireccionSeleccionada with its ID.
''' </summary>
Public Class ctrDatos

    Public Event Busqueda_Permitida()
    Public Event Busqueda_Correcta()
    Public Event Error_Datos(ByVal Mensaje As String)
    Public Event DireccionSeleccionada(ByVal ID As Integer)

    Private _Empresa As New wsFactura.Empresa
    Private _Cliente As New wsFactura.Cliente
    Private _ClienteCredito As New wsFactura.ClienteCredito

    Private WithEvents busqueda As RG.Controls.frmBuscar
    Private dtb As New DataTable
    Private _filtro As String
    Private _tipo As Integer

    ''' <summary>
    ''' The stations (ID, NOMBRE) of the station combo.
    ''' </summary>
    Public Property DatosEstaciones As DataTable
        Get
            Return cboEstaciones.DataSource
        End Get
        Set(ByVal value As DataTable)
            cboEstaciones.DataSource = value
            cboEstaciones.DisplayMember = "NOMBRE"
            cboEstaciones.ValueMember = "ID"
        End Set
    End Property

    ''' <summary>
    ''' Shows the "Nueva Factura" button.
    ''' </summary>
    Public Property PermisoAgregarFactura As Boolean
        Get
            Return btnNuevo.Visible
        End Get
        Set(ByVal value As Boolean)
            btnNuevo.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' The payment type and account for each address card, by the card's ID (its place in the
    ''' client's list); (0) also when the client has no address.
    ''' </summary>
    Public Property TipoPago As String()
    Public Property CuentaPago As String()

    ''' <summary>
    ''' The company of the station of the current invoice (empty until "Nueva Factura").
    ''' </summary>
    Public ReadOnly Property Empresa As wsFactura.Empresa
        Get
            Return _Empresa
        End Get
    End Property

    Public ReadOnly Property Cliente As wsFactura.Cliente
        Get
            Return _Cliente
        End Get
    End Property

    Public ReadOnly Property ClienteCredito As wsFactura.ClienteCredito
        Get
            Return _ClienteCredito
        End Get
    End Property

    ''' <summary>
    ''' The client can be searched.
    ''' </summary>
    Public Sub Habilita()
        gbCliente.Enabled = True
        gbDirecciones.Enabled = True
        txtRFC.Focus()
    End Sub

    ''' <summary>
    ''' Only the station and "Nueva Factura" stay usable.
    ''' </summary>
    Public Sub Deshabilita()
        gbCliente.Enabled = False
        gbDirecciones.Enabled = False
    End Sub

    ''' <summary>
    ''' Forgets the client, its addresses and payment data; the company stays.
    ''' </summary>
    Public Sub Limpiar()
        _Cliente = New wsFactura.Cliente
        _ClienteCredito = New wsFactura.ClienteCredito
        TipoPago = Nothing
        CuentaPago = Nothing
        txtRFC.Clear()
        txtClienteUnico.Clear()
        txtNombreFiscal.Clear()
        lblCorreo.Text = ""
        While flpDirecciones.Controls.Count > 0
            flpDirecciones.Controls(0).Dispose()
        End While
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        Try
            If cboEstaciones.SelectedValue Is Nothing Then
                _Empresa = New wsFactura.Empresa
            Else
                _Empresa = ws.ObtieneEmpresa(CInt(cboEstaciones.SelectedValue))
            End If
            lblEmpresa.Text = _Empresa.RFCEmpresa & "  " & _Empresa.NombreEmpresa
            RaiseEvent Busqueda_Permitida()
        Catch ex As Exception
            RaiseEvent Error_Datos(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter busca el cliente por RFC o por numero; F4 abre la busqueda avanzada.
    ''' </summary>
    Private Sub txtRFC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRFC.KeyDown, txtClienteUnico.KeyDown
        If e.KeyCode = Keys.F4 Then
            busqueda = New RG.Controls.frmBuscar
            busqueda.FiltroActivos = False
            busqueda.Filtros = New List(Of String) From {"RFC", "Nombre"}
            busqueda.Campo_Retorno = "RFC"
            If busqueda.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtRFC.Text = busqueda.Valor
                BuscaCliente(frmFacturasE.TipoBusqueda.RFC)
            End If
        ElseIf e.KeyCode = Keys.Enter Then
            If sender Is txtRFC Then
                BuscaCliente(frmFacturasE.TipoBusqueda.RFC)
            ElseIf IsNumeric(txtClienteUnico.Text) Then
                BuscaCliente(frmFacturasE.TipoBusqueda.ClienteUnico)
            Else
                RaiseEvent Error_Datos("El numero de cliente debe ser numerico")
            End If
        End If
    End Sub

    Private Sub BuscaCliente(ByVal Tipo As frmFacturasE.TipoBusqueda)
        Try
            Dim encontrado As wsFactura.Cliente = ws.ObtieneCliente(txtRFC.Text, Val(txtClienteUnico.Text), Tipo)
            If encontrado.NoClienteUnico = 0 Then
                RaiseEvent Error_Datos("No existe el cliente, verifique el RFC o el numero de cliente")
                Exit Sub
            End If
            Limpiar()
            _Cliente = encontrado
            _ClienteCredito = ws.ObtieneClienteCredito(CStr(_Empresa.NoEmpresa), 0, encontrado.RFC, 0, 0)
            txtRFC.Text = encontrado.RFC
            txtClienteUnico.Text = encontrado.NoClienteUnico
            txtNombreFiscal.Text = encontrado.NombreFiscal
            lblCorreo.Text = String.Join(", ", ws.ObtieneCorreos(encontrado.NoClienteUnico).Select(Function(c) c.Correo))

            Dim direcciones As wsFactura.Direccion() = ws.ObtieneDirecciones(encontrado.NoClienteUnico)
            For i As Integer = 0 To direcciones.Length - 1
                Dim tarjeta As New ctrDireccion
                With tarjeta
                    .ID = i
                    .Calle = direcciones(i).Calle
                    .NoExt = direcciones(i).NoExt
                    .NoInt = direcciones(i).NoInt
                    .Colonia = direcciones(i).Colonia
                    .Ciudad = direcciones(i).Ciudad
                    .CodigoPostal = direcciones(i).CodigoPostal
                    .Direccion = direcciones(i).Direccion
                    .Width = flpDirecciones.ClientSize.Width - 25
                    .SePuedeSeleccionar = True
                    .Seleccion = (i = 0)
                    .Refresh()
                End With
                AddHandler tarjeta.chkSeleccion.CheckedChanged, AddressOf Direccion_CheckedChanged
                flpDirecciones.Controls.Add(tarjeta)
            Next

            ' The client's payment data serves every address.
            TipoPago = Enumerable.Repeat(_ClienteCredito.TipoPago, Math.Max(direcciones.Length, 1)).ToArray()
            CuentaPago = Enumerable.Repeat(_ClienteCredito.CuentaPago, Math.Max(direcciones.Length, 1)).ToArray()
            RaiseEvent Busqueda_Correcta()
        Catch ex As Exception
            RaiseEvent Error_Datos(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One address chosen at a time.
    ''' </summary>
    Private Sub Direccion_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not CType(sender, CheckBox).Checked Then Exit Sub
        Dim elegida As ctrDireccion = CType(CType(sender, CheckBox).Parent, ctrDireccion)
        For Each tarjeta As ctrDireccion In flpDirecciones.Controls
            If tarjeta IsNot elegida Then tarjeta.Seleccion = False
        Next
        RaiseEvent DireccionSeleccionada(elegida.ID)
    End Sub

    Private Sub busqueda_Buscar(ByVal Filtro As String, ByVal TipoBusqueda As Integer) Handles busqueda.Buscar
        _filtro = Filtro
        _tipo = TipoBusqueda
        If Not BackgroundWorker1.IsBusy Then
            busqueda.Cargando = True
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            dtb = Tools.Tools.ConvertToDataTable(ws.BuscaClientes(_filtro, _tipo))
        Catch ex As Exception
            dtb = New DataTable
        End Try
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        busqueda.Datos = dtb
        busqueda.Cargando = False
    End Sub
End Class
