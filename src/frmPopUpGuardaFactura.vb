' A dialog that collects a voucher number, a cash amount, notes and a consumption date, with a
' menu bar offering only Accept and Cancel. The caller picks which fields show through the
' constructor flags, shows the form, and reads the read-only properties once DialogResult is OK.
' Accept checks the input only when the voucher box is visible.
Imports System.Windows.Forms
Public Class frmPopUpGuardaFactura

    Public Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    ''' <summary>
    ''' The first flag shows or hides the voucher label and box. The second flag shows or hides the
    ''' cash box, its label, and the date label and picker.
    ''' </summary>
    Public Sub New(ByVal ValeVisisble As Boolean, ByVal EfectivoVisible As Boolean)

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
        lblreferencia.Visible = ValeVisisble
        txtNoVale.Visible = ValeVisisble
        txtefectivo.Visible = EfectivoVisible
        Label3.Visible = EfectivoVisible
        lblFechaConsumo.Visible = EfectivoVisible
        datFechaConsumo.Visible = EfectivoVisible
        ' Formatting Now as a short date string and converting it back gives midnight of today.
        datFechaConsumo.Value = Now.ToShortDateString
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub
    Private Sub frmPopUpGuardaFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With CtrBarraMenus1
            .ColorFondo = RG.Controls.ModGeneral.Fondo.Azul
            .ColorLtras = RG.Controls.ModGeneral.ColorLetras.blanco
            .Icono = My.Resources.invoice
            .Titulo = "Factura"
            .BotonMas = False
            .BotonConsultar = False
            .BotonEditar = False
            .BotonNuevo = False
            .BotonGuardar = False
            .BotonCancelar = True
            .BotonAceptar = True
            .HomeVisible = False
            .ImprimirVisible = False
            .MinimizarVisible = False
            .CerrarVisible = False
        End With
    End Sub
    Public ReadOnly Property NumeroVale() As String
        Get
            Return txtNoVale.Text
        End Get
    End Property
    ''' <summary>
    ''' This returns the raw text, which has been checked only when the voucher box was visible.
    ''' </summary>
    Public ReadOnly Property Efectivo() As String
        Get
            Return txtefectivo.Text
        End Get
    End Property
    Public ReadOnly Property Observaciones() As String
        Get
            Return txtDescripcion.Text
        End Get
    End Property
    Public ReadOnly Property FechaConsumo() As Date
        Get
            Return datFechaConsumo.Value
        End Get
    End Property
    Private Sub CtrBarraMenus1_Cancelar() Handles CtrBarraMenus1.Cancelar
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' If the voucher box is hidden, no checks run and cash keeps whatever was typed.
    ''' </summary>
    Private Sub CtrBarraMenus1_Guardar() Handles CtrBarraMenus1.Aceptar
        'Validacion
        If txtNoVale.Visible = True Then
            If IsNumeric(Me.txtNoVale.Text.Trim) Then
                ' A blank, "*", "." or other non-numeric cash entry, such as "abc", becomes "0".
                If txtefectivo.Text.Trim = "" Or txtefectivo.Text.Trim = "*" Or txtefectivo.Text.Trim = "." Or IsNumeric(Me.txtefectivo.Text.Trim) = False Then
                    txtefectivo.Text = 0
                End If
            Else
                MessageBox.Show("El Folio del vale debe ser numérico", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtNoVale.Focus()
                ' Exiting without setting DialogResult leaves the dialog open so the user can
                ' correct the voucher number.
                Exit Sub
            End If

        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
