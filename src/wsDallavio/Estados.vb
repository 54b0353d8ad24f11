' Pairs an intEstado code with its strDescripcion text for XML exchange. There is no validation
' and no link between the two values.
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
    Partial Public Class Estados
        
        Private intEstadoField As Integer
        
        Private strDescripcionField As String
        
        ''' <summary>
        ''' A default of 0 is indistinguishable from a real code 0 after deserialization. The setter
        ''' accepts negative values.
        ''' </summary>
        Public Property intEstado() As Integer
            Get
                Return Me.intEstadoField
            End Get
            Set
                Me.intEstadoField = value
            End Set
        End Property
        
        Public Property strDescripcion() As String
            Get
                Return Me.strDescripcionField
            End Get
            Set
                Me.strDescripcionField = value
            End Set
        End Property
    End Class
End Namespace
