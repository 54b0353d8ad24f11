''' <summary>
''' Shows one voucher code: CargaVale or the string constructor split the code into station, value,
''' folio and check-digit fields, show the folio and value on the labels, and reset the status to
''' Pendiente. Assigning Estatus stores the state and restyles the icon and status label. The
''' parameterless constructor leaves the fields unset until CargaVale is called.
''' </summary>
Public Class ctrVale
    Public Property Folio As String
    Public Property Valor As Integer
    Public Property Digito As String
    Public Property Estacion As String
    Public Property Vale As String
    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub
    Public Sub CargaVale(ByVal Val As String)
        Vale = Val
        ' A 9999 prefix means a 4-character station, a value stored as 9000 plus the amount (9050
        ' gives 50) and a 10-character folio. Other codes use a 5-character station, a 6-digit
        ' value and a 7-character folio. Both layouts read the check digit at positions 18 and 19,
        ' so codes shorter than 20 characters throw.
        If Val.Substring(0, 4) = "9999" Then
            Estacion = Val.Substring(0, 4)
            ' The text is converted implicitly, so non-numeric characters throw
            ' InvalidCastException.
            Valor = Val.Substring(4, 4) - 9000
            Folio = Val.Substring(8, 10)
            Digito = Val.Substring(18, 2)
        Else
            Estacion = Val.Substring(0, 5)
            Valor = Val.Substring(5, 6)
            Folio = Val.Substring(11, 7)
            Digito = Val.Substring(18, 2)
        End If
        lblFolio.Text = Folio
        lblDenominacion.Text = Valor
        Me.Estatus = EstatusControl.Pendiente
    End Sub
    Public Sub New(ByVal Val As String)

        
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        Vale = Val
        ' This repeats the CargaVale parsing, so a layout change must be made in both places.
        If Val.Substring(0, 4) = "9999" Then
            Estacion = Val.Substring(0, 4)
            Valor = Val.Substring(4, 4) - 9000
            Folio = Val.Substring(8, 10)
            Digito = Val.Substring(18, 2)
        Else
            Estacion = Val.Substring(0, 5)
            Valor = Val.Substring(5, 6)
            Folio = Val.Substring(11, 7)
            Digito = Val.Substring(18, 2)
        End If

        lblFolio.Text = Folio
        lblDenominacion.Text = Valor
        Me.Estatus = EstatusControl.Pendiente 
    End Sub
    Private _Estatus As EstatusControl
    Public Enum EstatusControl
        Pendiente
        Validando
        Correcto
        Duplicado
        Cancelado
        InValido
        Consumido
    End Enum
    Public Property Estatus As EstatusControl
        Get
            Return _Estatus
        End Get
        Set(ByVal value As EstatusControl)
            _Estatus = value
            Select Case value
                Case EstatusControl.Pendiente
                    PictureBox1.Visible = False
                    Label3.ForeColor = Color.Black
                Case EstatusControl.Validando
                    PictureBox1.Visible = True
                    PictureBox1.Image = My.Resources.cargando1
                    Label3.ForeColor = Color.RoyalBlue
                Case EstatusControl.Correcto
                    PictureBox1.Visible = True
                    PictureBox1.Image = My.Resources.accepted_48
                    Label3.ForeColor = Color.ForestGreen
                ' Duplicado, Cancelado, InValido and Consumido all land here and play the Hand
                ' sound on every assignment.
                Case Else
                    PictureBox1.Visible = True
                    PictureBox1.Image = My.Resources.cancel_48
                    Label3.ForeColor = Color.Firebrick
                    My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Hand)
            End Select
            ' The label shows the enum member name as written, such as InValido.
            Label3.Text = value.ToString
        End Set
    End Property
End Class
