' Pairs an intCondicion code with its nombre for XML exchange. Each property just stores and
' returns its own field.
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
    Partial Public Class ClientesCondiciones
        
        Private intCondicionField As Integer
        
        Private nombreField As String
        
        ''' <summary>
        ''' Defaults to 0. Clientes.intCondCredito and Clientes.nombre_condicion hold comparable
        ''' data but are never filled from this class by code shown here.
        ''' </summary>
        Public Property intCondicion() As Integer
            Get
                Return Me.intCondicionField
            End Get
            Set
                Me.intCondicionField = value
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
