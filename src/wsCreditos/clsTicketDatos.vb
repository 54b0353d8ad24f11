' Holds the data for one ticket: the transaction, the product with its price, amount and litres,
' the footer lines and the customer, vehicle and card text. Everything is kept as auto-properties,
' which XmlSerializer maps to elements.
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsTicketDatos
    Public Property intTipoCV As Integer
    Public Property Fecha As Date
    Public Property NoTransacc As Integer
    ''' <summary>
    ''' NoProducto is a String while NoTransacc is an Integer, so product numbers with leading zeros
    ''' or letters come through serialization intact.
    ''' </summary>
    Public Property NoProducto As String
    Public Property Precio As Decimal
    Public Property Pesos As Decimal
    Public Property Litros As Decimal
    Public Property NombreProducto As String
    Public Property strPie1 As String
    Public Property strPie2 As String
    Public Property strCliente As String
    Public Property strVehiculo As String
    Public Property strTarjeta As String

End Class
End Namespace
