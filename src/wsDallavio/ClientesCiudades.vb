' Holds an intCiudad code with its nombre text as a plain XML-serializable pair. Nothing links the
' two values, so any code can carry any name.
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
    Partial Public Class ClientesCiudades
        
        Private intCiudadField As Integer
        
        Private nombreField As String
        
        ''' <summary>
        ''' Defaults to 0 when unset or absent. ClientesAreas.intciudad is a separate Integer with
        ''' no reference to objects of this class.
        ''' </summary>
        Public Property intCiudad() As Integer
            Get
                Return Me.intCiudadField
            End Get
            Set
                Me.intCiudadField = value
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
