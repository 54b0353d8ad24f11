' Stand-in for the company's RG.Controls library: frmPlantilla, the window template with a title, an icon and a button bar.
Namespace RG.Controls

    ''' <summary>
    ''' A window whose top strip holds the icon, the title (Titulo) and a bar of buttons. Each
    ''' button added with AgregarBoton raises BotonPresionado with its caption. The derived form
    ''' fills the rest of the window with its own controls (its left menu included).
    ''' </summary>
    Public Class frmPlantilla
        Inherits Form

        Public Event BotonPresionado(ByVal Nombre As String)

        Private pnlSuperior As Panel
        Private picIcono As PictureBox
        Private lblTitulo As Label
        Private flpBotones As FlowLayoutPanel
        Private _ColorFondo As ModGeneral.Fondo = ModGeneral.Fondo.Defecto
        Private _Usuario As String = ""

        Public Sub New()
            pnlSuperior = New Panel
            picIcono = New PictureBox
            lblTitulo = New Label
            flpBotones = New FlowLayoutPanel

            With picIcono
                .Dock = DockStyle.Left
                .Width = 64
                .SizeMode = PictureBoxSizeMode.Zoom
            End With
            With lblTitulo
                .Dock = DockStyle.Top
                .Height = 26
                .Font = New Font(Me.Font.FontFamily, 12.0!, FontStyle.Bold)
                .TextAlign = ContentAlignment.MiddleLeft
            End With
            With flpBotones
                .Dock = DockStyle.Fill
                .FlowDirection = FlowDirection.LeftToRight
                .WrapContents = False
                .AutoScroll = True
            End With
            With pnlSuperior
                .Dock = DockStyle.Top
                .Height = 67
                .Controls.Add(flpBotones)
                .Controls.Add(lblTitulo)
                .Controls.Add(picIcono)
            End With
            Me.Controls.Add(pnlSuperior)
            AplicarColores()

            ' In production the user comes from the sign-in that starts the program; here it is
            ' the first command-line argument.
            Dim args As String() = Environment.GetCommandLineArgs()
            If args.Length > 1 Then _Usuario = args(1)
        End Sub

        Public Property Titulo() As String
            Get
                Return lblTitulo.Text
            End Get
            Set(ByVal value As String)
                lblTitulo.Text = value
                Me.Text = value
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

        Public Property Usuario() As String
            Get
                Return _Usuario
            End Get
            Set(ByVal value As String)
                _Usuario = value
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

        Public Sub AgregarBoton(ByVal Nombre As String, Optional ByVal Imagen As Image = Nothing, Optional ByVal x As Object = Nothing)
            Dim b As New Button
            With b
                .Text = Nombre
                .Name = "btn" & Nombre
                .Image = Imagen
                .TextImageRelation = TextImageRelation.ImageBeforeText
                .AutoSize = True
                .Height = 32
                .UseVisualStyleBackColor = True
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

        Public Sub Mensaje(ByVal Texto As String)
            MessageBox.Show(Texto, Titulo)
        End Sub

        Private Sub Boton_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent BotonPresionado(CType(sender, Button).Text)
        End Sub

        Private Sub AplicarColores()
            Dim fondo As Color = ModGeneral.ColorFondo(_ColorFondo)
            ModGeneral.PonerFondo(pnlSuperior, fondo)
            If fondo.GetBrightness() < 0.5 Then
                lblTitulo.ForeColor = Color.White
            Else
                lblTitulo.ForeColor = Color.Black
            End If
        End Sub

    End Class

End Namespace
