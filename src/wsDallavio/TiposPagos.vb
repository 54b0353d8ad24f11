' Pairs an intTipoPago code with its strnombre for XML exchange. Each accessor only stores and
' returns its field.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace wsDallavio
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TiposPagos
        
        Private intTipoPagoField As Integer
        
        Private strnombreField As String
        
        ''' <summary>
        ''' Defaults to 0. ClientesAreas.forma_pago is a free string and is not tied to this code by
        ''' anything here.
        ''' </summary>
        Public Property intTipoPago() As Integer
            Get
                Return Me.intTipoPagoField
            End Get
            Set
                Me.intTipoPagoField = value
            End Set
        End Property
        
        Public Property strnombre() As String
            Get
                Return Me.strnombreField
            End Get
            Set
                Me.strnombreField = value
            End Set
        End Property
    End Class
End Namespace
