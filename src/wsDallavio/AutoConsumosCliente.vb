' Holds one ID and NOMBRE pair as plain data for XML exchange. XmlSerializer reads and writes each
' public property as an element named exactly after the property, in the namespace set by XmlType.
' The private fields only store the values.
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
    Partial Public Class AutoConsumosCliente
        
        Private idField As Integer
        
        Private nOMBREField As String
        
        ''' <summary>
        ''' Typed Integer, so a missing ID element leaves 0, and non-numeric element text makes
        ''' deserialization throw. The setter accepts any value, including negatives.
        ''' </summary>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property NOMBRE() As String
            Get
                Return Me.nOMBREField
            End Get
            Set
                Me.nOMBREField = value
            End Set
        End Property
    End Class
End Namespace
