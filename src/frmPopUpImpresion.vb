''' <summary>
''' Progress of the printing of the selected invoices (frmFacturasE.ImprimirTodas): how many there
''' are, how many were processed, printed and failed, and the invoice being printed. Cerrar closes
''' it with OK when the printing ends.
''' </summary>
Public Class frmPopUpImpresion

    Public Property Totales() As Integer
        Get
            Return CInt(lblTotales.Text)
        End Get
        Set(ByVal value As Integer)
            lblTotales.Text = CStr(value)
        End Set
    End Property

    Public Property Procesadas() As Integer
        Get
            Return CInt(lblProcesadas.Text)
        End Get
        Set(ByVal value As Integer)
            lblProcesadas.Text = CStr(value)
        End Set
    End Property

    Public Property Correctas() As Integer
        Get
            Return CInt(lblCorrectas.Text)
        End Get
        Set(ByVal value As Integer)
            lblCorrectas.Text = CStr(value)
        End Set
    End Property

    Public Property Errores() As Integer
        Get
            Return CInt(lblErrores.Text)
        End Get
        Set(ByVal value As Integer)
            lblErrores.Text = CStr(value)
        End Set
    End Property

    Public Property Factura() As String
        Get
            Return lblFactura.Text
        End Get
        Set(ByVal value As String)
            lblFactura.Text = value
        End Set
    End Property

    Public Sub Cerrar()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
