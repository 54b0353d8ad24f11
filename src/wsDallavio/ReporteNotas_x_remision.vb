' Holds one row of a report that mixes data about a delivery note with report-level data. The
' identifiers are strings, the quantities and amounts are Double, and datfecha is a Date. The five
' amount properties are stored independently, with no check that they add up. Filtro1–3,
' FechaReporte, Usuario, Maquina and SucursalDallavio are per-object values, so in a list each row
' carries its own copy and nothing keeps them equal across rows. Several properties start with a
' capital letter while their fields do not, and the XML uses the property spelling.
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
    Partial Public Class ReporteNotas_x_remision
        
        ''' <summary>
        ''' Kept as a String despite the int prefix, like intRemision, intOperador, intCliente,
        ''' intFolio and intActivo. Leading zeros survive, and non-numeric text is accepted without
        ''' error.
        ''' </summary>
        Private intPozoField As String
        
        Private strPozoField As String
        
        Private intRemisionField As String
        
        Private intOperadorField As String
        
        Private nombreOperadorField As String
        
        Private intClienteField As String
        
        Private nombreClienteField As String
        
        Private intCantidadField As Double
        
        Private intFolioField As String
        
        Private datfechaField As Date
        
        Private intActivoField As String
        
        Private dblFacturaField As String
        
        Private strletrafolioField As String
        
        Private total_remisionField As Double
        
        Private capturadoField As Double
        
        Private por_CapturarField As Double
        
        Private por_FacturarField As Double
        
        Private facturadoField As Double
        
        Private filtro1Field As String
        
        Private filtro2Field As String
        
        Private filtro3Field As String
        
        Private fechaReporteField As String
        
        Private usuarioField As String
        
        Private maquinaField As String
        
        Private sucursalDallavioField As String
        
        Public Property intPozo() As String
            Get
                Return Me.intPozoField
            End Get
            Set
                Me.intPozoField = value
            End Set
        End Property
        
        Public Property strPozo() As String
            Get
                Return Me.strPozoField
            End Get
            Set
                Me.strPozoField = value
            End Set
        End Property
        
        Public Property intRemision() As String
            Get
                Return Me.intRemisionField
            End Get
            Set
                Me.intRemisionField = value
            End Set
        End Property
        
        Public Property intOperador() As String
            Get
                Return Me.intOperadorField
            End Get
            Set
                Me.intOperadorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name starts with a capital N, so the element is NombreOperador.
        ''' NombreCliente follows the same rule.
        ''' </summary>
        Public Property NombreOperador() As String
            Get
                Return Me.nombreOperadorField
            End Get
            Set
                Me.nombreOperadorField = value
            End Set
        End Property
        
        Public Property intCliente() As String
            Get
                Return Me.intClienteField
            End Get
            Set
                Me.intClienteField = value
            End Set
        End Property
        
        Public Property NombreCliente() As String
            Get
                Return Me.nombreClienteField
            End Get
            Set
                Me.nombreClienteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double despite the int prefix, so fractional quantities such as 12.5 are kept.
        ''' Assigning it to an Integer needs CInt under Option Strict On, which rounds 12.5 to 12
        ''' because halves go to the even neighbour.
        ''' </summary>
        Public Property intCantidad() As Double
            Get
                Return Me.intCantidadField
            End Get
            Set
                Me.intCantidadField = value
            End Set
        End Property
        
        Public Property intFolio() As String
            Get
                Return Me.intFolioField
            End Get
            Set
                Me.intFolioField = value
            End Set
        End Property
        
        Public Property datfecha() As Date
            Get
                Return Me.datfechaField
            End Get
            Set
                Me.datfechaField = value
            End Set
        End Property
        
        Public Property intActivo() As String
            Get
                Return Me.intActivoField
            End Get
            Set
                Me.intActivoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String despite the dbl prefix. Any text, including an empty string, passes through
        ''' unparsed.
        ''' </summary>
        Public Property dblFactura() As String
            Get
                Return Me.dblFacturaField
            End Get
            Set
                Me.dblFacturaField = value
            End Set
        End Property
        
        Public Property strletrafolio() As String
            Get
                Return Me.strletrafolioField
            End Get
            Set
                Me.strletrafolioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Total_remision, Capturado, Por_Capturar, Por_Facturar and Facturado are separate
        ''' Doubles. The class does not require, for example, Capturado + Por_Capturar to equal
        ''' Total_remision, so 100 with 60 and 30 is stored as is.
        ''' </summary>
        Public Property Total_remision() As Double
            Get
                Return Me.total_remisionField
            End Get
            Set
                Me.total_remisionField = value
            End Set
        End Property
        
        Public Property Capturado() As Double
            Get
                Return Me.capturadoField
            End Get
            Set
                Me.capturadoField = value
            End Set
        End Property
        
        Public Property Por_Capturar() As Double
            Get
                Return Me.por_CapturarField
            End Get
            Set
                Me.por_CapturarField = value
            End Set
        End Property
        
        Public Property Por_Facturar() As Double
            Get
                Return Me.por_FacturarField
            End Get
            Set
                Me.por_FacturarField = value
            End Set
        End Property
        
        Public Property Facturado() As Double
            Get
                Return Me.facturadoField
            End Get
            Set
                Me.facturadoField = value
            End Set
        End Property
        
        Public Property Filtro1() As String
            Get
                Return Me.filtro1Field
            End Get
            Set
                Me.filtro1Field = value
            End Set
        End Property
        
        Public Property Filtro2() As String
            Get
                Return Me.filtro2Field
            End Get
            Set
                Me.filtro2Field = value
            End Set
        End Property
        
        Public Property Filtro3() As String
            Get
                Return Me.filtro3Field
            End Get
            Set
                Me.filtro3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String rather than a Date, unlike datfecha above. The text is neither parsed nor
        ''' checked for format.
        ''' </summary>
        Public Property FechaReporte() As String
            Get
                Return Me.fechaReporteField
            End Get
            Set
                Me.fechaReporteField = value
            End Set
        End Property
        
        Public Property Usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        Public Property Maquina() As String
            Get
                Return Me.maquinaField
            End Get
            Set
                Me.maquinaField = value
            End Set
        End Property
        
        Public Property SucursalDallavio() As String
            Get
                Return Me.sucursalDallavioField
            End Get
            Set
                Me.sucursalDallavioField = value
            End Set
        End Property
    End Class
End Namespace
