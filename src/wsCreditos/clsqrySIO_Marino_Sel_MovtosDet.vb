' Shapes one detailed movement row as an XML-serializable object with no logic of its own. It
' holds customer, area, department, company, station, reference folio, timestamp and amount
' breakdown, plus NombreBarco and Litros. Each value comes straight from its setter.
Imports System.Data.SqlClient
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class clsqrySIO_Marino_Sel_MovtosDet
    Public Property lngcliente() As String
    Public Property Nomcliente() As String
    Public Property intDesg() As String
    Public Property intArea() As String
    Public Property strNomArea() As String
    Public Property intDepto() As String
    Public Property strNomDepto() As String
    Public Property intEmpresa() As Integer
    Public Property intEstacion() As Integer
    Public Property dblfolioref() As Integer
    Public Property datfechahora() As Date
    ''' <summary>
    ''' dbltotalCon is a String while dblTotal is a Decimal, so these two totals are carried in
    ''' different forms.
    ''' </summary>
    Public Property dbltotalCon() As String
    Public Property ieps() As Decimal
    Public Property dblsubtotal() As Decimal
    Public Property dblMontoIVa() As Decimal
    Public Property dblTotal() As Decimal

    ''' <summary>
    ''' Litros is Decimal, so fractional quantities are kept exactly, with no binary rounding.
    ''' </summary>
    Public Property NombreBarco() As String
    Public Property Litros() As Decimal

End Class
End Namespace
