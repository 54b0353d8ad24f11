' Carries a variable string together with a fecha Date as one serializable record. Neither value
' is checked or derived from the other.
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
    Partial Public Class Variables_EES
        
        Private variableField As String
        
        Private fechaField As Date
        
        Public Property variable() As String
            Get
                Return Me.variableField
            End Get
            Set
                Me.variableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An absent element leaves Date.MinValue. XmlSerializer writes the Date as an xs:dateTime
        ''' whose offset depends on the value's Kind.
        ''' </summary>
        Public Property fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
    End Class
End Namespace
