' Stand-in for the company's RG.Controls library: ctrBarraMenusDinamico, a window's top bar with a title and buttons added at run time.
Namespace RG.Controls

    ''' <summary>
    ''' A bar with the title on the left, the buttons added with AgregarBoton (each raises ClickBoton
    ''' with its caption) and, on the right, the window buttons: Minimizar minimizes the window and
    ''' Cerrar raises Cerrar. Home, Imprimir and Opciones are shown or hidden as set.
    ''' </summary>
    Public Class ctrBarraMenusDinamico
        Inherits UserControl

        Public Event ClickBoton(ByVal Nombre As String)
        Public Event Cerrar()

        Private lblTitulo As Label
        Private flpBotones As FlowLayoutPanel
        Private flpVentana As FlowLayoutPanel
        Private btnHome As Button
        Private btnImprimir As Button
        Private btnOpciones As Button
        Private btnMinimizar As Button
        Private btnCerrar As Button
        Private _ColorFondo As ModGeneral.Fondo = ModGeneral.Fondo.Defecto
        Private _ColorLtras As ModGeneral.ColorLetras = ModGeneral.ColorLetras.Blanco
        Private _HomeVisible As Boolean = True
        Private _ImprimirVisible As Boolean = True
        Private _OpcionesVisible As Boolean = True
        Private _MinimizarVisible As Boolean = True
        Private _CerrarVisible As Boolean = True

        Public Sub New()
            lblTitulo = New Label
            flpBotones = New FlowLayoutPanel
            flpVentana = New FlowLayoutPanel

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
                .AutoScroll = True
            End With
            With flpVentana
                .Dock = DockStyle.Right
                .AutoSize = True
                .WrapContents = False
            End With

            btnHome = BotonVentana("Inicio")
            btnImprimir = BotonVentana("Imprimir")
            btnOpciones = BotonVentana("Opciones")
            btnMinimizar = BotonVentana("_")
            btnCerrar = BotonVentana("X")
            AddHandler btnMinimizar.Click, AddressOf Minimizar_Click
            AddHandler btnCerrar.Click, AddressOf Cerrar_Click

            Me.Controls.Add(flpBotones)
            Me.Controls.Add(flpVentana)
            Me.Controls.Add(lblTitulo)
            Me.Height = 54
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

        Public Property HomeVisible() As Boolean
            Get
                Return _HomeVisible
            End Get
            Set(ByVal value As Boolean)
                _HomeVisible = value
                btnHome.Visible = value
            End Set
        End Property

        Public Property ImprimirVisible() As Boolean
            Get
                Return _ImprimirVisible
            End Get
            Set(ByVal value As Boolean)
                _ImprimirVisible = value
                btnImprimir.Visible = value
            End Set
        End Property

        Public Property OpcionesVisible() As Boolean
            Get
                Return _OpcionesVisible
            End Get
            Set(ByVal value As Boolean)
                _OpcionesVisible = value
                btnOpciones.Visible = value
            End Set
        End Property

        Public Property MinimizarVisible() As Boolean
            Get
                Return _MinimizarVisible
            End Get
            Set(ByVal value As Boolean)
                _MinimizarVisible = value
                btnMinimizar.Visible = value
            End Set
        End Property

        Public Property CerrarVisible() As Boolean
            Get
                Return _CerrarVisible
            End Get
            Set(ByVal value As Boolean)
                _CerrarVisible = value
                btnCerrar.Visible = value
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

        Public Sub AgregarBoton(ByVal Nombre As String, Optional ByVal Imagen As Image = Nothing, Optional ByVal x As Object = Nothing)
            Dim b As New Button
            With b
                .Text = Nombre
                .Name = "btn" & Nombre
                .Image = Imagen
                .TextImageRelation = TextImageRelation.ImageBeforeText
                .AutoSize = True
                .UseVisualStyleBackColor = True
                .ForeColor = Color.Black
            End With
            AddHandler b.Click, AddressOf Boton_Click
            flpBotones.Controls.Add(b)
        End Sub

        Public Sub QuitarBotones()
            While flpBotones.Controls.Count > 0
                Dim c As Control = flpBotones.Controls(0)
                flpBotones.Controls.RemoveAt(0)
                c.Dispose()
            End While
        End Sub

        Private Function BotonVentana(ByVal texto As String) As Button
            Dim b As New Button
            With b
                .Text = texto
                .AutoSize = True
                .UseVisualStyleBackColor = True
                .ForeColor = Color.Black
            End With
            flpVentana.Controls.Add(b)
            Return b
        End Function

        Private Sub Boton_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent ClickBoton(CType(sender, Button).Text)
        End Sub

        Private Sub Minimizar_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim f As Form = Me.FindForm()
            If f IsNot Nothing Then f.WindowState = FormWindowState.Minimized
        End Sub

        Private Sub Cerrar_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Cerrar()
        End Sub

        Private Sub AplicarColores()
            ModGeneral.PonerFondo(Me, ModGeneral.ColorFondo(_ColorFondo))
            lblTitulo.ForeColor = ModGeneral.ColorLetra(_ColorLtras)
        End Sub

    End Class

End Namespace
