' Carries one deposit record, extra summary and invoice fields as a plain property bag that
' XmlSerializer can turn into elements in the namespace set on XmlTypeAttribute. Values go in
' through the setters and come out through serialization. No member has logic, so no call order is
' needed.
Imports System.Xml.Serialization
Imports System.Web
Namespace wsCreditos
<Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1586.0"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class Depositos

    ''' <summary>
    ''' Unset Integer and Decimal members stay 0 and Date members stay Date.MinValue, so a consumer
    ''' cannot tell an unset amount from a real zero.
    ''' </summary>
    Public Property intDeposito As Integer
    Public Property strtipoDeposito As String
    Public Property strEstacion As String
    Public Property datFecha As Date
    Public Property strconcepto As String
    Public Property dblImporte As Decimal
    Public Property strObservacion As String
    Public Property strFoliotransferencia As String
    Public Property strCuentaOrigen As String
    Public Property strBancoOCuentaGalnodor As String
    ''' <summary>
    ''' Typed String rather than Date, so the sender's text is carried as given and this class never
    ''' parses or checks it.
    ''' </summary>
    Public Property strFechaTransferOAplicacion As String
    Public Property suma_cheques As Decimal
    Public Property suma_transferencia As Decimal
    Public Property suma_vales As Decimal
    Public Property nombre_estacion As String
    Public Property fecha_inicial As String
    Public Property fecha_final As String
    Public Property nombre_zona As String
    Public Property suma_cheq_bte As Decimal
    Public Property suma_cheq_otros As Decimal
    Public Property suma_efectivo As Decimal
    Public Property suma_transf As Decimal
    Public Property suma_tarjcredito As Decimal
    Public Property suma_clientecredito As Decimal
    Public Property suma_ajuste As Decimal
    Public Property nocuenta_deposito As String
    Public Property nombre_empresa As String

    Public Property Fecha As Date
    Public Property LetraFolio As String
    Public Property Factura As Integer
    Public Property intEmpresa As Integer
    Public Property intestacion As Integer
    Public Property Cliente As String
    Public Property RFC As String
    ''' <summary>
    ''' Total is a String while the deposit amounts above are Decimal, so any formatting the caller
    ''' applied is kept as it was sent.
    ''' </summary>
    Public Property Total As String

End Class
End Namespace
