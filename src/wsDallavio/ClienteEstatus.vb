' Pairs an intEstatus code with its strNombre text for transfer as XML. Neither property validates
' or refers to the other, so any code can travel with any text.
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
    Partial Public Class ClienteEstatus
        
        Private intEstatusField As Integer
        
        Private strNombreField As String
        
        ''' <summary>
        ''' Defaults to 0 when unset or when the element is absent. This class alone cannot tell a
        ''' real status 0 apart from a value that was never sent.
        ''' </summary>
        Public Property intEstatus() As Integer
            Get
                Return Me.intEstatusField
            End Get
            Set
                Me.intEstatusField = value
            End Set
        End Property
        
        Public Property strNombre() As String
            Get
                Return Me.strNombreField
            End Get
            Set
                Me.strNombreField = value
            End Set
        End Property
    End Class
End Namespace
