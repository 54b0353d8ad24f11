' Stand-in for the company's RG.Controls library: ctrBarraMenus, a pop-up's top bar with an icon, a title and fixed buttons.
Namespace RG.Controls

    ''' <summary>
    ''' A bar with an icon and a title, the fixed buttons (Aceptar, Cancelar, Consultar, Editar,
    ''' Guardar, Mas, Nuevo, each shown when its Boton* property is True), five option buttons
    ''' (Opcion1..5) and the window buttons. Aceptar raises Aceptar and Cancelar raises Cancelar.
    ''' </summary>
    Public Class ctrBarraMenus
        Inherits UserControl

        Public Event Aceptar()
        Public Event Cancelar()

        Private picIcono As PictureBox
        Private lblTitulo As Label
        Private flpBotones As FlowLayoutPanel
        Private flpVentana As FlowLayoutPanel
        Private btnAceptar, btnCancelar, btnConsultar, btnEditar, btnGuardar, btnMas, btnNuevo As Button
        Private btnOpcion(4) As Button
        Private btnHome, btnImprimir, btnOpciones, btnMinimizar, btnCerrar As Button
        Private _ColorFondo As ModGeneral.Fondo = ModGeneral.Fondo.Defecto
        Private _ColorLtras As ModGeneral.ColorLetras = ModGeneral.ColorLetras.Blanco
        ' The Visible/Boton* values as set; a button's own Visible reads False while its bar is hidden.
        Private visibles As New Dictionary(Of Button, Boolean)

        Public Sub New()
            picIcono = New PictureBox
            lblTitulo = New Label
            flpBotones = New FlowLayoutPanel
            flpVentana = New FlowLayoutPanel

            With picIcono
                .Dock = DockStyle.Left
                .Width = 48
                .SizeMode = PictureBoxSizeMode.Zoom
            End With
            With lblTitulo
                .Dock = DockStyle.Left
                .AutoSize = True
                .Padding = New Padding(6, 0, 12, 0)
                .Font = New Font(Me.Font.FontFamily, 12.0!, FontStyle.Bold)
                .TextAlign = ContentAlignment.MiddleLeft
                .Text = "App Name"
            End With
            With flpBotones
                .Dock = DockStyle.Fill
                .WrapContents = False
            End With
            With flpVentana
                .Dock = DockStyle.Right
                .AutoSize = True
                .WrapContents = False
            End With

            btnNuevo = NuevoBoton(flpBotones, "Nuevo")
            btnEditar = NuevoBoton(flpBotones, "Editar")
            btnGuardar = NuevoBoton(flpBotones, "Guardar")
            btnConsultar = NuevoBoton(flpBotones, "Consultar")
            btnMas = NuevoBoton(flpBotones, "Mas")
            btnAceptar = NuevoBoton(flpBotones, "Aceptar")
            btnCancelar = NuevoBoton(flpBotones, "Cancelar")
            For i As Integer = 0 To 4
                btnOpcion(i) = NuevoBoton(flpBotones, "")
                Poner(btnOpcion(i), False)
            Next
            btnHome = NuevoBoton(flpVentana, "Inicio")
            btnImprimir = NuevoBoton(flpVentana, "Imprimir")
            btnOpciones = NuevoBoton(flpVentana, "Opciones")
            btnMinimizar = NuevoBoton(flpVentana, "_")
            btnCerrar = NuevoBoton(flpVentana, "X")
            AddHandler btnAceptar.Click, AddressOf Aceptar_Click
            AddHandler btnCancelar.Click, AddressOf Cancelar_Click
            AddHandler btnMinimizar.Click, AddressOf Minimizar_Click
            AddHandler btnCerrar.Click, AddressOf Cerrar_Click

            Me.Controls.Add(flpBotones)
            Me.Controls.Add(flpVentana)
            Me.Controls.Add(lblTitulo)
            Me.Controls.Add(picIcono)
            Me.Height = 48
            AplicarColores()
        End Sub

        Public Property Titulo() As String
            Get
                Return lblTitulo.Text
            End Get
            Set(ByVal value As String)
                lblTitulo.Text = value
            End Set
        End Property

        Public Property Icono() As Image
            Get
                Return picIcono.Image
            End Get
            Set(ByVal value As Image)
                picIcono.Image = value
            End Set
        End Property

        Public Property ColorFondo() As ModGeneral.Fondo
            Get
                Return _ColorFondo
            End Get
            Set(ByVal value As ModGeneral.Fondo)
                _ColorFondo = value
                AplicarColores()
            End Set
        End Property

        Public Property ColorLtras() As ModGeneral.ColorLetras
            Get
                Return _ColorLtras
            End Get
            Set(ByVal value As ModGeneral.ColorLetras)
                _ColorLtras = value
                AplicarColores()
            End Set
        End Property

#Region "Botones"
        Public Property BotonAceptar() As Boolean
            Get
                Return visibles(btnAceptar)
            End Get
            Set(ByVal value As Boolean)
                Poner(btnAceptar, value)
            End Set
        End Property

        Public Property BotonCancelar() As Boolean
            Get
                Return visibles(btnCancelar)
            End Get
            Set(ByVal value As Boolean)
                Poner(btnCancelar, value)
            End Set
        End Property

        Public Property BotonConsultar() As Boolean
            Get
                Return visibles(btnConsultar)
            End Get
            Set(ByVal value As Boolean)
                Poner(btnConsultar, value)
            End Set
        End Property

        Public Property BotonEditar() As Boolean
            Get
                Return visibles(btnEditar)
            End Get
            Set(ByVal value As Boolean)
                Poner(btnEditar, value)
            End Set
        End Property

        Public Property BotonGuardar() As Boolean
            Get
                Return visibles(btnGuardar)
            End Get
            Set(ByVal value As Boolean)
                Poner(btnGuardar, value)
            End Set
        End Property

        Public Property BotonMas() As Boolean
            Get
                Return visibles(btnMas)
            End Get
            Set(ByVal value As Boolean)
                Poner(btnMas, value)
            End Set
        End Property

        Public Property BotonNuevo() As Boolean
            Get
                Return visibles(btnNuevo)
            End Get
            Set(ByVal value As Boolean)
                Poner(btnNuevo, value)
            End Set
        End Property
#End Region

#Region "Ventana"
        Public Property HomeVisible() As Boolean
            Get
                Return visibles(btnHome)
            End Get
            Set(ByVal value As Boolean)
                Poner(btnHome, value)
            End Set
        End Property

        Public Property ImprimirVisible() As Boolean
            Get
                Return visibles(btnImprimir)
            End Get
            Set(ByVal value As Boolean)
                Poner(btnImprimir, value)
            End Set
        End Property

        Public Property OpcionesVisible() As Boolean
            Get
                Return visibles(btnOpciones)
            End Get
            Set(ByVal value As Boolean)
                Poner(btnOpciones, value)
            End Set
        End Property

        Public Property MinimizarVisible() As Boolean
            Get
                Return visibles(btnMinimizar)
            End Get
            Set(ByVal value As Boolean)
                Poner(btnMinimizar, value)
            End Set
        End Property

        Public Property CerrarVisible() As Boolean
            Get
                Return visibles(btnCerrar)
            End Get
            Set(ByVal value As Boolean)
                Poner(btnCerrar, value)
            End Set
        End Property
#End Region

#Region "Opciones"
        Public Property Opcion1Image() As Image
            Get
                Return btnOpcion(0).Image
            End Get
            Set(ByVal value As Image)
                btnOpcion(0).Image = value
            End Set
        End Property

        Public Property Opcion1Texto() As String
            Get
                Return btnOpcion(0).Text
            End Get
            Set(ByVal value As String)
                btnOpcion(0).Text = value
            End Set
        End Property

        Public Property Opcion1Visible() As Boolean
            Get
                Return visibles(btnOpcion(0))
            End Get
            Set(ByVal value As Boolean)
                Poner(btnOpcion(0), value)
            End Set
        End Property

        Public Property Opcion2Image() As Image
            Get
                Return btnOpcion(1).Image
            End Get
            Set(ByVal value As Image)
                btnOpcion(1).Image = value
            End Set
        End Property

        Public Property Opcion2Texto() As String
            Get
                Return btnOpcion(1).Text
            End Get
            Set(ByVal value As String)
                btnOpcion(1).Text = value
            End Set
        End Property

        Public Property Opcion2Visible() As Boolean
            Get
                Return visibles(btnOpcion(1))
            End Get
            Set(ByVal value As Boolean)
                Poner(btnOpcion(1), value)
            End Set
        End Property

        Public Property Opcion3Image() As Image
            Get
                Return btnOpcion(2).Image
            End Get
            Set(ByVal value As Image)
                btnOpcion(2).Image = value
            End Set
        End Property

        Public Property Opcion3Texto() As String
            Get
                Return btnOpcion(2).Text
            End Get
            Set(ByVal value As String)
                btnOpcion(2).Text = value
            End Set
        End Property

        Public Property Opcion3Visible() As Boolean
            Get
                Return visibles(btnOpcion(2))
            End Get
            Set(ByVal value As Boolean)
                Poner(btnOpcion(2), value)
            End Set
        End Property

        Public Property Opcion4Image() As Image
            Get
                Return btnOpcion(3).Image
            End Get
            Set(ByVal value As Image)
                btnOpcion(3).Image = value
            End Set
        End Property

        Public Property Opcion4Texto() As String
            Get
                Return btnOpcion(3).Text
            End Get
            Set(ByVal value As String)
                btnOpcion(3).Text = value
            End Set
        End Property

        Public Property Opcion4Visible() As Boolean
            Get
                Return visibles(btnOpcion(3))
            End Get
            Set(ByVal value As Boolean)
                Poner(btnOpcion(3), value)
            End Set
        End Property

        Public Property Opcion5Image() As Image
            Get
                Return btnOpcion(4).Image
            End Get
            Set(ByVal value As Image)
                btnOpcion(4).Image = value
            End Set
        End Property

        Public Property Opcion5Texto() As String
            Get
                Return btnOpcion(4).Text
            End Get
            Set(ByVal value As String)
                btnOpcion(4).Text = value
            End Set
        End Property

        Public Property Opcion5Visible() As Boolean
            Get
                Return visibles(btnOpcion(4))
            End Get
            Set(ByVal value As Boolean)
                Poner(btnOpcion(4), value)
            End Set
        End Property
#End Region

        Private Function NuevoBoton(ByVal barra As FlowLayoutPanel, ByVal texto As String) As Button
            Dim b As New Button
            With b
                .Text = texto
                .AutoSize = True
                .TextImageRelation = TextImageRelation.ImageBeforeText
                .UseVisualStyleBackColor = True
                .ForeColor = Color.Black
            End With
            barra.Controls.Add(b)
            visibles(b) = True
            Return b
        End Function

        Private Sub Poner(ByVal b As Button, ByVal visible As Boolean)
            visibles(b) = visible
            b.Visible = visible
        End Sub

        Private Sub Aceptar_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Aceptar()
        End Sub

        Private Sub Cancelar_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Cancelar()
        End Sub

        Private Sub Minimizar_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim f As Form = Me.FindForm()
            If f IsNot Nothing Then f.WindowState = FormWindowState.Minimized
        End Sub

        ' The program handles no close event of this bar: the close button closes the window.
        Private Sub Cerrar_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim f As Form = Me.FindForm()
            If f IsNot Nothing Then f.Close()
        End Sub

        Private Sub AplicarColores()
            ModGeneral.PonerFondo(Me, ModGeneral.ColorFondo(_ColorFondo))
            lblTitulo.ForeColor = ModGeneral.ColorLetra(_ColorLtras)
        End Sub

    End Class

End Namespace
