' Stand-in for the company's RG.Controls library: ctrBotonFijo, a menu button with an image that changes when it is selected.
Namespace RG.Controls

    ''' <summary>
    ''' A flat button showing Texto under its image: Imagen normally, ImagenSeleccionada while
    ''' Seleccionado is True.
    ''' </summary>
    Public Class ctrBotonFijo
        Inherits Button

        Private _Imagen As Image
        Private _ImagenSeleccionada As Image
        Private _Seleccionado As Boolean

        Public Sub New()
            Me.FlatStyle = FlatStyle.Flat
            Me.TextImageRelation = TextImageRelation.ImageAboveText
            Me.ImageAlign = ContentAlignment.TopCenter
            Me.TextAlign = ContentAlignment.BottomCenter
            Me.Size = New Size(56, 64)
            Me.Margin = New Padding(0, 0, 0, 2)
        End Sub

        Public Property Texto() As String
            Get
                Return Me.Text
            End Get
            Set(ByVal value As String)
                Me.Text = value
            End Set
        End Property

        Public Property ColorBoton() As Color
            Get
                Return Me.BackColor
            End Get
            Set(ByVal value As Color)
                ModGeneral.PonerFondo(Me, value)
            End Set
        End Property

        Public Property ColorBorde() As Color
            Get
                Return Me.FlatAppearance.BorderColor
            End Get
            Set(ByVal value As Color)
                Me.FlatAppearance.BorderColor = value
            End Set
        End Property

        Public Property ColorLetra() As Color
            Get
                Return Me.ForeColor
            End Get
            Set(ByVal value As Color)
                Me.ForeColor = value
            End Set
        End Property

        Public Property TamañoBorde() As Integer
            Get
                Return Me.FlatAppearance.BorderSize
            End Get
            Set(ByVal value As Integer)
                Me.FlatAppearance.BorderSize = value
            End Set
        End Property

        Public Property Imagen() As Image
            Get
                Return _Imagen
            End Get
            Set(ByVal value As Image)
                _Imagen = value
                MostrarImagen()
            End Set
        End Property

        Public Property ImagenSeleccionada() As Image
            Get
                Return _ImagenSeleccionada
            End Get
            Set(ByVal value As Image)
                _ImagenSeleccionada = value
                MostrarImagen()
            End Set
        End Property

        Public Property Seleccionado() As Boolean
            Get
                Return _Seleccionado
            End Get
            Set(ByVal value As Boolean)
                _Seleccionado = value
                MostrarImagen()
            End Set
        End Property

        Private Sub MostrarImagen()
            If _Seleccionado AndAlso _ImagenSeleccionada IsNot Nothing Then
                Me.Image = _ImagenSeleccionada
            Else
                Me.Image = _Imagen
            End If
        End Sub

    End Class

End Namespace
