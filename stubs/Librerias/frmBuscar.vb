' Stand-in for the company's RG.Controls library: frmBuscar, the search dialog that lists what the caller finds and returns the chosen row.
Namespace RG.Controls

    ''' <summary>
    ''' The user types a text, picks a filter and presses Buscar: the dialog raises Buscar(text,
    ''' filter index) and the caller answers by setting Datos (from any thread), shown in the grid.
    ''' Aceptar (or a double click on a row) puts the row's Campo_Retorno value in Valor and closes
    ''' with OK; Cancelar closes with Cancel.
    ''' </summary>
    Public Class frmBuscar
        Inherits Form

        Public Event Buscar(ByVal Filtro As String, ByVal TipoBusqueda As Integer)

        Private txtFiltro As TextBox
        Private cboFiltros As ComboBox
        Private btnBuscar As Button
        Private lblCargando As Label
        Private dgDatos As DataGridView
        Private btnAceptar As Button
        Private btnCancelar As Button
        Private _Datos As DataTable
        Private _Filtros As New List(Of String)
        Private _Cargando As Boolean
        Private _Columna_Esconder As String = ""
        Private _Valor As String = ""

        Public Sub New()
            txtFiltro = New TextBox With {.Width = 250}
            cboFiltros = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 150}
            btnBuscar = New Button With {.Text = "Buscar", .AutoSize = True}
            lblCargando = New Label With {.Text = "Cargando...", .AutoSize = True, .Visible = False, .Padding = New Padding(0, 6, 0, 0)}
            dgDatos = New DataGridView
            btnAceptar = New Button With {.Text = "Aceptar", .AutoSize = True}
            btnCancelar = New Button With {.Text = "Cancelar", .AutoSize = True}

            Dim arriba As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 34, .WrapContents = False}
            arriba.Controls.AddRange(New Control() {txtFiltro, cboFiltros, btnBuscar, lblCargando})
            Dim abajo As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
            abajo.Controls.AddRange(New Control() {btnCancelar, btnAceptar})
            With dgDatos
                .Dock = DockStyle.Fill
                .ReadOnly = True
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End With

            Me.Controls.Add(dgDatos)
            Me.Controls.Add(abajo)
            Me.Controls.Add(arriba)
            Me.Text = "Buscar"
            Me.Size = New Size(700, 450)
            Me.StartPosition = FormStartPosition.CenterParent
            Me.AcceptButton = btnBuscar
            Me.CancelButton = btnCancelar

            AddHandler btnBuscar.Click, AddressOf Buscar_Click
            AddHandler btnAceptar.Click, AddressOf Aceptar_Click
            AddHandler btnCancelar.Click, AddressOf Cancelar_Click
            AddHandler dgDatos.CellDoubleClick, AddressOf Datos_CellDoubleClick
            AddHandler dgDatos.DataBindingComplete, AddressOf Datos_DataBindingComplete
        End Sub

        Public Property Datos() As DataTable
            Get
                Return _Datos
            End Get
            Set(ByVal value As DataTable)
                If Me.InvokeRequired Then
                    Me.Invoke(New Action(Sub() Me.Datos = value))
                    Return
                End If
                _Datos = value
                dgDatos.DataSource = value
                EsconderColumna()
            End Set
        End Property

        Public Property Cargando() As Boolean
            Get
                Return _Cargando
            End Get
            Set(ByVal value As Boolean)
                If Me.InvokeRequired Then
                    Me.Invoke(New Action(Sub() Me.Cargando = value))
                    Return
                End If
                _Cargando = value
                lblCargando.Visible = value
                btnBuscar.Enabled = Not value
                Me.UseWaitCursor = value
            End Set
        End Property

        Public Property FiltroActivos() As Boolean

        Public Property Filtros() As List(Of String)
            Get
                Return _Filtros
            End Get
            Set(ByVal value As List(Of String))
                _Filtros = If(value, New List(Of String))
                cboFiltros.Items.Clear()
                For Each f As String In _Filtros
                    cboFiltros.Items.Add(f)
                Next
                If cboFiltros.Items.Count > 0 Then cboFiltros.SelectedIndex = 0
            End Set
        End Property

        Public Property Columna_Esconder() As String
            Get
                Return _Columna_Esconder
            End Get
            Set(ByVal value As String)
                _Columna_Esconder = value
                EsconderColumna()
            End Set
        End Property

        Public Property Campo_Retorno() As String = ""

        Public ReadOnly Property Valor() As String
            Get
                Return _Valor
            End Get
        End Property

        Private Sub EsconderColumna()
            If String.IsNullOrEmpty(_Columna_Esconder) Then Exit Sub
            If dgDatos.Columns.Contains(_Columna_Esconder) Then dgDatos.Columns(_Columna_Esconder).Visible = False
        End Sub

        Private Sub Datos_DataBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs)
            EsconderColumna()
        End Sub

        Private Sub Buscar_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Buscar(txtFiltro.Text, cboFiltros.SelectedIndex)
        End Sub

        Private Sub Aceptar_Click(ByVal sender As Object, ByVal e As EventArgs)
            If dgDatos.CurrentRow Is Nothing Then
                MsgBox("Seleccione un registro", MsgBoxStyle.Information, Me.Text)
                Exit Sub
            End If
            Elegir(dgDatos.CurrentRow.Index)
        End Sub

        Private Sub Datos_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex >= 0 Then Elegir(e.RowIndex)
        End Sub

        Private Sub Elegir(ByVal fila As Integer)
            Dim v As Object = Nothing
            If dgDatos.Columns.Contains(Campo_Retorno) Then v = dgDatos.Rows(fila).Cells(Campo_Retorno).Value
            If v Is Nothing OrElse IsDBNull(v) Then _Valor = "" Else _Valor = CStr(v)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End Sub

        Private Sub Cancelar_Click(ByVal sender As Object, ByVal e As EventArgs)
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End Sub

    End Class

End Namespace
