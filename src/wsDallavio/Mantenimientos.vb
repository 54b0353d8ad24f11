' Describes one maintenance entry: numeric keys, a Date, a Double total, descriptive text and a
' client code with a client name. Each property gets or sets its own field only, so intCliente and
' strCliente are never reconciled. Value types default to 0 or Date.MinValue when their elements
' are missing.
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
    Partial Public Class Mantenimientos
        
        ''' <summary>
        ''' intMantenimiento, intDallavio, intunidad and intCliente are plain Integers. None is
        ''' checked for existence or uniqueness here.
        ''' </summary>
        Private intMantenimientoField As Integer
        
        Private intDallavioField As Integer
        
        Private intunidadField As Integer
        
        Private datfechaField As Date
        
        Private dblTotalField As Double
        
        Private strComentarioField As String
        
        Private strTipoMantenimientoField As String
        
        Private strDescripcionField As String
        
        Private intActivoField As Integer
        
        Private intClienteField As Integer
        
        Private strClienteField As String
        
        Public Property intMantenimiento() As Integer
            Get
                Return Me.intMantenimientoField
            End Get
            Set
                Me.intMantenimientoField = value
            End Set
        End Property
        
        Public Property intDallavio() As Integer
            Get
                Return Me.intDallavioField
            End Get
            Set
                Me.intDallavioField = value
            End Set
        End Property
        
        Public Property intunidad() As Integer
            Get
                Return Me.intunidadField
            End Get
            Set
                Me.intunidadField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes a Date as an xs:dateTime. A value with Kind Local gets the local
        ''' offset and an Unspecified value gets none, so the same moment can serialize differently.
        ''' An absent element leaves Date.MinValue.
        ''' </summary>
        Public Property datfecha() As Date
            Get
                Return Me.datfechaField
            End Get
            Set
                Me.datfechaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double, so summing many totals can pick up binary rounding. For example, adding 0.1 ten
        ''' times does not give exactly 1.0.
        ''' </summary>
        Public Property dblTotal() As Double
            Get
                Return Me.dblTotalField
            End Get
            Set
                Me.dblTotalField = value
            End Set
        End Property
        
        Public Property strComentario() As String
            Get
                Return Me.strComentarioField
            End Get
            Set
                Me.strComentarioField = value
            End Set
        End Property
        
        Public Property strTipoMantenimiento() As String
            Get
                Return Me.strTipoMantenimientoField
            End Get
            Set
                Me.strTipoMantenimientoField = value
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
        
        ''' <summary>
        ''' An Integer, not a Boolean, so any whole number is accepted. The class does not restrict
        ''' it to 0 and 1.
        ''' </summary>
        Public Property intActivo() As Integer
            Get
                Return Me.intActivoField
            End Get
            Set
                Me.intActivoField = value
            End Set
        End Property
        
        Public Property intCliente() As Integer
            Get
                Return Me.intClienteField
            End Get
            Set
                Me.intClienteField = value
            End Set
        End Property
        
        Public Property strCliente() As String
            Get
                Return Me.strClienteField
            End Get
            Set
                Me.strClienteField = value
            End Set
        End Property
    End Class
End Namespace
