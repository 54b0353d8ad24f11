' Stand-in for the company's RG.Controls library: ModGeneral, the colour schemes that its bars and windows take.
Namespace RG.Controls

    Public Module ModGeneral

        Public Enum Fondo
            Azul
            Blanco
            Claro
            Defecto
            Gradiente
            Gris
            Oscuro
            Transparente
            bgColorAzul
        End Enum

        Public Enum ColorLetras
            Blanco
            Claro
            Negro
            PretoSobreBlanco
            bgColorBlanco
        End Enum

        ''' <summary>
        ''' The background colour of a scheme.
        ''' </summary>
        Public Function ColorFondo(ByVal f As Fondo) As Color
            Select Case f
                Case Fondo.Azul
                    Return Color.FromArgb(0, 84, 147)
                Case Fondo.bgColorAzul
                    Return Color.FromArgb(31, 78, 121)
                Case Fondo.Blanco
                    Return Color.White
                Case Fondo.Claro
                    Return Color.WhiteSmoke
                Case Fondo.Gradiente
                    Return Color.SteelBlue
                Case Fondo.Gris
                    Return Color.Gray
                Case Fondo.Oscuro
                    Return Color.FromArgb(40, 40, 40)
                Case Fondo.Transparente
                    Return Color.Transparent
                Case Else
                    Return Color.FromArgb(64, 64, 64)
            End Select
        End Function

        ' The colour of the letters of a scheme (used by the bars' ColorLtras).
        Friend Function ColorLetra(ByVal c As ColorLetras) As Color
            Select Case c
                Case ColorLetras.Negro, ColorLetras.PretoSobreBlanco
                    Return Color.Black
                Case ColorLetras.Claro
                    Return Color.Gainsboro
                Case Else
                    Return Color.White
            End Select
        End Function

        ' Sets a control's background, falling back to its parent's colour where the control
        ' cannot take a transparent one.
        Friend Sub PonerFondo(ByVal ctl As Control, ByVal c As Color)
            Try
                ctl.BackColor = c
            Catch ex As ArgumentException
                ctl.BackColor = SystemColors.Control
            End Try
        End Sub

    End Module

End Namespace
