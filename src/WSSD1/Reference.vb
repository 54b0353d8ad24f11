' Declares plain data records for XmlSerializer, in the WSSD1 namespace, holding integers, longs,
' strings, dates, decimals and Boolean flags. Each class pairs private backing fields with public
' read/write properties. The serializer reads and writes only those public properties, and each
' one maps to an XML element of the same name in the namespace set by the class's XmlType
' attribute. No class holds logic, shared state or call-order rules: values go in by assignment
' and come back out unchanged. Option Strict Off permits implicit narrowing conversions and late
' binding in the file, but the accessors only copy values of matching type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSSD1
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SD_Busqueda
        
        ''' <summary>
        ''' Backing store for Numero. XmlSerializer ignores private fields and works through the
        ''' public property, so renaming this field leaves the XML unchanged. It does change the
        ''' form that runtime Serializable serialization records, because that form is built from
        ''' field names.
        ''' </summary>
        Private numeroField As Integer
        
        ''' <summary>
        ''' NumeroTarjeta is an Integer, so when the element is missing from incoming XML it stays
        ''' at 0, and a caller cannot tell a missing value from a real zero.
        ''' </summary>
        Private numeroTarjetaField As Integer
        
        ''' <summary>
        ''' String fields start as Nothing, and XmlSerializer leaves out the element for a Nothing
        ''' reference. An unset Nombre, Modelo, Placas or InformacionAdicional is therefore absent
        ''' from the output rather than written empty.
        ''' </summary>
        Private nombreField As String
        
        Private modeloField As String
        
        Private placasField As String
        
        Private informacionAdicionalField As String
        
        ''' <summary>
        ''' The property name is the element name, so renaming Numero changes the wire format, and
        ''' the other side would no longer fill or read it.
        ''' </summary>
        Public Property Numero() As Integer
            Get
                ' The getter returns the field directly, with no copy or computation, so every
                ' read sees the latest assignment.
                Return Me.numeroField
            End Get
            Set
                ' Any Integer is accepted, including zero and negatives; there is no range check,
                ' so validation rests with whoever builds or consumes the object.
                Me.numeroField = value
            End Set
        End Property
        
        Public Property NumeroTarjeta() As Integer
            Get
                Return Me.numeroTarjetaField
            End Get
            Set
                Me.numeroTarjetaField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property Modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
            End Set
        End Property
        
        Public Property Placas() As String
            Get
                Return Me.placasField
            End Get
            Set
                Me.placasField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Modelo, Placas and InformacionAdicional pass through as given, with no trimming or
        ''' length limit on get or set.
        ''' </summary>
        Public Property InformacionAdicional() As String
            Get
                Return Me.informacionAdicionalField
            End Get
            Set
                Me.informacionAdicionalField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ResultadoVales
        
        ''' <summary>
        ''' This class declares no constructor, so it keeps the implicit public parameterless one
        ''' that XmlSerializer needs to create instances while reading.
        ''' </summary>
        Private estacionOrigField As Integer
        
        Private valorField As Integer
        
        Private folioField As Integer
        
        ''' <summary>
        ''' For EstacionOrig = 12, XmlSerializer writes an EstacionOrig element with the text 12
        ''' inside the element of the containing object, qualified by the XmlType namespace.
        ''' </summary>
        Public Property EstacionOrig() As Integer
            Get
                Return Me.estacionOrigField
            End Get
            Set
                Me.estacionOrigField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Valor is a whole number. Text such as 1.5 cannot be parsed into an Integer, so such
        ''' input makes deserialization of the whole message fail rather than rounding.
        ''' </summary>
        Public Property Valor() As Integer
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Folio, EstacionOrig and Valor parallel intFolio, intEstacionOrig and intValor in
        ''' tblValesRecibidos. The classes and element names are unrelated, so moving data between
        ''' them means copying each property by hand.
        ''' </summary>
        Public Property Folio() As Integer
            Get
                Return Me.folioField
            End Get
            Set
                Me.folioField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ResultadoInfo
        
        ''' <summary>
        ''' All nine fields except LugarConsumo are value types. None of those can be Nothing: each
        ''' starts at its type's default until set, and each is always written on output.
        ''' </summary>
        Private eSConsumoPemexField As Integer
        
        Private eSConsumoField As Integer
        
        ''' <summary>
        ''' An unset Date holds Date.MinValue, and XmlSerializer still writes it out as an element
        ''' rather than leaving it out.
        ''' </summary>
        Private fechaConsumoField As Date
        
        Private zonaOrigenField As Integer
        
        Private zonaConsumoField As Integer
        
        ''' <summary>
        ''' LugarConsumo is the only reference-typed field in this class, so it is the only one that
        ''' can be Nothing and missing from the XML.
        ''' </summary>
        Private lugarConsumoField As String
        
        Private noSecuenciaField As Integer
        
        Private fechaAltaField As Date
        
        Private estatusField As Integer
        
        ''' <summary>
        ''' This and ESConsumo keep their exact letter case as element names. Element matching is
        ''' case-sensitive, so incoming XML with different casing would leave both at 0.
        ''' </summary>
        Public Property ESConsumoPemex() As Integer
            Get
                Return Me.eSConsumoPemexField
            End Get
            Set
                Me.eSConsumoPemexField = value
            End Set
        End Property
        
        Public Property ESConsumo() As Integer
            Get
                Return Me.eSConsumoField
            End Get
            Set
                Me.eSConsumoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FechaConsumo and FechaAlta are full Date values that include time of day, and
        ''' XmlSerializer writes them as XML dateTime text.
        ''' </summary>
        Public Property FechaConsumo() As Date
            Get
                Return Me.fechaConsumoField
            End Get
            Set
                Me.fechaConsumoField = value
            End Set
        End Property
        
        Public Property ZonaOrigen() As Integer
            Get
                Return Me.zonaOrigenField
            End Get
            Set
                Me.zonaOrigenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ZonaOrigen and ZonaConsumo are separate Integers; nothing here compares them or requires
        ''' them to differ.
        ''' </summary>
        Public Property ZonaConsumo() As Integer
            Get
                Return Me.zonaConsumoField
            End Get
            Set
                Me.zonaConsumoField = value
            End Set
        End Property
        
        Public Property LugarConsumo() As String
            Get
                Return Me.lugarConsumoField
            End Get
            Set
                Me.lugarConsumoField = value
            End Set
        End Property
        
        Public Property NoSecuencia() As Integer
            Get
                Return Me.noSecuenciaField
            End Get
            Set
                Me.noSecuenciaField = value
            End Set
        End Property
        
        Public Property FechaAlta() As Date
            Get
                Return Me.fechaAltaField
            End Get
            Set
                Me.fechaAltaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Estatus is a bare Integer with no enumeration attached; this type gives no particular
        ''' number a meaning and keeps any value as sent.
        ''' </summary>
        Public Property Estatus() As Integer
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SD_Departamentos
        
        ''' <summary>
        ''' Clave plus Nombre is the same shape as SD_Restricciones and SD_ProductosAutorizados.
        ''' Each class is still a distinct XML type, so an instance of one cannot be serialized
        ''' where another is expected.
        ''' </summary>
        Private claveField As Integer
        
        Private nombreField As String
        
        ''' <summary>
        ''' Clave is a value type that is always present in the output, defaulting to 0, while
        ''' Nombre may be missing when Nothing.
        ''' </summary>
        Public Property Clave() As Integer
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SD_Restricciones
        
        ''' <summary>
        ''' The members match SD_Departamentos one for one, but XmlType gives this class its own
        ''' type name, so code that handles both must treat them as separate types.
        ''' </summary>
        Private claveField As Integer
        
        Private nombreField As String
        
        Public Property Clave() As Integer
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nombre accepts Nothing; code that shows it should expect no value when the element was
        ''' absent from the incoming XML.
        ''' </summary>
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class tblValesRecibidos
        
        ''' <summary>
        ''' Property names keep their int, dat and bit prefixes exactly as written, because those
        ''' names are the element names on the wire; dropping a prefix breaks the mapping.
        ''' </summary>
        Private intEstacionOrigField As Integer
        
        Private intFolioField As Integer
        
        Private intValorField As Integer
        
        Private intEstacionRecField As Integer
        
        Private intDispensarioField As Integer
        
        Private intSecuenciaField As Integer
        
        Private datFechaAltaField As Date
        
        ''' <summary>
        ''' A Boolean is written as the text true or false. When the element is absent the flag
        ''' stays False, which is indistinguishable from an explicit false.
        ''' </summary>
        Private bitConsumidoField As Boolean
        
        Public Property intEstacionOrig() As Integer
            Get
                Return Me.intEstacionOrigField
            End Get
            Set
                Me.intEstacionOrigField = value
            End Set
        End Property
        
        ''' <summary>
        ''' intFolio and intValor take the names Folio and Valor in ResultadoVales; the element
        ''' names differ, so matching values still do not make the two types interchangeable.
        ''' </summary>
        Public Property intFolio() As Integer
            Get
                Return Me.intFolioField
            End Get
            Set
                Me.intFolioField = value
            End Set
        End Property
        
        Public Property intValor() As Integer
            Get
                Return Me.intValorField
            End Get
            Set
                Me.intValorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' intEstacionRec sits beside intEstacionOrig; both are Integers, and nothing here requires
        ''' them to match or differ.
        ''' </summary>
        Public Property intEstacionRec() As Integer
            Get
                Return Me.intEstacionRecField
            End Get
            Set
                Me.intEstacionRecField = value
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
        
        ''' <summary>
        ''' intSecuencia and intDispensario also appear, with the same names and Integer type, in
        ''' tblBitacoraLiberacionVales.
        ''' </summary>
        Public Property intSecuencia() As Integer
            Get
                Return Me.intSecuenciaField
            End Get
            Set
                Me.intSecuenciaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' datFechaAlta here is a Date, so incoming text that is not a valid dateTime makes
        ''' deserialization fail instead of being kept as text.
        ''' </summary>
        Public Property datFechaAlta() As Date
            Get
                Return Me.datFechaAltaField
            End Get
            Set
                Me.datFechaAltaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' bitConsumido changes only by assignment; nothing in this type sets it as a side effect
        ''' of any other property.
        ''' </summary>
        Public Property bitConsumido() As Boolean
            Get
                Return Me.bitConsumidoField
            End Get
            Set
                Me.bitConsumidoField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class tblBitacoraLiberacionVales
        
        ''' <summary>
        ''' The eleven fields split into four strings, which may be Nothing and then go unsent, and
        ''' seven value types, which always appear in the serialized output.
        ''' </summary>
        Private idField As Integer
        
        Private intFolioField As Integer
        
        Private intProductoField As Integer
        
        Private intEstacionField As Integer
        
        Private strUsuarioSolicitaField As String
        
        Private strCargoSolicitaField As String
        
        Private strUsuarioLiberoField As String
        
        Private strMotivoField As String
        
        Private intSecuenciaField As Integer
        
        Private intDispensarioField As Integer
        
        Private datFechaAltaField As Date
        
        ''' <summary>
        ''' Id is written even when 0, so a new object sent with an unset Id carries the value 0
        ''' rather than leaving the element out.
        ''' </summary>
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property intFolio() As Integer
            Get
                Return Me.intFolioField
            End Get
            Set
                Me.intFolioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' intProducto is an Integer, whereas qrySIO8_ReporteTransacciones carries Producto as a
        ''' String, so mapping between them needs an explicit conversion.
        ''' </summary>
        Public Property intProducto() As Integer
            Get
                Return Me.intProductoField
            End Get
            Set
                Me.intProductoField = value
            End Set
        End Property
        
        Public Property intEstacion() As Integer
            Get
                Return Me.intEstacionField
            End Get
            Set
                Me.intEstacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strUsuarioSolicita, strCargoSolicita and strUsuarioLibero are free text with no length
        ''' or format rule in this class.
        ''' </summary>
        Public Property strUsuarioSolicita() As String
            Get
                Return Me.strUsuarioSolicitaField
            End Get
            Set
                Me.strUsuarioSolicitaField = value
            End Set
        End Property
        
        Public Property strCargoSolicita() As String
            Get
                Return Me.strCargoSolicitaField
            End Get
            Set
                Me.strCargoSolicitaField = value
            End Set
        End Property
        
        Public Property strUsuarioLibero() As String
            Get
                Return Me.strUsuarioLiberoField
            End Get
            Set
                Me.strUsuarioLiberoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strMotivo is stored as given; characters such as &lt; and &amp; are escaped by
        ''' XmlSerializer on write and restored on read, so callers need no escaping of their own.
        ''' </summary>
        Public Property strMotivo() As String
            Get
                Return Me.strMotivoField
            End Get
            Set
                Me.strMotivoField = value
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
        
        Public Property intDispensario() As Integer
            Get
                Return Me.intDispensarioField
            End Get
            Set
                Me.intDispensarioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' datFechaAlta is a Date value type, so an unset value goes out as Date.MinValue rather
        ''' than being omitted.
        ''' </summary>
        Public Property datFechaAlta() As Date
            Get
                Return Me.datFechaAltaField
            End Get
            Set
                Me.datFechaAltaField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class qrySIO8_ReporteTransacciones
        
        ''' <summary>
        ''' The twenty fields mix per-row values with the NoCliente, FechaInicial, FechaFinal,
        ''' Detallado and Resumido members of qrySIO8_ReporteTransacciones_Param. Those five have
        ''' the same names and types in both classes, so one object can carry a row together with
        ''' the range it came from.
        ''' </summary>
        Private fechaField As Date
        
        Private nombreField As String
        
        Private noTransaccField As Integer
        
        Private noDispensarioField As Integer
        
        Private productoField As String
        
        ''' <summary>
        ''' Litros, Precio and Pesos are Decimal, which XmlSerializer writes with a period separator
        ''' whatever the machine's culture; 45.5 is sent as 45.5 even where the local separator is a
        ''' comma.
        ''' </summary>
        Private litrosField As Decimal
        
        Private precioField As Decimal
        
        Private pesosField As Decimal
        
        ''' <summary>
        ''' Vehiculo is an Integer, while SD_EstadoCtaDebito holds NoVehiculo as a String, so
        ''' joining the two needs a conversion.
        ''' </summary>
        Private vehiculoField As Integer
        
        Private modeloField As String
        
        Private axoField As Integer
        
        Private placasField As String
        
        Private informacionAdicionalField As String
        
        Private detalladoField As Boolean
        
        Private resumidoField As Boolean
        
        ''' <summary>
        ''' Odometro is a Long, so readings beyond the Integer limit of 2,147,483,647 still fit; for
        ''' example, 3,000,000,000 is stored intact.
        ''' </summary>
        Private odometroField As Long
        
        Private nomClienteField As String
        
        Private fechaInicialField As Date
        
        Private fechaFinalField As Date
        
        Private noClienteField As Integer
        
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nombre and NomCliente are two distinct string elements in the same row; setting one
        ''' leaves the other unchanged.
        ''' </summary>
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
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
        
        Public Property NoDispensario() As Integer
            Get
                Return Me.noDispensarioField
            End Get
            Set
                Me.noDispensarioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Producto is text in this row type but an Integer in the _Param type, so a row and the
        ''' request that produced it do not share a product representation.
        ''' </summary>
        Public Property Producto() As String
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No relation among Litros, Precio and Pesos is enforced; each property stores what it is
        ''' given independently, with no computation.
        ''' </summary>
        Public Property Litros() As Decimal
            Get
                Return Me.litrosField
            End Get
            Set
                Me.litrosField = value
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
        
        Public Property Pesos() As Decimal
            Get
                Return Me.pesosField
            End Get
            Set
                Me.pesosField = value
            End Set
        End Property
        
        Public Property Vehiculo() As Integer
            Get
                Return Me.vehiculoField
            End Get
            Set
                Me.vehiculoField = value
            End Set
        End Property
        
        Public Property Modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
            End Set
        End Property
        
        Public Property Axo() As Integer
            Get
                Return Me.axoField
            End Get
            Set
                Me.axoField = value
            End Set
        End Property
        
        Public Property Placas() As String
            Get
                Return Me.placasField
            End Get
            Set
                Me.placasField = value
            End Set
        End Property
        
        Public Property InformacionAdicional() As String
            Get
                Return Me.informacionAdicionalField
            End Get
            Set
                Me.informacionAdicionalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Detallado and Resumido are independent Booleans, and nothing here prevents both being
        ''' True or both False.
        ''' </summary>
        Public Property Detallado() As Boolean
            Get
                Return Me.detalladoField
            End Get
            Set
                Me.detalladoField = value
            End Set
        End Property
        
        Public Property Resumido() As Boolean
            Get
                Return Me.resumidoField
            End Get
            Set
                Me.resumidoField = value
            End Set
        End Property
        
        Public Property Odometro() As Long
            Get
                Return Me.odometroField
            End Get
            Set
                Me.odometroField = value
            End Set
        End Property
        
        Public Property NomCliente() As String
            Get
                Return Me.nomClienteField
            End Get
            Set
                Me.nomClienteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FechaInicial and FechaFinal are not checked against each other, so a FechaInicial later
        ''' than FechaFinal is stored and serialized as is.
        ''' </summary>
        Public Property FechaInicial() As Date
            Get
                Return Me.fechaInicialField
            End Get
            Set
                Me.fechaInicialField = value
            End Set
        End Property
        
        Public Property FechaFinal() As Date
            Get
                Return Me.fechaFinalField
            End Get
            Set
                Me.fechaFinalField = value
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
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class qrySIO8_ReporteTransacciones_Param
        
        ''' <summary>
        ''' All eight fields are value types, so every element is always serialized, and unset
        ''' filters go out as 0, False or Date.MinValue rather than being omitted.
        ''' </summary>
        Private noClienteField As Integer
        
        Private noVehiculoField As Integer
        
        Private noEstacionField As Integer
        
        Private fechaInicialField As Date
        
        Private fechaFinalField As Date
        
        Private detalladoField As Boolean
        
        Private resumidoField As Boolean
        
        Private productoField As Integer
        
        ''' <summary>
        ''' An unset NoCliente is sent as 0; nothing in this type gives 0 a special meaning.
        ''' </summary>
        Public Property NoCliente() As Integer
            Get
                Return Me.noClienteField
            End Get
            Set
                Me.noClienteField = value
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
        
        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set
                Me.noEstacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Two dates bound the request. For example, setting FechaInicial and leaving FechaFinal
        ''' unset sends a FechaFinal of Date.MinValue, which is earlier than any real start.
        ''' </summary>
        Public Property FechaInicial() As Date
            Get
                Return Me.fechaInicialField
            End Get
            Set
                Me.fechaInicialField = value
            End Set
        End Property
        
        Public Property FechaFinal() As Date
            Get
                Return Me.fechaFinalField
            End Get
            Set
                Me.fechaFinalField = value
            End Set
        End Property
        
        Public Property Detallado() As Boolean
            Get
                Return Me.detalladoField
            End Get
            Set
                Me.detalladoField = value
            End Set
        End Property
        
        Public Property Resumido() As Boolean
            Get
                Return Me.resumidoField
            End Get
            Set
                Me.resumidoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Producto as an Integer cannot be left out of the request: even when unset it travels as
        ''' 0.
        ''' </summary>
        Public Property Producto() As Integer
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SD_ProductosAutorizados
        
        ''' <summary>
        ''' Another Clave and Nombre pair. XmlType names no TypeName, so the XML type name equals
        ''' the class name, and renaming the class changes the type name in the XML.
        ''' </summary>
        Private claveField As Integer
        
        Private nombreField As String
        
        Public Property Clave() As Integer
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SD_EstadoCtaDebito
        
        ''' <summary>
        ''' Fecha and FechaAlta are Dates; the other seventeen fields, including Litros, Pagos and
        ''' Saldo, are Strings kept exactly as the sender formatted them. Arithmetic needs explicit
        ''' parsing: Decimal.Parse reads 1,234.50 as 1234.50 under a culture using comma grouping,
        ''' but not under one that uses the comma as decimal separator.
        ''' </summary>
        Private movimientoField As String
        
        Private fechaField As Date
        
        Private referenciaField As String
        
        Private noClienteField As String
        
        Private noVehiculoField As String
        
        Private modeloField As String
        
        Private informacionAdicionalField As String
        
        Private litrosField As String
        
        Private consumosField As String
        
        Private pagosField As String
        
        Private saldoField As String
        
        Private fechaAltaField As Date
        
        Private totalPagosField As String
        
        Private totalConsumosField As String
        
        Private saldoInicioField As String
        
        Private saldoFinalField As String
        
        Private saldoDisponibleField As String
        
        Private clienteField As String
        
        Private mesNombreField As String
        
        Public Property Movimiento() As String
            Get
                Return Me.movimientoField
            End Get
            Set
                Me.movimientoField = value
            End Set
        End Property
        
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property Referencia() As String
            Get
                Return Me.referenciaField
            End Get
            Set
                Me.referenciaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' NoCliente and NoVehiculo are Strings here, unlike the Integer members of the same names
        ''' elsewhere in the file; the text 007 equals 7 only after parsing.
        ''' </summary>
        Public Property NoCliente() As String
            Get
                Return Me.noClienteField
            End Get
            Set
                Me.noClienteField = value
            End Set
        End Property
        
        Public Property NoVehiculo() As String
            Get
                Return Me.noVehiculoField
            End Get
            Set
                Me.noVehiculoField = value
            End Set
        End Property
        
        Public Property Modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
            End Set
        End Property
        
        Public Property InformacionAdicional() As String
            Get
                Return Me.informacionAdicionalField
            End Get
            Set
                Me.informacionAdicionalField = value
            End Set
        End Property
        
        Public Property Litros() As String
            Get
                Return Me.litrosField
            End Get
            Set
                Me.litrosField = value
            End Set
        End Property
        
        Public Property Consumos() As String
            Get
                Return Me.consumosField
            End Get
            Set
                Me.consumosField = value
            End Set
        End Property
        
        Public Property Pagos() As String
            Get
                Return Me.pagosField
            End Get
            Set
                Me.pagosField = value
            End Set
        End Property
        
        Public Property Saldo() As String
            Get
                Return Me.saldoField
            End Get
            Set
                Me.saldoField = value
            End Set
        End Property
        
        Public Property FechaAlta() As Date
            Get
                Return Me.fechaAltaField
            End Get
            Set
                Me.fechaAltaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalPagos and TotalConsumos are stored, not computed: nothing in this class adds up
        ''' Pagos or Consumos, so they hold whatever the sender put in.
        ''' </summary>
        Public Property TotalPagos() As String
            Get
                Return Me.totalPagosField
            End Get
            Set
                Me.totalPagosField = value
            End Set
        End Property
        
        Public Property TotalConsumos() As String
            Get
                Return Me.totalConsumosField
            End Get
            Set
                Me.totalConsumosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SaldoInicio, SaldoFinal and SaldoDisponible are independent strings; no balance rule
        ''' links them to Saldo or to each other.
        ''' </summary>
        Public Property SaldoInicio() As String
            Get
                Return Me.saldoInicioField
            End Get
            Set
                Me.saldoInicioField = value
            End Set
        End Property
        
        Public Property SaldoFinal() As String
            Get
                Return Me.saldoFinalField
            End Get
            Set
                Me.saldoFinalField = value
            End Set
        End Property
        
        Public Property SaldoDisponible() As String
            Get
                Return Me.saldoDisponibleField
            End Get
            Set
                Me.saldoDisponibleField = value
            End Set
        End Property
        
        Public Property Cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' MesNombre is plain text and is not derived from Fecha or FechaAlta.
        ''' </summary>
        Public Property MesNombre() As String
            Get
                Return Me.mesNombreField
            End Get
            Set
                Me.mesNombreField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SD_Incidencias
        
        ''' <summary>
        ''' NoIncidencia is a Long, so identifiers above 2,147,483,647 survive a round trip, which
        ''' the Integer keys of most other classes here cannot do.
        ''' </summary>
        Private noIncidenciaField As Long
        
        Private fechaField As Date
        
        ''' <summary>
        ''' Estatus is a String in this class but an Integer in ResultadoInfo; the name is the same,
        ''' but the value types differ.
        ''' </summary>
        Private estatusField As String
        
        Private fechaModificacionField As Date
        
        Private referenciaField As String
        
        Private usuarioField As String
        
        Public Property NoIncidencia() As Long
            Get
                Return Me.noIncidenciaField
            End Get
            Set
                Me.noIncidenciaField = value
            End Set
        End Property
        
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property Estatus() As String
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FechaModificacion and Fecha are independent; nothing here sets one from the other or
        ''' keeps them in order.
        ''' </summary>
        Public Property FechaModificacion() As Date
            Get
                Return Me.fechaModificacionField
            End Get
            Set
                Me.fechaModificacionField = value
            End Set
        End Property
        
        Public Property Referencia() As String
            Get
                Return Me.referenciaField
            End Get
            Set
                Me.referenciaField = value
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
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TransaccEliminaParam
        
        ''' <summary>
        ''' Of the seven fields, the six value types always serialize, while Usuario is left out
        ''' when Nothing.
        ''' </summary>
        Private noTransaccField As Integer
        
        Private noEstacionField As Integer
        
        Private noClienteField As Integer
        
        Private noVehiculoField As Integer
        
        Private fechaField As Date
        
        Private soloUGField As Boolean
        
        Private usuarioField As String
        
        Public Property NoTransacc() As Integer
            Get
                Return Me.noTransaccField
            End Get
            Set
                Me.noTransaccField = value
            End Set
        End Property
        
        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set
                Me.noEstacionField = value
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
        
        Public Property NoVehiculo() As Integer
            Get
                Return Me.noVehiculoField
            End Get
            Set
                Me.noVehiculoField = value
            End Set
        End Property
        
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SoloUG defaults to False, so a request built without setting it still sends false
        ''' explicitly.
        ''' </summary>
        Public Property SoloUG() As Boolean
            Get
                Return Me.soloUGField
            End Get
            Set
                Me.soloUGField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Usuario is this class's only reference-typed member; setting it to Nothing drops the
        ''' element from the request entirely.
        ''' </summary>
        Public Property Usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SD_Sesion
        
        ''' <summary>
        ''' TiempoSesion is a String, so elapsed time is held as text and is not derived from
        ''' FechaInicio and FechaFinal.
        ''' </summary>
        Private idField As Integer
        
        Private noUsuarioField As Integer
        
        Private fechaInicioField As Date
        
        Private fechaFinalField As Date
        
        Private tiempoSesionField As String
        
        Private maquinaField As String
        
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property NoUsuario() As Integer
            Get
                Return Me.noUsuarioField
            End Get
            Set
                Me.noUsuarioField = value
            End Set
        End Property
        
        Public Property FechaInicio() As Date
            Get
                Return Me.fechaInicioField
            End Get
            Set
                Me.fechaInicioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An unset FechaFinal is Date.MinValue, so sorting sessions by end date places unset ones
        ''' before every real one.
        ''' </summary>
        Public Property FechaFinal() As Date
            Get
                Return Me.fechaFinalField
            End Get
            Set
                Me.fechaFinalField = value
            End Set
        End Property
        
        Public Property TiempoSesion() As String
            Get
                Return Me.tiempoSesionField
            End Get
            Set
                Me.tiempoSesionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maquina is plain text with no format rule here.
        ''' </summary>
        Public Property Maquina() As String
            Get
                Return Me.maquinaField
            End Get
            Set
                Me.maquinaField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SD_BitacoraVehiculo
        
        ''' <summary>
        ''' Usuario is an Integer in this class, but a String in SD_Incidencias,
        ''' TransaccEliminaParam and SD_ObservacionesEstaciones. strUsuario beside it is a separate
        ''' element, and nothing links the two.
        ''' </summary>
        Private usuarioField As Integer
        
        Private strUsuarioField As String
        
        Private fechaField As Date
        
        Private accionField As String
        
        Private noClienteField As Integer
        
        Private noVehiculoField As Integer
        
        Private origenField As String
        
        ''' <summary>
        ''' ClienteNombre and ModeloVehiculo are stored text, not looked up from NoCliente or
        ''' NoVehiculo, so they keep whatever was set even if those numbers change.
        ''' </summary>
        Private clienteNombreField As String
        
        Private modeloVehiculoField As String
        
        Public Property Usuario() As Integer
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        Public Property strUsuario() As String
            Get
                Return Me.strUsuarioField
            End Get
            Set
                Me.strUsuarioField = value
            End Set
        End Property
        
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Accion and Origen are free text; no list of allowed values is enforced.
        ''' </summary>
        Public Property Accion() As String
            Get
                Return Me.accionField
            End Get
            Set
                Me.accionField = value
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
        
        Public Property NoVehiculo() As Integer
            Get
                Return Me.noVehiculoField
            End Get
            Set
                Me.noVehiculoField = value
            End Set
        End Property
        
        Public Property Origen() As String
            Get
                Return Me.origenField
            End Get
            Set
                Me.origenField = value
            End Set
        End Property
        
        Public Property ClienteNombre() As String
            Get
                Return Me.clienteNombreField
            End Get
            Set
                Me.clienteNombreField = value
            End Set
        End Property
        
        Public Property ModeloVehiculo() As String
            Get
                Return Me.modeloVehiculoField
            End Get
            Set
                Me.modeloVehiculoField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SD_TiposOperacion
        
        ''' <summary>
        ''' The key here is Id rather than Clave, so code written against the Clave property of
        ''' SD_Departamentos will not find it on this class.
        ''' </summary>
        Private idField As Integer
        
        Private nombreField As String
        
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SD_Operaciones
        
        ''' <summary>
        ''' NoEstacion, NoCliente and NoVehiculo share names and Integer types with
        ''' TransaccEliminaParam, but the classes are separate and must be copied member by member.
        ''' </summary>
        Private noEstacionField As Integer
        
        Private noClienteField As Integer
        
        Private noVehiculoField As Integer
        
        ''' <summary>
        ''' Operacion is a String rather than an Integer Id as in SD_TiposOperacion; neither class
        ''' ties the two together.
        ''' </summary>
        Private operacionField As String
        
        Private fechaOperacionField As Date
        
        Private strUsuarioField As String
        
        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set
                Me.noEstacionField = value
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
        
        Public Property NoVehiculo() As Integer
            Get
                Return Me.noVehiculoField
            End Get
            Set
                Me.noVehiculoField = value
            End Set
        End Property
        
        Public Property Operacion() As String
            Get
                Return Me.operacionField
            End Get
            Set
                Me.operacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FechaOperacion is a value type and is always sent, as Date.MinValue when unset.
        ''' </summary>
        Public Property FechaOperacion() As Date
            Get
                Return Me.fechaOperacionField
            End Get
            Set
                Me.fechaOperacionField = value
            End Set
        End Property
        
        Public Property strUsuario() As String
            Get
                Return Me.strUsuarioField
            End Get
            Set
                Me.strUsuarioField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SD_ObservacionesEstaciones
        
        ''' <summary>
        ''' Id and Estacion are Integers that are always written; Observacion and Usuario may be
        ''' Nothing and then go unsent.
        ''' </summary>
        Private idField As Integer
        
        Private estacionField As Integer
        
        Private observacionField As String
        
        Private fechaField As Date
        
        Private usuarioField As String
        
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Estacion() As Integer
            Get
                Return Me.estacionField
            End Get
            Set
                Me.estacionField = value
            End Set
        End Property
        
        Public Property Observacion() As String
            Get
                Return Me.observacionField
            End Get
            Set
                Me.observacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fecha is a full Date including time of day, written as XML dateTime text.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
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
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SD_EstacionesAfiliadasIUG
        
        ''' <summary>
        ''' The twenty-nine fields split into nine value types and twenty strings. Only the value
        ''' types are guaranteed to appear in the output; any string left as Nothing is omitted.
        ''' </summary>
        Private claveField As Integer
        
        Private nombreField As String
        
        Private folioPemexField As Integer
        
        Private direccionField As String
        
        ''' <summary>
        ''' CP is an Integer, so leading zeros in incoming text are dropped on read: 0042 becomes 42
        ''' and is written back as 42.
        ''' </summary>
        Private cpField As Integer
        
        Private ciudadField As String
        
        Private estadoField As String
        
        ''' <summary>
        ''' Latitud and Longitud are strings, so no numeric range check applies, and text such as
        ''' 19.4 reaches callers unparsed. Converting it safely requires an invariant-culture parse,
        ''' since comma-separator cultures misread it.
        ''' </summary>
        Private latitudField As String
        
        Private longitudField As String
        
        ''' <summary>
        ''' This and the next two Boolean flags are independent; any combination, including all
        ''' False, is accepted and serialized.
        ''' </summary>
        Private magnaField As Boolean
        
        Private premiumField As Boolean
        
        Private dieselField As Boolean
        
        Private passField As String
        
        Private tipoRedField As Integer
        
        Private contactoNombreField As String
        
        Private contactoCorreoField As String
        
        Private contactoTelField As String
        
        Private path1Field As String
        
        Private path2Field As String
        
        Private path3Field As String
        
        ''' <summary>
        ''' Distancia is a Decimal, written with a period separator whatever the local culture.
        ''' </summary>
        Private distanciaField As Decimal
        
        Private encargadoNombreField As String
        
        Private encargadoCorreoField As String
        
        Private encargadoTelField As String
        
        Private ultimaModField As String
        
        Private usuarioModField As String
        
        Private datFechaAltaField As String
        
        Private grupoGasolineroField As String
        
        Private noZonaField As Integer
        
        Public Property Clave() As Integer
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property FolioPemex() As Integer
            Get
                Return Me.folioPemexField
            End Get
            Set
                Me.folioPemexField = value
            End Set
        End Property
        
        Public Property Direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        Public Property CP() As Integer
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
            End Set
        End Property
        
        Public Property Ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
        
        Public Property Estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        Public Property Latitud() As String
            Get
                Return Me.latitudField
            End Get
            Set
                Me.latitudField = value
            End Set
        End Property
        
        Public Property Longitud() As String
            Get
                Return Me.longitudField
            End Get
            Set
                Me.longitudField = value
            End Set
        End Property
        
        Public Property Magna() As Boolean
            Get
                Return Me.magnaField
            End Get
            Set
                Me.magnaField = value
            End Set
        End Property
        
        Public Property Premium() As Boolean
            Get
                Return Me.premiumField
            End Get
            Set
                Me.premiumField = value
            End Set
        End Property
        
        Public Property Diesel() As Boolean
            Get
                Return Me.dieselField
            End Get
            Set
                Me.dieselField = value
            End Set
        End Property
        
        Public Property pass() As String
            Get
                Return Me.passField
            End Get
            Set
                Me.passField = value
            End Set
        End Property
        
        ''' <summary>
        ''' TipoRed is an Integer with no enumeration bound to it, and any number is kept as sent.
        ''' </summary>
        Public Property TipoRed() As Integer
            Get
                Return Me.tipoRedField
            End Get
            Set
                Me.tipoRedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Contacto strings are stored as given, without format checks.
        ''' </summary>
        Public Property ContactoNombre() As String
            Get
                Return Me.contactoNombreField
            End Get
            Set
                Me.contactoNombreField = value
            End Set
        End Property
        
        Public Property ContactoCorreo() As String
            Get
                Return Me.contactoCorreoField
            End Get
            Set
                Me.contactoCorreoField = value
            End Set
        End Property
        
        Public Property ContactoTel() As String
            Get
                Return Me.contactoTelField
            End Get
            Set
                Me.contactoTelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' path1, path2 and path3 begin with a lowercase p, and that exact case is the element
        ''' name, so capitalising them would stop them matching the XML.
        ''' </summary>
        Public Property path1() As String
            Get
                Return Me.path1Field
            End Get
            Set
                Me.path1Field = value
            End Set
        End Property
        
        Public Property path2() As String
            Get
                Return Me.path2Field
            End Get
            Set
                Me.path2Field = value
            End Set
        End Property
        
        Public Property path3() As String
            Get
                Return Me.path3Field
            End Get
            Set
                Me.path3Field = value
            End Set
        End Property
        
        Public Property Distancia() As Decimal
            Get
                Return Me.distanciaField
            End Get
            Set
                Me.distanciaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Encargado strings mirror the Contacto strings in shape but are separate elements,
        ''' and setting one group leaves the other unchanged.
        ''' </summary>
        Public Property EncargadoNombre() As String
            Get
                Return Me.encargadoNombreField
            End Get
            Set
                Me.encargadoNombreField = value
            End Set
        End Property
        
        Public Property EncargadoCorreo() As String
            Get
                Return Me.encargadoCorreoField
            End Get
            Set
                Me.encargadoCorreoField = value
            End Set
        End Property
        
        Public Property EncargadoTel() As String
            Get
                Return Me.encargadoTelField
            End Get
            Set
                Me.encargadoTelField = value
            End Set
        End Property
        
        Public Property UltimaMod() As String
            Get
                Return Me.ultimaModField
            End Get
            Set
                Me.ultimaModField = value
            End Set
        End Property
        
        ''' <summary>
        ''' UltimaMod and UsuarioMod change only by assignment; this class does not update them when
        ''' other properties change.
        ''' </summary>
        Public Property UsuarioMod() As String
            Get
                Return Me.usuarioModField
            End Get
            Set
                Me.usuarioModField = value
            End Set
        End Property
        
        ''' <summary>
        ''' datFechaAlta is a String in this class, so date text passes through unparsed, and text
        ''' that is not a valid date is kept rather than rejected.
        ''' </summary>
        Public Property datFechaAlta() As String
            Get
                Return Me.datFechaAltaField
            End Get
            Set
                Me.datFechaAltaField = value
            End Set
        End Property
        
        Public Property GrupoGasolinero() As String
            Get
                Return Me.grupoGasolineroField
            End Get
            Set
                Me.grupoGasolineroField = value
            End Set
        End Property
        
        ''' <summary>
        ''' NoZona is an Integer and is always serialized, as 0 when unset.
        ''' </summary>
        Public Property NoZona() As Integer
            Get
                Return Me.noZonaField
            End Get
            Set
                Me.noZonaField = value
            End Set
        End Property
    End Class
    
End Namespace
