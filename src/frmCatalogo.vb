''' <summary>
''' Catalogue dialog (accounts, clients, products, voucher denominations). Not yet joined.
''' </summary>
Public Class frmCatalogo
    Inherits System.Windows.Forms.Form
End Class
