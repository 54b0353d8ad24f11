' Carries three Double amounts, SaldoFact, SaldoAnterior and LimiteCredito, with no identifier of
' its own. Which client, department or area they belong to is known only from where the object is
' obtained. The class computes no relation among the three values.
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
    Partial Public Class SaldosCteDeptoArea
        
        Private saldoFactField As Double
        
        Private saldoAnteriorField As Double
        
        Private limiteCreditoField As Double
        
        ''' <summary>
        ''' Double arithmetic on these amounts can show binary rounding, for example 0.1 + 0.2 gives
        ''' 0.30000000000000004. Comparisons should allow a tolerance.
        ''' </summary>
        Public Property SaldoFact() As Double
            Get
                Return Me.saldoFactField
            End Get
            Set
                Me.saldoFactField = value
            End Set
        End Property
        
        Public Property SaldoAnterior() As Double
            Get
                Return Me.saldoAnteriorField
            End Get
            Set
                Me.saldoAnteriorField = value
            End Set
        End Property
        
        Public Property LimiteCredito() As Double
            Get
                Return Me.limiteCreditoField
            End Get
            Set
                Me.limiteCreditoField = value
            End Set
        End Property
    End Class
End Namespace
