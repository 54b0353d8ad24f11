' Pairs an Integer Tipo with its strTipo text as a plain XML-serializable record, with no checks
' in either accessor.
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
    Partial Public Class clsTiposClientes
        
        Private tipoField As Integer
        
        Private strTipoField As String
        
        ''' <summary>
        ''' Tipo is an Integer while Clientes.TipoCliente is a String. Any comparison between them
        ''' needs a conversion, such as CStr(3) = "3".
        ''' </summary>
        Public Property Tipo() As Integer
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
        
        Public Property strTipo() As String
            Get
                Return Me.strTipoField
            End Get
            Set
                Me.strTipoField = value
            End Set
        End Property
    End Class
End Namespace
