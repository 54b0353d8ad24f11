' Defines the XML-serializable data shapes exchanged through a web service, plus the
' event-argument types that hand back the results of its asynchronous calls. Each data class is a
' property bag in which every public read/write property wraps one private backing field.
' XmlSerializer writes those properties as XML elements under the namespace given in
' XmlTypeAttribute. Each completion class takes an object array, an exception, a cancel flag and a
' user state from its creator. Its Result property first rethrows any stored failure or
' cancellation, then casts slot 0 of the array to the expected type. No class here performs I/O,
' parsing or validation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsTransaccion
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com/Transmisiones")>  _
    Partial Public Class clsUltimasFechas
        
        ''' <summary>
        ''' Holds a station number and two timestamps and is the payload of
        ''' ObtenerUltimasFechasCompletedEventArgs. Both Date fields start at DateTime.MinValue
        ''' until assigned, so a reader cannot tell an unset date from one explicitly set to that
        ''' minimum.
        ''' </summary>
        Private fechaFacturablesField As Date
        
        ''' <summary>
        ''' Date is a value type and can never be Nothing, so XmlSerializer writes an element for
        ''' this timestamp even when no caller assigned it.
        ''' </summary>
        Private fechaUltraField As Date
        
        ''' <summary>
        ''' Station key as an Integer. Zero is both the default and a legal number, so detecting
        ''' "not supplied" has to be done by the caller, not by this field.
        ''' </summary>
        Private intEstacionField As Integer
        
        ''' <summary>
        ''' Property names double as XML element names because no XmlElementAttribute overrides
        ''' them. Renaming FechaFacturables, FechaUltra or intEstacion changes the wire format, and
        ''' XmlSerializer ignores elements it does not recognise, so the renamed value would
        ''' silently arrive as its default.
        ''' </summary>
        Public Property FechaFacturables() As Date
            Get
                Return Me.fechaFacturablesField
            End Get
            Set
                Me.fechaFacturablesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pure pass-through: whatever Date is assigned, including its Kind (Local, Utc or
        ''' Unspecified), is stored unchanged and governs how XmlSerializer formats the time zone
        ''' part.
        ''' </summary>
        Public Property FechaUltra() As Date
            Get
                Return Me.fechaUltraField
            End Get
            Set
                Me.fechaUltraField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same key name and type as clsComando.intEstacion, but the two classes are separate types
        ''' and nothing here links their values.
        ''' </summary>
        Public Property intEstacion() As Integer
            Get
                Return Me.intEstacionField
            End Get
            Set
                Me.intEstacionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com/Transmisiones")>  _
    Partial Public Class clsTransaccionUV2
        
        ''' <summary>
        ''' Has the same members as clsTransaccionU except that the timestamp is carried as the
        ''' string Fecha2 rather than the Date Fecha. The string is held verbatim, so its format and
        ''' culture are whatever the assigning code produced.
        ''' </summary>
        Private fecha2Field As String
        
        ''' <summary>
        ''' Plain flag that defaults to False on a new instance and changes only through its setter.
        ''' </summary>
        Private impresoField As Boolean
        
        ''' <summary>
        ''' Litros, Pesos and Precio are Decimal, which XmlSerializer writes as xs:decimal. Base-10
        ''' amounts such as 0.1 therefore keep their exact digits instead of picking up binary
        ''' floating-point error.
        ''' </summary>
        Private litrosField As Decimal
        
        ''' <summary>
        ''' The identifier fields from here through noVehiculoField are Integer and default to 0,
        ''' which the type cannot distinguish from a real zero identifier.
        ''' </summary>
        Private noChoferField As Integer
        
        Private noClienteField As Integer
        
        Private noDispensarioField As Integer
        
        Private noEsField As Integer
        
        Private noProductoField As Integer
        
        Private noSiteField As Integer
        
        Private noTarjetaField As Integer
        
        Private noTransaccField As Integer
        
        Private noVehiculoField As Integer
        
        ''' <summary>
        ''' The odometer is an Integer here, while the F-shaped classes keep it as the string
        ''' strOdometro. Moving data between the two shapes needs an explicit conversion by the
        ''' caller, and a non-numeric string would fail that conversion.
        ''' </summary>
        Private odometroField As Integer
        
        Private pesosField As Decimal
        
        Private precioField As Decimal
        
        ''' <summary>
        ''' Returns exactly the string last assigned, and Nothing on a fresh instance. XmlSerializer
        ''' leaves a Nothing string out of the output, so the receiver sees no element at all rather
        ''' than an empty one.
        ''' </summary>
        Public Property Fecha2() As String
            Get
                Return Me.fecha2Field
            End Get
            Set
                Me.fecha2Field = value
            End Set
        End Property
        
        Public Property impreso() As Boolean
            Get
                Return Me.impresoField
            End Get
            Set
                Me.impresoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No range check is made, so negative or zero litres are stored and serialized exactly as
        ''' given.
        ''' </summary>
        Public Property Litros() As Decimal
            Get
                Return Me.litrosField
            End Get
            Set
                Me.litrosField = value
            End Set
        End Property
        
        Public Property NoChofer() As Integer
            Get
                Return Me.noChoferField
            End Get
            Set
                Me.noChoferField = value
            End Set
        End Property
        
        Public Property NoCliente() As Integer
            Get
                Return Me.noClienteField
            End Get
            Set
                Me.noClienteField = value
            End Set
        End Property
        
        Public Property NoDispensario() As Integer
            Get
                Return Me.noDispensarioField
            End Get
            Set
                Me.noDispensarioField = value
            End Set
        End Property
        
        Public Property NoEs() As Integer
            Get
                Return Me.noEsField
            End Get
            Set
                Me.noEsField = value
            End Set
        End Property
        
        Public Property NoProducto() As Integer
            Get
                Return Me.noProductoField
            End Get
            Set
                Me.noProductoField = value
            End Set
        End Property
        
        Public Property NoSite() As Integer
            Get
                Return Me.noSiteField
            End Get
            Set
                Me.noSiteField = value
            End Set
        End Property
        
        Public Property NoTarjeta() As Integer
            Get
                Return Me.noTarjetaField
            End Get
            Set
                Me.noTarjetaField = value
            End Set
        End Property
        
        Public Property NoTransacc() As Integer
            Get
                Return Me.noTransaccField
            End Get
            Set
                Me.noTransaccField = value
            End Set
        End Property
        
        Public Property NoVehiculo() As Integer
            Get
                Return Me.noVehiculoField
            End Get
            Set
                Me.noVehiculoField = value
            End Set
        End Property
        
        Public Property Odometro() As Integer
            Get
                Return Me.odometroField
            End Get
            Set
                Me.odometroField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pesos and Precio are independent fields. Nothing in this class computes one from the
        ''' other or from Litros, so keeping them consistent is the assigning code's job.
        ''' </summary>
        Public Property Pesos() As Decimal
            Get
                Return Me.pesosField
            End Get
            Set
                Me.pesosField = value
            End Set
        End Property
        
        Public Property Precio() As Decimal
            Get
                Return Me.precioField
            End Get
            Set
                Me.precioField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com/Transmisiones")>  _
    Partial Public Class clsTransaccionFV2
        
        ''' <summary>
        ''' Mirrors clsTransaccionF member for member, except the timestamp is the string
        ''' datFechahora2 instead of the Date datFechahora. Copying between the two is a
        ''' field-by-field assignment plus one date-to-string conversion.
        ''' </summary>
        Private bitTransmitidoField As Boolean
        
        ''' <summary>
        ''' Free-form timestamp text. A Nothing value is omitted from the XML, while an empty string
        ''' is written as an empty element.
        ''' </summary>
        Private datFechahora2Field As String
        
        ''' <summary>
        ''' Despite the dbl prefix, these three amounts are Decimal, not Double. Assigning a Double
        ''' relies on the implicit narrowing conversion that Option Strict Off permits, and a Double
        ''' beyond Decimal's range raises OverflowException at assignment.
        ''' </summary>
        Private dblImporteField As Decimal
        
        Private dblPrecioUnitarioField As Decimal
        
        Private dblVolumenField As Decimal
        
        ''' <summary>
        ''' Integer counters and identifiers from here through intUsuarioField all start at 0 on
        ''' construction.
        ''' </summary>
        Private intDispensarioField As Integer
        
        Private intFacturaField As Integer
        
        Private intFolioCorteField As Integer
        
        Private intFolioLoteField As Integer
        
        Private intImpresionField As Integer
        
        Private intMangueraField As Integer
        
        Private intProductoField As Integer
        
        Private intSecuenciaField As Integer
        
        Private intSiteField As Integer
        
        Private intTipoVentaField As Integer
        
        Private intTPVField As Integer
        
        Private intTransaccionField As Integer
        
        Private intUsuarioField As Integer
        
        ''' <summary>
        ''' The str-prefixed fields are free text held verbatim. Nothing limits their length or
        ''' content, and a Nothing value is left out of the serialized element list.
        ''' </summary>
        Private strBandaMagneticaField As String
        
        Private strClienteField As String
        
        Private strEstacionField As String
        
        Private strLetraFolioField As String
        
        Private strOdometroField As String
        
        ''' <summary>
        ''' strPie1 through strPie4 are four independent strings. No member here orders, joins or
        ''' validates them together.
        ''' </summary>
        Private strPie1Field As String
        
        Private strPie2Field As String
        
        Private strPie3Field As String
        
        Private strPie4Field As String
        
        Private strTarjetaField As String
        
        Private strTipoTransaccionField As String
        
        Private strVehiculoField As String
        
        ''' <summary>
        ''' The class never changes this flag on its own; only an explicit assignment moves it away
        ''' from its False default.
        ''' </summary>
        Public Property bitTransmitido() As Boolean
            Get
                Return Me.bitTransmitidoField
            End Get
            Set
                Me.bitTransmitidoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter and setter do no conversion, so the text must already be in whatever form the
        ''' receiving side parses.
        ''' </summary>
        Public Property datFechahora2() As String
            Get
                Return Me.datFechahora2Field
            End Get
            Set
                Me.datFechahora2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps up to 28 to 29 significant digits, so a value like 123.456 keeps its three
        ''' decimals through serialization unchanged.
        ''' </summary>
        Public Property dblImporte() As Decimal
            Get
                Return Me.dblImporteField
            End Get
            Set
                Me.dblImporteField = value
            End Set
        End Property
        
        Public Property dblPrecioUnitario() As Decimal
            Get
                Return Me.dblPrecioUnitarioField
            End Get
            Set
                Me.dblPrecioUnitarioField = value
            End Set
        End Property
        
        Public Property dblVolumen() As Decimal
            Get
                Return Me.dblVolumenField
            End Get
            Set
                Me.dblVolumenField = value
            End Set
        End Property
        
        Public Property intDispensario() As Integer
            Get
                Return Me.intDispensarioField
            End Get
            Set
                Me.intDispensarioField = value
            End Set
        End Property
        
        Public Property intFactura() As Integer
            Get
                Return Me.intFacturaField
            End Get
            Set
                Me.intFacturaField = value
            End Set
        End Property
        
        Public Property intFolioCorte() As Integer
            Get
                Return Me.intFolioCorteField
            End Get
            Set
                Me.intFolioCorteField = value
            End Set
        End Property
        
        Public Property intFolioLote() As Integer
            Get
                Return Me.intFolioLoteField
            End Get
            Set
                Me.intFolioLoteField = value
            End Set
        End Property
        
        Public Property intImpresion() As Integer
            Get
                Return Me.intImpresionField
            End Get
            Set
                Me.intImpresionField = value
            End Set
        End Property
        
        Public Property intManguera() As Integer
            Get
                Return Me.intMangueraField
            End Get
            Set
                Me.intMangueraField = value
            End Set
        End Property
        
        Public Property intProducto() As Integer
            Get
                Return Me.intProductoField
            End Get
            Set
                Me.intProductoField = value
            End Set
        End Property
        
        Public Property intSecuencia() As Integer
            Get
                Return Me.intSecuenciaField
            End Get
            Set
                Me.intSecuenciaField = value
            End Set
        End Property
        
        Public Property intSite() As Integer
            Get
                Return Me.intSiteField
            End Get
            Set
                Me.intSiteField = value
            End Set
        End Property
        
        Public Property intTipoVenta() As Integer
            Get
                Return Me.intTipoVentaField
            End Get
            Set
                Me.intTipoVentaField = value
            End Set
        End Property
        
        Public Property intTPV() As Integer
            Get
                Return Me.intTPVField
            End Get
            Set
                Me.intTPVField = value
            End Set
        End Property
        
        Public Property intTransaccion() As Integer
            Get
                Return Me.intTransaccionField
            End Get
            Set
                Me.intTransaccionField = value
            End Set
        End Property
        
        Public Property intUsuario() As Integer
            Get
                Return Me.intUsuarioField
            End Get
            Set
                Me.intUsuarioField = value
            End Set
        End Property
        
        Public Property strBandaMagnetica() As String
            Get
                Return Me.strBandaMagneticaField
            End Get
            Set
                Me.strBandaMagneticaField = value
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
        
        Public Property strEstacion() As String
            Get
                Return Me.strEstacionField
            End Get
            Set
                Me.strEstacionField = value
            End Set
        End Property
        
        Public Property strLetraFolio() As String
            Get
                Return Me.strLetraFolioField
            End Get
            Set
                Me.strLetraFolioField = value
            End Set
        End Property
        
        Public Property strOdometro() As String
            Get
                Return Me.strOdometroField
            End Get
            Set
                Me.strOdometroField = value
            End Set
        End Property
        
        Public Property strPie1() As String
            Get
                Return Me.strPie1Field
            End Get
            Set
                Me.strPie1Field = value
            End Set
        End Property
        
        Public Property strPie2() As String
            Get
                Return Me.strPie2Field
            End Get
            Set
                Me.strPie2Field = value
            End Set
        End Property
        
        Public Property strPie3() As String
            Get
                Return Me.strPie3Field
            End Get
            Set
                Me.strPie3Field = value
            End Set
        End Property
        
        Public Property strPie4() As String
            Get
                Return Me.strPie4Field
            End Get
            Set
                Me.strPie4Field = value
            End Set
        End Property
        
        Public Property strTarjeta() As String
            Get
                Return Me.strTarjetaField
            End Get
            Set
                Me.strTarjetaField = value
            End Set
        End Property
        
        Public Property strTipoTransaccion() As String
            Get
                Return Me.strTipoTransaccionField
            End Get
            Set
                Me.strTipoTransaccionField = value
            End Set
        End Property
        
        Public Property strVehiculo() As String
            Get
                Return Me.strVehiculoField
            End Get
            Set
                Me.strVehiculoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com/Transmisiones")>  _
    Partial Public Class clsComando
        
        ''' <summary>
        ''' Groups a station number with two strings and is the payload of
        ''' ObtieneComandoCompletedEventArgs. The class only stores the values, so how strComando
        ''' and strServicio are interpreted is left entirely to the code that reads them.
        ''' </summary>
        Private intEstacionField As Integer
        
        Private strComandoField As String
        
        Private strServicioField As String
        
        Public Property intEstacion() As Integer
            Get
                Return Me.intEstacionField
            End Get
            Set
                Me.intEstacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and serialized verbatim; XmlSerializer escapes characters such as &lt; and &amp;
        ''' when writing the element, and unescapes them on reading.
        ''' </summary>
        Public Property strComando() As String
            Get
                Return Me.strComandoField
            End Get
            Set
                Me.strComandoField = value
            End Set
        End Property
        
        Public Property strServicio() As String
            Get
                Return Me.strServicioField
            End Get
            Set
                Me.strServicioField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com/Transmisiones")>  _
    Partial Public Class clsQuerys_Transacciones
        
        ''' <summary>
        ''' Pairs an integer ID with a query string and arrives as an array through
        ''' ObtenerQuerysTransaccionesCompletedEventArgs. The text is kept as given and never
        ''' inspected or altered by this class.
        ''' </summary>
        Private idField As Integer
        
        Private queryField As String
        
        ''' <summary>
        ''' ID defaults to 0, so an unassigned element in a result array reads as ID 0 rather than
        ''' failing.
        ''' </summary>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Query() As String
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com/Transmisiones")>  _
    Partial Public Class clsInformacion
        
        ''' <summary>
        ''' Pairs an Info string with a Query string and arrives as an array through
        ''' ObtenerInformacionAExtraerCompletedEventArgs.
        ''' </summary>
        Private infoField As String
        
        ''' <summary>
        ''' Shares the property name Query with clsQuerys_Transacciones, but each class serializes
        ''' under its own XML type name, so the two are not interchangeable on the wire.
        ''' </summary>
        Private queryField As String
        
        Public Property Info() As String
            Get
                Return Me.infoField
            End Get
            Set
                Me.infoField = value
            End Set
        End Property
        
        Public Property Query() As String
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com/Transmisiones")>  _
    Partial Public Class clsServicio
        
        ''' <summary>
        ''' Single-string wrapper. Arrays of it appear both in clsEstacion.Servicios and as the
        ''' result of ObtenerServiciosCompletedEventArgs, so a change to this shape affects both
        ''' paths.
        ''' </summary>
        Private strServicioField As String
        
        Public Property strServicio() As String
            Get
                Return Me.strServicioField
            End Get
            Set
                Me.strServicioField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com/Transmisiones")>  _
    Partial Public Class clsEstacion
        
        ''' <summary>
        ''' Describes one station together with a nested array of services, and is the payload of
        ''' ObtenerInfoEstacionCompletedEventArgs. IDZona defaults to 0 while Zona defaults to
        ''' Nothing, and the two are not kept in step by anything here.
        ''' </summary>
        Private iDZonaField As Integer
        
        ''' <summary>
        ''' Because this holds an array of clsServicio, one station serializes with a nested list of
        ''' service elements. The array may be Nothing or zero-length, so code iterating Servicios
        ''' must handle Nothing before reading Length.
        ''' </summary>
        Private serviciosField() As clsServicio
        
        Private strEstacionField As String
        
        Private strIPPCConsolaField As String
        
        Private strNombreBDUAField As String
        
        Private strNombreCompletoField As String
        
        Private strPassSQLUAField As String
        
        Private strUsuarioSQLUAField As String
        
        Private zonaField As String
        
        Public Property IDZona() As Integer
            Get
                Return Me.iDZonaField
            End Get
            Set
                Me.iDZonaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter hands out the stored array itself, and the setter keeps the caller's array
        ''' reference. Changing an element through either reference changes what this object later
        ''' serializes.
        ''' </summary>
        Public Property Servicios() As clsServicio()
            Get
                Return Me.serviciosField
            End Get
            Set
                Me.serviciosField = value
            End Set
        End Property
        
        Public Property strEstacion() As String
            Get
                Return Me.strEstacionField
            End Get
            Set
                Me.strEstacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This and the following string fields are stored and serialized exactly as assigned; no
        ''' format check is applied to any of them.
        ''' </summary>
        Public Property strIPPCConsola() As String
            Get
                Return Me.strIPPCConsolaField
            End Get
            Set
                Me.strIPPCConsolaField = value
            End Set
        End Property
        
        Public Property strNombreBDUA() As String
            Get
                Return Me.strNombreBDUAField
            End Get
            Set
                Me.strNombreBDUAField = value
            End Set
        End Property
        
        Public Property strNombreCompleto() As String
            Get
                Return Me.strNombreCompletoField
            End Get
            Set
                Me.strNombreCompletoField = value
            End Set
        End Property
        
        Public Property strPassSQLUA() As String
            Get
                Return Me.strPassSQLUAField
            End Get
            Set
                Me.strPassSQLUAField = value
            End Set
        End Property
        
        Public Property strUsuarioSQLUA() As String
            Get
                Return Me.strUsuarioSQLUAField
            End Get
            Set
                Me.strUsuarioSQLUAField = value
            End Set
        End Property
        
        Public Property Zona() As String
            Get
                Return Me.zonaField
            End Get
            Set
                Me.zonaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com/Transmisiones")>  _
    Partial Public Class clsTransaccionU
        
        ''' <summary>
        ''' Transaction shape with a real Date timestamp. Apart from Fecha, its members match
        ''' clsTransaccionUV2 in name and type, so the two can be copied field by field with a
        ''' date-to-string step.
        ''' </summary>
        Private fechaField As Date
        
        ''' <summary>
        ''' Defaults to False; a receiver cannot tell an unassigned flag from one set to False.
        ''' </summary>
        Private impresoField As Boolean
        
        Private litrosField As Decimal
        
        Private noChoferField As Integer
        
        Private noClienteField As Integer
        
        Private noDispensarioField As Integer
        
        Private noEsField As Integer
        
        Private noProductoField As Integer
        
        Private noSiteField As Integer
        
        Private noTarjetaField As Integer
        
        Private noTransaccField As Integer
        
        Private noVehiculoField As Integer
        
        Private odometroField As Integer
        
        Private pesosField As Decimal
        
        Private precioField As Decimal
        
        ''' <summary>
        ''' Unlike Fecha2 in the V2 shape, this is a value type, so it is always present in the XML
        ''' and defaults to DateTime.MinValue when never set.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property impreso() As Boolean
            Get
                Return Me.impresoField
            End Get
            Set
                Me.impresoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal quantity with no range check; negative values pass through unchanged.
        ''' </summary>
        Public Property Litros() As Decimal
            Get
                Return Me.litrosField
            End Get
            Set
                Me.litrosField = value
            End Set
        End Property
        
        Public Property NoChofer() As Integer
            Get
                Return Me.noChoferField
            End Get
            Set
                Me.noChoferField = value
            End Set
        End Property
        
        Public Property NoCliente() As Integer
            Get
                Return Me.noClienteField
            End Get
            Set
                Me.noClienteField = value
            End Set
        End Property
        
        Public Property NoDispensario() As Integer
            Get
                Return Me.noDispensarioField
            End Get
            Set
                Me.noDispensarioField = value
            End Set
        End Property
        
        Public Property NoEs() As Integer
            Get
                Return Me.noEsField
            End Get
            Set
                Me.noEsField = value
            End Set
        End Property
        
        Public Property NoProducto() As Integer
            Get
                Return Me.noProductoField
            End Get
            Set
                Me.noProductoField = value
            End Set
        End Property
        
        Public Property NoSite() As Integer
            Get
                Return Me.noSiteField
            End Get
            Set
                Me.noSiteField = value
            End Set
        End Property
        
        Public Property NoTarjeta() As Integer
            Get
                Return Me.noTarjetaField
            End Get
            Set
                Me.noTarjetaField = value
            End Set
        End Property
        
        Public Property NoTransacc() As Integer
            Get
                Return Me.noTransaccField
            End Get
            Set
                Me.noTransaccField = value
            End Set
        End Property
        
        Public Property NoVehiculo() As Integer
            Get
                Return Me.noVehiculoField
            End Get
            Set
                Me.noVehiculoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer odometer reading; it cannot hold non-numeric text the way strOdometro in the F
        ''' shapes can.
        ''' </summary>
        Public Property Odometro() As Integer
            Get
                Return Me.odometroField
            End Get
            Set
                Me.odometroField = value
            End Set
        End Property
        
        Public Property Pesos() As Decimal
            Get
                Return Me.pesosField
            End Get
            Set
                Me.pesosField = value
            End Set
        End Property
        
        Public Property Precio() As Decimal
            Get
                Return Me.precioField
            End Get
            Set
                Me.precioField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com/Transmisiones")>  _
    Partial Public Class clsResultado
        
        ''' <summary>
        ''' Pairs a Boolean outcome with a text message. It is returned alone by
        ''' TransferirTransaccionCompletedEventArgs and as an array by both InsertaTransacciones
        ''' completion classes.
        ''' </summary>
        Private mensajeField As String
        
        ''' <summary>
        ''' Valor defaults to False, so a freshly constructed or partially filled result reads as a
        ''' negative outcome until Valor is explicitly set to True.
        ''' </summary>
        Private valorField As Boolean
        
        Public Property Mensaje() As String
            Get
                Return Me.mensajeField
            End Get
            Set
                Me.mensajeField = value
            End Set
        End Property
        
        Public Property Valor() As Boolean
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com/Transmisiones")>  _
    Partial Public Class clsTransaccionF
        
        ''' <summary>
        ''' Transaction shape with a real Date timestamp. Apart from datFechahora, its members match
        ''' clsTransaccionFV2 in name and type.
        ''' </summary>
        Private bitTransmitidoField As Boolean
        
        ''' <summary>
        ''' Always serialized because Date cannot be Nothing; when unassigned it goes out as
        ''' DateTime.MinValue.
        ''' </summary>
        Private datFechahoraField As Date
        
        ''' <summary>
        ''' Despite the dbl prefix this is Decimal. Assigning a Double narrows implicitly under
        ''' Option Strict Off, and out-of-range input raises OverflowException.
        ''' </summary>
        Private dblImporteField As Decimal
        
        Private dblPrecioUnitarioField As Decimal
        
        Private dblVolumenField As Decimal
        
        Private intDispensarioField As Integer
        
        Private intFacturaField As Integer
        
        Private intFolioCorteField As Integer
        
        Private intFolioLoteField As Integer
        
        Private intImpresionField As Integer
        
        Private intMangueraField As Integer
        
        Private intProductoField As Integer
        
        Private intSecuenciaField As Integer
        
        Private intSiteField As Integer
        
        Private intTipoVentaField As Integer
        
        Private intTPVField As Integer
        
        Private intTransaccionField As Integer
        
        Private intUsuarioField As Integer
        
        Private strBandaMagneticaField As String
        
        Private strClienteField As String
        
        Private strEstacionField As String
        
        Private strLetraFolioField As String
        
        Private strOdometroField As String
        
        Private strPie1Field As String
        
        Private strPie2Field As String
        
        Private strPie3Field As String
        
        Private strPie4Field As String
        
        Private strTarjetaField As String
        
        Private strTipoTransaccionField As String
        
        Private strVehiculoField As String
        
        ''' <summary>
        ''' Plain Boolean that starts as False and is changed only by explicit assignment.
        ''' </summary>
        Public Property bitTransmitido() As Boolean
            Get
                Return Me.bitTransmitidoField
            End Get
            Set
                Me.bitTransmitidoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assignment keeps the Date's Kind, which decides whether XmlSerializer writes a zone
        ''' offset, a Z suffix or no zone at all.
        ''' </summary>
        Public Property datFechahora() As Date
            Get
                Return Me.datFechahoraField
            End Get
            Set
                Me.datFechahoraField = value
            End Set
        End Property
        
        Public Property dblImporte() As Decimal
            Get
                Return Me.dblImporteField
            End Get
            Set
                Me.dblImporteField = value
            End Set
        End Property
        
        Public Property dblPrecioUnitario() As Decimal
            Get
                Return Me.dblPrecioUnitarioField
            End Get
            Set
                Me.dblPrecioUnitarioField = value
            End Set
        End Property
        
        Public Property dblVolumen() As Decimal
            Get
                Return Me.dblVolumenField
            End Get
            Set
                Me.dblVolumenField = value
            End Set
        End Property
        
        Public Property intDispensario() As Integer
            Get
                Return Me.intDispensarioField
            End Get
            Set
                Me.intDispensarioField = value
            End Set
        End Property
        
        Public Property intFactura() As Integer
            Get
                Return Me.intFacturaField
            End Get
            Set
                Me.intFacturaField = value
            End Set
        End Property
        
        Public Property intFolioCorte() As Integer
            Get
                Return Me.intFolioCorteField
            End Get
            Set
                Me.intFolioCorteField = value
            End Set
        End Property
        
        Public Property intFolioLote() As Integer
            Get
                Return Me.intFolioLoteField
            End Get
            Set
                Me.intFolioLoteField = value
            End Set
        End Property
        
        Public Property intImpresion() As Integer
            Get
                Return Me.intImpresionField
            End Get
            Set
                Me.intImpresionField = value
            End Set
        End Property
        
        Public Property intManguera() As Integer
            Get
                Return Me.intMangueraField
            End Get
            Set
                Me.intMangueraField = value
            End Set
        End Property
        
        Public Property intProducto() As Integer
            Get
                Return Me.intProductoField
            End Get
            Set
                Me.intProductoField = value
            End Set
        End Property
        
        Public Property intSecuencia() As Integer
            Get
                Return Me.intSecuenciaField
            End Get
            Set
                Me.intSecuenciaField = value
            End Set
        End Property
        
        Public Property intSite() As Integer
            Get
                Return Me.intSiteField
            End Get
            Set
                Me.intSiteField = value
            End Set
        End Property
        
        Public Property intTipoVenta() As Integer
            Get
                Return Me.intTipoVentaField
            End Get
            Set
                Me.intTipoVentaField = value
            End Set
        End Property
        
        Public Property intTPV() As Integer
            Get
                Return Me.intTPVField
            End Get
            Set
                Me.intTPVField = value
            End Set
        End Property
        
        Public Property intTransaccion() As Integer
            Get
                Return Me.intTransaccionField
            End Get
            Set
                Me.intTransaccionField = value
            End Set
        End Property
        
        Public Property intUsuario() As Integer
            Get
                Return Me.intUsuarioField
            End Get
            Set
                Me.intUsuarioField = value
            End Set
        End Property
        
        Public Property strBandaMagnetica() As String
            Get
                Return Me.strBandaMagneticaField
            End Get
            Set
                Me.strBandaMagneticaField = value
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
        
        Public Property strEstacion() As String
            Get
                Return Me.strEstacionField
            End Get
            Set
                Me.strEstacionField = value
            End Set
        End Property
        
        Public Property strLetraFolio() As String
            Get
                Return Me.strLetraFolioField
            End Get
            Set
                Me.strLetraFolioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The odometer as free text, unlike the Integer Odometro of the U shapes; no numeric check
        ''' is made.
        ''' </summary>
        Public Property strOdometro() As String
            Get
                Return Me.strOdometroField
            End Get
            Set
                Me.strOdometroField = value
            End Set
        End Property
        
        Public Property strPie1() As String
            Get
                Return Me.strPie1Field
            End Get
            Set
                Me.strPie1Field = value
            End Set
        End Property
        
        Public Property strPie2() As String
            Get
                Return Me.strPie2Field
            End Get
            Set
                Me.strPie2Field = value
            End Set
        End Property
        
        Public Property strPie3() As String
            Get
                Return Me.strPie3Field
            End Get
            Set
                Me.strPie3Field = value
            End Set
        End Property
        
        Public Property strPie4() As String
            Get
                Return Me.strPie4Field
            End Get
            Set
                Me.strPie4Field = value
            End Set
        End Property
        
        Public Property strTarjeta() As String
            Get
                Return Me.strTarjetaField
            End Get
            Set
                Me.strTarjetaField = value
            End Set
        End Property
        
        Public Property strTipoTransaccion() As String
            Get
                Return Me.strTipoTransaccionField
            End Get
            Set
                Me.strTipoTransaccionField = value
            End Set
        End Property
        
        Public Property strVehiculo() As String
            Get
                Return Me.strVehiculoField
            End Get
            Set
                Me.strVehiculoField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Partial Public Class EstaActivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the values handed in by the creator. Only slot 0 is ever read, by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create these objects. The exception,
        ''' cancelled flag and user state are kept by AsyncCompletedEventArgs and exposed as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor must receive the exception and cancel flag, because
            ' RaiseExceptionIfNecessary in Result decides whether to throw from those stored
            ' values.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept, not copied, so later writes to the same array by its
            ' creator are visible through Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Valid only after a successful completion. Reading it after a failure or cancellation
        ''' throws instead of returning a value, so handlers should check Error and Cancelled first.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws TargetInvocationException wrapping Error when an exception was passed in,
                ' or InvalidOperationException when cancelled was True. Running it before the cast
                ' keeps a failed call from looking like a plain False.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 from Object to Boolean. Nothing gives False, a boxed Boolean is
                ' unboxed, and the string "True" also gives True. A Nothing or empty results array
                ' throws before any value is returned.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Partial Public Class InsertaTransaccionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 must hold a clsResultado array, or Nothing, for Result to succeed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same contract as the other completion classes: results, exception, cancel flag and user
        ''' state are stored, and nothing is validated at construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Yields one clsResultado per entry returned in slot 0, which the caller can walk to read
        ''' each Valor and Mensaje.
        ''' </summary>
        Public ReadOnly Property Result() As clsResultado()
            Get
                ' Must stay ahead of the cast, so a failed or cancelled call surfaces its
                ' exception instead of returning Nothing.
                Me.RaiseExceptionIfNecessary
                ' For an array type, CType acts as a reference cast. Nothing stays Nothing, a
                ' matching array is returned as the same instance, and any other object raises
                ' InvalidCastException.
                Return CType(Me.results(0),clsResultado())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Partial Public Class InsertaTransaccionesUGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 must hold a clsResultado array for Result to succeed; it has the same shape as
        ''' the InsertaTransacciones completion but is a separate type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same result type as InsertaTransaccionesCompletedEventArgs.Result, so one handler body
        ''' can process both once the array is taken out.
        ''' </summary>
        Public ReadOnly Property Result() As clsResultado()
            Get
                ' Throws for a stored error or cancellation before slot 0 is touched.
                Me.RaiseExceptionIfNecessary
                ' Reference cast: Nothing in slot 0 comes back as Nothing, so callers must check
                ' before iterating.
                Return CType(Me.results(0),clsResultado())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Partial Public Class ObtenerInfoEstacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a single clsEstacion, not an array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the station object held in slot 0, including its nested Servicios array, as the
        ''' same instance the creator stored.
        ''' </summary>
        Public ReadOnly Property Result() As clsEstacion
            Get
                ' Throws first if the call failed or was cancelled, so Nothing from this property
                ' can only mean slot 0 held Nothing.
                Me.RaiseExceptionIfNecessary
                ' Cast to clsEstacion; an object of any other type in slot 0 raises
                ' InvalidCastException rather than being converted.
                Return CType(Me.results(0),clsEstacion)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Partial Public Class ObtenerInformacionAExtraerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a clsInformacion array, each element pairing Info with Query text.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the array from slot 0 unchanged; a zero-length array and Nothing are both
        ''' possible outcomes for the caller to handle.
        ''' </summary>
        Public ReadOnly Property Result() As clsInformacion()
            Get
                ' Guards the cast so that reading Result on a failed call throws rather than
                ' yielding an empty-looking value.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to clsInformacion(); the returned array is the same instance held
                ' by the results array.
                Return CType(Me.results(0),clsInformacion())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Partial Public Class ObtenerQuerysTransaccionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a clsQuerys_Transacciones array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each returned element carries an ID and a Query string exactly as stored by whoever
        ''' filled slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As clsQuerys_Transacciones()
            Get
                ' Throws TargetInvocationException or InvalidOperationException for a failed or
                ' cancelled call before any cast is attempted.
                Me.RaiseExceptionIfNecessary
                ' Reference cast; Nothing passes through as Nothing, and a mismatched object type
                ' raises InvalidCastException.
                Return CType(Me.results(0),clsQuerys_Transacciones())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Partial Public Class ObtenerServiciosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a clsServicio array, the same element type used by clsEstacion.Servicios.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the service array from slot 0 as the same instance; modifying its elements
        ''' modifies what the results array holds.
        ''' </summary>
        Public ReadOnly Property Result() As clsServicio()
            Get
                ' Must precede the cast so cancellation is reported as an exception, not as a
                ' Nothing array.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to clsServicio(); any other object type in slot 0 raises
                ' InvalidCastException.
                Return CType(Me.results(0),clsServicio())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Partial Public Class ObtenerUltimasFechasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a single clsUltimasFechas.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the object in slot 0. Its two dates are always present as values, even if the
        ''' sender left them at DateTime.MinValue.
        ''' </summary>
        Public ReadOnly Property Result() As clsUltimasFechas
            Get
                ' Throws for a stored error or cancellation before slot 0 is read.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to clsUltimasFechas; Nothing stays Nothing, so callers must check
                ' before reading FechaFacturables or FechaUltra.
                Return CType(Me.results(0),clsUltimasFechas)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Partial Public Class ObtieneComandoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a single clsComando.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the command object from slot 0. Its strings may be Nothing if the sender never
        ''' set them.
        ''' </summary>
        Public ReadOnly Property Result() As clsComando
            Get
                ' Ensures a failed or cancelled call throws here rather than handing back a
                ' half-filled object.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to clsComando; a wrong type in slot 0 raises
                ' InvalidCastException.
                Return CType(Me.results(0),clsComando)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Partial Public Class StoresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a String array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the string array from slot 0 as the same instance; elements inside it can
        ''' individually be Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                ' Throws for a stored error or cancellation before slot 0 is read.
                Me.RaiseExceptionIfNecessary
                ' For String(), CType is a reference cast; an array of another element type is not
                ' converted and raises InvalidCastException.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Partial Public Class TextoStoreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a single value that Result turns into a String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the text from slot 0, or Nothing when the slot is Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Guards the conversion so a failed call never produces a string result.
                Me.RaiseExceptionIfNecessary
                ' With an Object source, CType to String performs a Visual Basic conversion rather
                ' than a strict cast. A String passes through unchanged, and a boxed Integer 42
                ' would come back as "42".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Partial Public Class ValidarUsuarioWSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the Boolean outcome of the call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Valid only after a successful completion. A False here means the value in slot 0
        ''' converted to False, not that the call failed, because failures throw instead.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Failures and cancellation throw here, so they cannot be confused with a False
                ' result.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 with Visual Basic rules. A boxed True gives True, Nothing gives
                ' False, the Integer 0 gives False and any other number gives True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Partial Public Class TransferirTransaccionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a single clsResultado.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns one clsResultado whose Valor and Mensaje carry the outcome. Valor reads False if
        ''' the sender never set it.
        ''' </summary>
        Public ReadOnly Property Result() As clsResultado
            Get
                ' Throws first when the call failed or was cancelled, so reaching the cast means
                ' the call completed normally.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to clsResultado; Nothing in slot 0 comes back as Nothing, and any
                ' other type raises InvalidCastException.
                Return CType(Me.results(0),clsResultado)
            End Get
        End Property
    End Class
End Namespace
