' Carries an intid code and a nombre string as a serializable pair. The accessors store and return
' values with no checks.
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
    Partial Public Class ClientesVendedores
        
        Private intidField As Integer
        
        Private nombreField As String
        
        ''' <summary>
        ''' Named intid, so the XML element is intid as well. Renaming the property changes the
        ''' element name that must match on both sides.
        ''' </summary>
        Public Property intid() As Integer
            Get
                Return Me.intidField
            End Get
            Set
                Me.intidField = value
            End Set
        End Property
        
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
    End Class
End Namespace
