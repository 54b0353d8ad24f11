' Holds one intBanco and strnombre pair as a serializable record with no behavior of its own. Each
' property reads or writes its private field, and the XML element names are the property names,
' letter case included.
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
    Partial Public Class Bancos
        
        Private intBancoField As Integer
        
        Private strnombreField As String
        
        Public Property intBanco() As Integer
            Get
                Return Me.intBancoField
            End Get
            Set
                Me.intBancoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing until it is set or when its element is absent, while an empty element yields an
        ''' empty string. Code that displays it must handle both cases.
        ''' </summary>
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
