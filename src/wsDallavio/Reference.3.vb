' Declares plain record classes that carry data as XML through XmlSerializer. Each class pairs
' private backing fields with public read/write properties and holds no other logic. When a record
' is sent, the serializer reads every public property and writes one child element named after it.
' When a record is received, the serializer builds it with the parameterless constructor and fills
' it through the setters. The classes share no state and do not refer to one another, so no call
' order applies, but each must keep its type name, property names and value types stable, since
' these fix the XML both sides exchange.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    ''' <summary>
    ''' Every class here carries the same attribute set. Serializable lets runtime binary
    ''' serialization copy the private fields directly. DebuggerStepThrough makes the debugger step
    ''' over the trivial accessors. DesignerCategory("code") makes the IDE open the class in the
    ''' code editor instead of a designer. XmlType places the type in the XML namespace it names and
    ''' sets no TypeName, so the XML type name is the class name, and renaming a class changes the
    ''' type the serializer writes and expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ExtraerFacturasSIO8
        
        ''' <summary>
        ''' Backing fields are private, so XmlSerializer never sees them and works only through the
        ''' properties. The binary serialization that Serializable enables does store them, keyed by
        ''' field name, so renaming a field changes that format but not the XML.
        ''' </summary>
        Private rfcemisorField As String
        
        Private serieField As String
        
        Private folioField As Integer
        
        Private tipo_documentoField As String
        
        Private canceladoField As String
        
        ''' <summary>
        ''' A String property left as Nothing is left out of the written XML, while an empty string
        ''' writes an empty element. On read, an absent element leaves Nothing and an empty one
        ''' yields an empty string, so callers that need a value should test for both.
        ''' </summary>
        Public Property rfcemisor() As String
            Get
                Return Me.rfcemisorField
            End Get
            Set
                Me.rfcemisorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' serie is text, so a value such as A or 0012 is carried exactly as written; nothing here
        ''' trims it or changes its case.
        ''' </summary>
        Public Property serie() As String
            Get
                Return Me.serieField
            End Get
            Set
                Me.serieField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer is a value type, so folio is always written, even when never set, and an unset
        ''' record sends 0 rather than dropping the element. On read, text that is not a valid
        ''' 32-bit integer, such as an empty element or 2147483648, stops deserialization with an
        ''' InvalidOperationException.
        ''' </summary>
        Public Property folio() As Integer
            Get
                Return Me.folioField
            End Get
            Set
                Me.folioField = value
            End Set
        End Property
        
        Public Property tipo_documento() As String
            Get
                Return Me.tipo_documentoField
            End Get
            Set
                Me.tipo_documentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' cancelado is a String rather than a Boolean, so the marker the other side sends is kept
        ''' as text. Tests against it must match its exact spelling and case, and a missing element
        ''' leaves Nothing.
        ''' </summary>
        Public Property cancelado() As String
            Get
                Return Me.canceladoField
            End Get
            Set
                Me.canceladoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same five members with the same types as ExtraerFacturasSIO8, but the XML type name
    ''' comes from the class name, so the two are separate schema types. An instance of one cannot
    ''' be passed where the other is expected, and a change meant for both has to be made in each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ExtraerFacturas
        
        Private rfcemisorField As String
        
        Private serieField As String
        
        Private folioField As Integer
        
        Private tipo_documentoField As String
        
        Private canceladoField As String
        
        ''' <summary>
        ''' Element matching is by exact, case-sensitive name. An incoming element spelled RfcEmisor
        ''' or RFCEMISOR would not bind to rfcemisor, which would then stay Nothing without any
        ''' error, because unknown elements are skipped.
        ''' </summary>
        Public Property rfcemisor() As String
            Get
                Return Me.rfcemisorField
            End Get
            Set
                Me.rfcemisorField = value
            End Set
        End Property
        
        Public Property serie() As String
            Get
                Return Me.serieField
            End Get
            Set
                Me.serieField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As in ExtraerFacturasSIO8, an unset folio is sent as 0, and a received 0 cannot be told
        ''' apart from an element that was absent.
        ''' </summary>
        Public Property folio() As Integer
            Get
                Return Me.folioField
            End Get
            Set
                Me.folioField = value
            End Set
        End Property
        
        Public Property tipo_documento() As String
            Get
                Return Me.tipo_documentoField
            End Get
            Set
                Me.tipo_documentoField = value
            End Set
        End Property
        
        Public Property cancelado() As String
            Get
                Return Me.canceladoField
            End Get
            Set
                Me.canceladoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record with one Integer key, two text fields and one Date. The Integer and the Date are
    ''' value types, so both are always written; only the two strings may be omitted when they are
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsCalendarioUnidades
        
        Private intVehiculoField As Integer
        
        Private strEconomicoField As String
        
        Private strDescripcionField As String
        
        Private fechaField As Date
        
        ''' <summary>
        ''' Defaults to 0 when unset, or when the element is absent on read, so 0 cannot be told
        ''' apart from a missing value.
        ''' </summary>
        Public Property intVehiculo() As Integer
            Get
                Return Me.intVehiculoField
            End Get
            Set
                Me.intVehiculoField = value
            End Set
        End Property
        
        Public Property strEconomico() As String
            Get
                Return Me.strEconomicoField
            End Get
            Set
                Me.strEconomicoField = value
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
        ''' With no DataType set, Date maps to xs:dateTime and carries the time of day. An unset
        ''' Fecha is written as DateTime.MinValue instead of being omitted. The value keeps its
        ''' DateTimeKind on the way out, so a Local time is written with its offset and a Utc time
        ''' with a trailing Z.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Mixes text identifiers with Decimal amounts. Decimal keeps base-10 digits exactly, so 0.10 +
    ''' 0.20 sums to exactly 0.30. XmlConvert writes Decimal with the invariant culture, so 1234.5
    ''' goes out as 1234.5 whatever the machine's regional settings are.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsSaldosConsignacion
        
        Private clienteField As String
        
        Private iDClienteField As String
        
        Private capacidadField As Decimal
        
        Private pesosXFacturarField As Decimal
        
        Private precioField As Decimal
        
        Private ultima_remisionField As String
        
        Private ultima_facturaField As String
        
        ''' <summary>
        ''' Element names follow property casing, so this record mixes lower-case elements such as
        ''' cliente and ultima_factura with capitalised ones such as IDCliente and Capacidad. Each
        ''' must match the other side's spelling exactly.
        ''' </summary>
        Public Property cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IDCliente is a String, so an identifier with leading zeros such as 00123 keeps them.
        ''' Converting it to a number would turn it into 123, which would no longer match the text.
        ''' </summary>
        Public Property IDCliente() As String
            Get
                Return Me.iDClienteField
            End Get
            Set
                Me.iDClienteField = value
            End Set
        End Property
        
        Public Property Capacidad() As Decimal
            Get
                Return Me.capacidadField
            End Get
            Set
                Me.capacidadField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Decimal members, PesosXFacturar defaults to 0, so an absent element and a
        ''' real zero read the same.
        ''' </summary>
        Public Property PesosXFacturar() As Decimal
            Get
                Return Me.pesosXFacturarField
            End Get
            Set
                Me.pesosXFacturarField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Precio and the other amounts are stored independently; nothing here multiplies or checks
        ''' one against another.
        ''' </summary>
        Public Property Precio() As Decimal
            Get
                Return Me.precioField
            End Get
            Set
                Me.precioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ultima_remision and ultima_factura are text, so the class never parses them as numbers
        ''' or dates and keeps whatever format arrives.
        ''' </summary>
        Public Property ultima_remision() As String
            Get
                Return Me.ultima_remisionField
            End Get
            Set
                Me.ultima_remisionField = value
            End Set
        End Property
        
        Public Property ultima_factura() As String
            Get
                Return Me.ultima_facturaField
            End Get
            Set
                Me.ultima_facturaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs one amount with one text label. Apart from dblKmXLitro in TiposVehiculo, the amount
    ''' here is the only Double in these records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsDatosNotaCredito
        
        Private monto_notaField As Double
        
        Private nombre_notaField As String
        
        ''' <summary>
        ''' Unlike the Decimal amounts elsewhere, monto_nota is a binary Double: 0.1 + 0.2 yields
        ''' 0.30000000000000004, not 0.3. Round it before comparing or showing it. Mixing it with a
        ''' Decimal in arithmetic gives a Double result with the same rounding behaviour.
        ''' </summary>
        Public Property monto_nota() As Double
            Get
                Return Me.monto_notaField
            End Get
            Set
                Me.monto_notaField = value
            End Set
        End Property
        
        Public Property nombre_nota() As String
            Get
                Return Me.nombre_notaField
            End Get
            Set
                Me.nombre_notaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Address record with twenty members: Integer keys, free-text address parts, paired text and
    ''' Integer members for municipio, estado and pais, an Integer flag, a postal code and
    ''' coordinates held as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsDireccionesEntrega
        
        ''' <summary>
        ''' intID, lngCliente and the key after them are all 32-bit Integers. A received value above
        ''' 2147483647 cannot be stored in them and fails deserialization.
        ''' </summary>
        Private intIDField As Integer
        
        Private lngClienteField As Integer
        
        Private intDallavioField As Integer
        
        Private strNombreCortoField As String
        
        Private strCalleField As String
        
        ''' <summary>
        ''' strNoInterior and strNoExterior are text, so values such as 12-B pass through unchanged,
        ''' and an absent interior number stays Nothing.
        ''' </summary>
        Private strNoInteriorField As String
        
        Private strNoExteriorField As String
        
        Private strColoniaField As String
        
        Private strMunicipioField As String
        
        Private intMunicipioField As Integer
        
        Private intEstadoField As Integer
        
        Private intPaisField As Integer
        
        Private strEstadoField As String
        
        Private strPaisField As String
        
        Private strLocalidadField As String
        
        Private strReferenciaField As String
        
        Private intActivoField As Integer
        
        Private strCodigoPostalField As String
        
        Private strLatitudField As String
        
        Private strLongitudField As String
        
        Public Property intID() As Integer
            Get
                Return Me.intIDField
            End Get
            Set
                Me.intIDField = value
            End Set
        End Property
        
        Public Property lngCliente() As Integer
            Get
                Return Me.lngClienteField
            End Get
            Set
                Me.lngClienteField = value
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
        
        Public Property strNombreCorto() As String
            Get
                Return Me.strNombreCortoField
            End Get
            Set
                Me.strNombreCortoField = value
            End Set
        End Property
        
        Public Property strCalle() As String
            Get
                Return Me.strCalleField
            End Get
            Set
                Me.strCalleField = value
            End Set
        End Property
        
        Public Property strNoInterior() As String
            Get
                Return Me.strNoInteriorField
            End Get
            Set
                Me.strNoInteriorField = value
            End Set
        End Property
        
        Public Property strNoExterior() As String
            Get
                Return Me.strNoExteriorField
            End Get
            Set
                Me.strNoExteriorField = value
            End Set
        End Property
        
        Public Property strColonia() As String
            Get
                Return Me.strColoniaField
            End Get
            Set
                Me.strColoniaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strMunicipio, strEstado and strPais each have an Integer counterpart (intMunicipio,
        ''' intEstado, intPais). The class keeps no link between the text and the number, so code
        ''' that changes one must also set the other, or the two will disagree.
        ''' </summary>
        Public Property strMunicipio() As String
            Get
                Return Me.strMunicipioField
            End Get
            Set
                Me.strMunicipioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 0, so a record built in code without setting it sends 0 even when
        ''' strMunicipio is filled in.
        ''' </summary>
        Public Property intMunicipio() As Integer
            Get
                Return Me.intMunicipioField
            End Get
            Set
                Me.intMunicipioField = value
            End Set
        End Property
        
        Public Property intEstado() As Integer
            Get
                Return Me.intEstadoField
            End Get
            Set
                Me.intEstadoField = value
            End Set
        End Property
        
        Public Property intPais() As Integer
            Get
                Return Me.intPaisField
            End Get
            Set
                Me.intPaisField = value
            End Set
        End Property
        
        Public Property strEstado() As String
            Get
                Return Me.strEstadoField
            End Get
            Set
                Me.strEstadoField = value
            End Set
        End Property
        
        Public Property strPais() As String
            Get
                Return Me.strPaisField
            End Get
            Set
                Me.strPaisField = value
            End Set
        End Property
        
        Public Property strLocalidad() As String
            Get
                Return Me.strLocalidadField
            End Get
            Set
                Me.strLocalidadField = value
            End Set
        End Property
        
        Public Property strReferencia() As String
            Get
                Return Me.strReferenciaField
            End Get
            Set
                Me.strReferenciaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag kept as an Integer, not a Boolean. The class gives its values no meaning, and it
        ''' reads as 0 both when the element says 0 and when the element is missing.
        ''' </summary>
        Public Property intActivo() As Integer
            Get
                Return Me.intActivoField
            End Get
            Set
                Me.intActivoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as text, so a code with a leading zero such as 01000 keeps all five digits; stored
        ''' as a number it would become 1000.
        ''' </summary>
        Public Property strCodigoPostal() As String
            Get
                Return Me.strCodigoPostalField
            End Get
            Set
                Me.strCodigoPostalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Coordinates are strings, so their precision and decimal separator are whatever the
        ''' sender wrote. Parse them with the invariant culture: under a culture whose group
        ''' separator is the period, Double.Parse reads 19.4326 as 194326.
        ''' </summary>
        Public Property strLatitud() As String
            Get
                Return Me.strLatitudField
            End Get
            Set
                Me.strLatitudField = value
            End Set
        End Property
        
        Public Property strLongitud() As String
            Get
                Return Me.strLongitudField
            End Get
            Set
                Me.strLongitudField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One report row keyed by an Integer client value. It holds text names and status, four
    ''' Decimal amounts plus a Decimal total, two e-mail strings, several text detail fields, and
    ''' three Date members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1
        
        ''' <summary>
        ''' lngcliente is an Integer here, but a property with the same name is a String in
        ''' cls_qrySIE_Sel_Facturas_01_L. Copying between the two records therefore needs an
        ''' explicit conversion, which can fail on non-numeric text.
        ''' </summary>
        Private lngclienteField As Integer
        
        Private strnomclienteField As String
        
        Private strNomEstatusField As String
        
        Private porVencerField As Decimal
        
        Private vencido7Field As Decimal
        
        Private vencido14Field As Decimal
        
        Private vencidomas15Field As Decimal
        
        Private totalField As Decimal
        
        Private correo_clienteField As String
        
        Private correo_DallavioField As String
        
        Private tipoFacField As String
        
        Private dblfacturaField As String
        
        Private strDescripcionField As String
        
        Private intEstacionField As String
        
        Private strNombreField As String
        
        Private fechaField As Date
        
        Private venceField As Date
        
        Private referenciaField As String
        
        Private atrasoField As String
        
        Private fecha_corte_estado_cuentaField As Date
        
        Private dias_pediodoField As String
        
        Private incluir_tipoField As String
        
        Private fecha_generacionField As String
        
        Private firma1Field As String
        
        Public Property lngcliente() As Integer
            Get
                Return Me.lngclienteField
            End Get
            Set
                Me.lngclienteField = value
            End Set
        End Property
        
        Public Property strnomcliente() As String
            Get
                Return Me.strnomclienteField
            End Get
            Set
                Me.strnomclienteField = value
            End Set
        End Property
        
        Public Property strNomEstatus() As String
            Get
                Return Me.strNomEstatusField
            End Get
            Set
                Me.strNomEstatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No member is derived from another: total is stored as received and is not computed from
        ''' porVencer and the three vencido amounts. A caller that needs them to agree must check
        ''' it, for example 100 + 50 + 0 + 25 = 175 against total.
        ''' </summary>
        Public Property porVencer() As Decimal
            Get
                Return Me.porVencerField
            End Get
            Set
                Me.porVencerField = value
            End Set
        End Property
        
        Public Property vencido7() As Decimal
            Get
                Return Me.vencido7Field
            End Get
            Set
                Me.vencido7Field = value
            End Set
        End Property
        
        Public Property vencido14() As Decimal
            Get
                Return Me.vencido14Field
            End Get
            Set
                Me.vencido14Field = value
            End Set
        End Property
        
        Public Property vencidomas15() As Decimal
            Get
                Return Me.vencidomas15Field
            End Get
            Set
                Me.vencidomas15Field = value
            End Set
        End Property
        
        Public Property total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The two e-mail properties are plain text. Nothing here checks their format, and an empty
        ''' element yields an empty string, not Nothing.
        ''' </summary>
        Public Property Correo_cliente() As String
            Get
                Return Me.correo_clienteField
            End Get
            Set
                Me.correo_clienteField = value
            End Set
        End Property
        
        Public Property Correo_Dallavio() As String
            Get
                Return Me.correo_DallavioField
            End Get
            Set
                Me.correo_DallavioField = value
            End Set
        End Property
        
        Public Property TipoFac() As String
            Get
                Return Me.tipoFacField
            End Get
            Set
                Me.tipoFacField = value
            End Set
        End Property
        
        ''' <summary>
        ''' dblfactura and intEstacion are declared String, so they carry the sender's text
        ''' unchanged and the serializer never checks them as numbers.
        ''' </summary>
        Public Property dblfactura() As String
            Get
                Return Me.dblfacturaField
            End Get
            Set
                Me.dblfacturaField = value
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
        
        Public Property intEstacion() As String
            Get
                Return Me.intEstacionField
            End Get
            Set
                Me.intEstacionField = value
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
        
        ''' <summary>
        ''' fecha, vence and fecha_corte_estado_cuenta are Date and are parsed as xs:dateTime on
        ''' read, so malformed text in any of them stops the whole deserialization. Atraso,
        ''' dias_pediodo and Fecha_generacion are String and pass through unparsed, whatever their
        ''' content.
        ''' </summary>
        Public Property fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An unset Date member is DateTime.MinValue, so a row missing vence holds a value in year
        ''' 1. Test for MinValue before subtracting it from fecha, or the difference spans about two
        ''' thousand years.
        ''' </summary>
        Public Property vence() As Date
            Get
                Return Me.venceField
            End Get
            Set
                Me.venceField = value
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
        
        Public Property Atraso() As String
            Get
                Return Me.atrasoField
            End Get
            Set
                Me.atrasoField = value
            End Set
        End Property
        
        Public Property fecha_corte_estado_cuenta() As Date
            Get
                Return Me.fecha_corte_estado_cuentaField
            End Get
            Set
                Me.fecha_corte_estado_cuentaField = value
            End Set
        End Property
        
        Public Property dias_pediodo() As String
            Get
                Return Me.dias_pediodoField
            End Get
            Set
                Me.dias_pediodoField = value
            End Set
        End Property
        
        Public Property incluir_tipo() As String
            Get
                Return Me.incluir_tipoField
            End Get
            Set
                Me.incluir_tipoField = value
            End Set
        End Property
        
        Public Property Fecha_generacion() As String
            Get
                Return Me.fecha_generacionField
            End Get
            Set
                Me.fecha_generacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Firma1 is text of any length; the class sets no limit on it.
        ''' </summary>
        Public Property Firma1() As String
            Get
                Return Me.firma1Field
            End Get
            Set
                Me.firma1Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Row combining Integer keys, a requested Date, a product key, a Decimal quantity, a status
    ''' number with its text name, free text and display names, and two Decimal price figures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ListaPedidos
        
        ''' <summary>
        ''' intfolio defaults to 0, so a record created in code and sent without it carries folio 0.
        ''' </summary>
        Private intfolioField As Integer
        
        Private intDallavioField As Integer
        
        Private intclienteField As Integer
        
        Private intAreaField As Integer
        
        Private strDomicilioentregaField As String
        
        ''' <summary>
        ''' The requested date is a Date parsed as xs:dateTime, while datFechaentrega is a String.
        ''' The first fails deserialization on malformed text; the second accepts anything,
        ''' including an empty element.
        ''' </summary>
        Private datFechaSolicitadaEntregaField As Date
        
        Private intProductoField As Integer
        
        ''' <summary>
        ''' intLitros is Decimal, so a fractional quantity such as 1500.75 is kept exactly.
        ''' Converting to Integer rounds it: CInt(1500.75) gives 1501, and CInt(1500.5) gives 1500
        ''' because ties round to even.
        ''' </summary>
        Private intLitrosField As Decimal
        
        ''' <summary>
        ''' intestatus and nombre_estatus_pedido describe the status twice, as a number and as text.
        ''' Nothing keeps them in step, so code that changes one should update the other.
        ''' </summary>
        Private intestatusField As Integer
        
        Private datFechaentregaField As String
        
        Private strcomentarioField As String
        
        Private strUsuarioField As String
        
        Private nombre_clienteField As String
        
        Private nombre_sucursalField As String
        
        Private nombre_productoField As String
        
        Private nombre_estatus_pedidoField As String
        
        ''' <summary>
        ''' IEPS and PRECIO are independent Decimals. No amount is computed from them here; an
        ''' extended value such as 1000 × 21.50 = 21500.00 is left to callers.
        ''' </summary>
        Private iEPSField As Decimal
        
        Private pRECIOField As Decimal
        
        ''' <summary>
        ''' Turno is free text with no set of allowed values enforced here.
        ''' </summary>
        Private turnoField As String
        
        Public Property intfolio() As Integer
            Get
                Return Me.intfolioField
            End Get
            Set
                Me.intfolioField = value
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
        
        Public Property intcliente() As Integer
            Get
                Return Me.intclienteField
            End Get
            Set
                Me.intclienteField = value
            End Set
        End Property
        
        Public Property intArea() As Integer
            Get
                Return Me.intAreaField
            End Get
            Set
                Me.intAreaField = value
            End Set
        End Property
        
        Public Property strDomicilioentrega() As String
            Get
                Return Me.strDomicilioentregaField
            End Get
            Set
                Me.strDomicilioentregaField = value
            End Set
        End Property
        
        Public Property datFechaSolicitadaEntrega() As Date
            Get
                Return Me.datFechaSolicitadaEntregaField
            End Get
            Set
                Me.datFechaSolicitadaEntregaField = value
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
        
        Public Property intLitros() As Decimal
            Get
                Return Me.intLitrosField
            End Get
            Set
                Me.intLitrosField = value
            End Set
        End Property
        
        Public Property intestatus() As Integer
            Get
                Return Me.intestatusField
            End Get
            Set
                Me.intestatusField = value
            End Set
        End Property
        
        Public Property datFechaentrega() As String
            Get
                Return Me.datFechaentregaField
            End Get
            Set
                Me.datFechaentregaField = value
            End Set
        End Property
        
        Public Property strcomentario() As String
            Get
                Return Me.strcomentarioField
            End Get
            Set
                Me.strcomentarioField = value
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
        
        Public Property nombre_cliente() As String
            Get
                Return Me.nombre_clienteField
            End Get
            Set
                Me.nombre_clienteField = value
            End Set
        End Property
        
        Public Property nombre_sucursal() As String
            Get
                Return Me.nombre_sucursalField
            End Get
            Set
                Me.nombre_sucursalField = value
            End Set
        End Property
        
        Public Property nombre_producto() As String
            Get
                Return Me.nombre_productoField
            End Get
            Set
                Me.nombre_productoField = value
            End Set
        End Property
        
        Public Property nombre_estatus_pedido() As String
            Get
                Return Me.nombre_estatus_pedidoField
            End Get
            Set
                Me.nombre_estatus_pedidoField = value
            End Set
        End Property
        
        Public Property IEPS() As Decimal
            Get
                Return Me.iEPSField
            End Get
            Set
                Me.iEPSField = value
            End Set
        End Property
        
        Public Property PRECIO() As Decimal
            Get
                Return Me.pRECIOField
            End Get
            Set
                Me.pRECIOField = value
            End Set
        End Property
        
        Public Property Turno() As String
            Get
                Return Me.turnoField
            End Get
            Set
                Me.turnoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' All fifteen properties are String, including CP and TELEFONO, so leading zeros, spaces and
    ''' punctuation survive. Every property name is upper case, so every element name is too, and an
    ''' incoming element in another case would not bind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Clientes_Reporte
        
        Private sUCField As String
        
        Private cTEField As String
        
        Private sUCURSALField As String
        
        Private rAZON_SOCIALField As String
        
        Private cALLEField As String
        
        Private cOLONIAField As String
        
        Private cpField As String
        
        Private cIUDADField As String
        
        Private tELEFONOField As String
        
        Private cONTACTOField As String
        
        Private eMAILField As String
        
        ''' <summary>
        ''' The element is named "DALLAVIO", in upper case from the property. The field's mixed case
        ''' has no effect on the XML.
        ''' </summary>
        Private dallaVioField As String
        
        Private eSTATUSField As String
        
        ''' <summary>
        ''' CONDICION_CREDITO and TIPO_CLIENTE are text; the class does not restrict them to any set
        ''' of values.
        ''' </summary>
        Private cONDICION_CREDITOField As String
        
        Private tIPO_CLIENTEField As String
        
        Public Property SUC() As String
            Get
                Return Me.sUCField
            End Get
            Set
                Me.sUCField = value
            End Set
        End Property
        
        Public Property CTE() As String
            Get
                Return Me.cTEField
            End Get
            Set
                Me.cTEField = value
            End Set
        End Property
        
        Public Property SUCURSAL() As String
            Get
                Return Me.sUCURSALField
            End Get
            Set
                Me.sUCURSALField = value
            End Set
        End Property
        
        Public Property RAZON_SOCIAL() As String
            Get
                Return Me.rAZON_SOCIALField
            End Get
            Set
                Me.rAZON_SOCIALField = value
            End Set
        End Property
        
        Public Property CALLE() As String
            Get
                Return Me.cALLEField
            End Get
            Set
                Me.cALLEField = value
            End Set
        End Property
        
        Public Property COLONIA() As String
            Get
                Return Me.cOLONIAField
            End Get
            Set
                Me.cOLONIAField = value
            End Set
        End Property
        
        Public Property CP() As String
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
            End Set
        End Property
        
        Public Property CIUDAD() As String
            Get
                Return Me.cIUDADField
            End Get
            Set
                Me.cIUDADField = value
            End Set
        End Property
        
        Public Property TELEFONO() As String
            Get
                Return Me.tELEFONOField
            End Get
            Set
                Me.tELEFONOField = value
            End Set
        End Property
        
        Public Property CONTACTO() As String
            Get
                Return Me.cONTACTOField
            End Get
            Set
                Me.cONTACTOField = value
            End Set
        End Property
        
        Public Property EMAIL() As String
            Get
                Return Me.eMAILField
            End Get
            Set
                Me.eMAILField = value
            End Set
        End Property
        
        Public Property DALLAVIO() As String
            Get
                Return Me.dallaVioField
            End Get
            Set
                Me.dallaVioField = value
            End Set
        End Property
        
        Public Property ESTATUS() As String
            Get
                Return Me.eSTATUSField
            End Get
            Set
                Me.eSTATUSField = value
            End Set
        End Property
        
        Public Property CONDICION_CREDITO() As String
            Get
                Return Me.cONDICION_CREDITOField
            End Get
            Set
                Me.cONDICION_CREDITOField = value
            End Set
        End Property
        
        Public Property TIPO_CLIENTE() As String
            Get
                Return Me.tIPO_CLIENTEField
            End Get
            Set
                Me.tIPO_CLIENTEField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Six-member record in which every value, including fecha_operacion and depositos, is a
    ''' String, so the serializer never parses dates or amounts here. Callers must convert them with
    ''' a known culture: 1,234.50 is 1234.5 under en-US but is misread or rejected under cultures
    ''' that use the comma as the decimal mark.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsMovimientosCliente
        
        Private movimientoField As String
        
        Private cuentaField As String
        
        Private fecha_operacionField As String
        
        Private depositosField As String
        
        Private descripcionField As String
        
        Private idField As String
        
        Public Property movimiento() As String
            Get
                Return Me.movimientoField
            End Get
            Set
                Me.movimientoField = value
            End Set
        End Property
        
        Public Property cuenta() As String
            Get
                Return Me.cuentaField
            End Get
            Set
                Me.cuentaField = value
            End Set
        End Property
        
        Public Property fecha_operacion() As String
            Get
                Return Me.fecha_operacionField
            End Get
            Set
                Me.fecha_operacionField = value
            End Set
        End Property
        
        Public Property depositos() As String
            Get
                Return Me.depositosField
            End Get
            Set
                Me.depositosField = value
            End Set
        End Property
        
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ID is text, so numeric-looking identifiers compare as strings, where 10 sorts before 9.
        ''' </summary>
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Row with twelve String members, one Date and five Decimal amounts; only datfecha and the
    ''' Decimals are parsed as typed values on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class cls_qrySIE_Sel_Facturas_01_L
        
        Private strTCyCField As String
        
        ''' <summary>
        ''' intempresa through intPartida, including lngcliente, dblfolio and dblfolio2, are
        ''' Strings. The serializer carries their text unchanged, and a caller converting them must
        ''' handle empty or non-numeric values.
        ''' </summary>
        Private intempresaField As String
        
        Private intEstacionField As String
        
        Private inttipoCteField As String
        
        Private lngclienteField As String
        
        Private intareaField As String
        
        Private intDeptoField As String
        
        ''' <summary>
        ''' dblfolio and dblfolio2 are separate strings; the class does not combine them, or
        ''' strletrafolio, into one identifier.
        ''' </summary>
        Private dblfolioField As String
        
        Private dblfolio2Field As String
        
        Private intPartidaField As String
        
        Private strletrafolioField As String
        
        Private strconceptoField As String
        
        ''' <summary>
        ''' datfecha is the only Date here. It is DateTime.MinValue when the element is absent, and
        ''' malformed text in it fails the whole read.
        ''' </summary>
        Private datfechaField As Date
        
        ''' <summary>
        ''' No amount is derived here: total is not computed as dblsubtotal + dblmontoIva, and
        ''' dblsaldo is not total minus dblmontosaldado. With dblsubtotal 100.00 and dblmontoIva
        ''' 16.00, a consistent row would carry total 116.00, but the record stores whatever figures
        ''' arrive.
        ''' </summary>
        Private dblsubtotalField As Decimal
        
        Private dblmontoIvaField As Decimal
        
        Private totalField As Decimal
        
        Private dblsaldoField As Decimal
        
        Private dblmontosaldadoField As Decimal
        
        Public Property strTCyC() As String
            Get
                Return Me.strTCyCField
            End Get
            Set
                Me.strTCyCField = value
            End Set
        End Property
        
        Public Property intempresa() As String
            Get
                Return Me.intempresaField
            End Get
            Set
                Me.intempresaField = value
            End Set
        End Property
        
        Public Property intEstacion() As String
            Get
                Return Me.intEstacionField
            End Get
            Set
                Me.intEstacionField = value
            End Set
        End Property
        
        Public Property inttipoCte() As String
            Get
                Return Me.inttipoCteField
            End Get
            Set
                Me.inttipoCteField = value
            End Set
        End Property
        
        Public Property lngcliente() As String
            Get
                Return Me.lngclienteField
            End Get
            Set
                Me.lngclienteField = value
            End Set
        End Property
        
        Public Property intarea() As String
            Get
                Return Me.intareaField
            End Get
            Set
                Me.intareaField = value
            End Set
        End Property
        
        Public Property intDepto() As String
            Get
                Return Me.intDeptoField
            End Get
            Set
                Me.intDeptoField = value
            End Set
        End Property
        
        Public Property dblfolio() As String
            Get
                Return Me.dblfolioField
            End Get
            Set
                Me.dblfolioField = value
            End Set
        End Property
        
        Public Property dblfolio2() As String
            Get
                Return Me.dblfolio2Field
            End Get
            Set
                Me.dblfolio2Field = value
            End Set
        End Property
        
        Public Property intPartida() As String
            Get
                Return Me.intPartidaField
            End Get
            Set
                Me.intPartidaField = value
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
        
        Public Property strconcepto() As String
            Get
                Return Me.strconceptoField
            End Get
            Set
                Me.strconceptoField = value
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
        
        Public Property dblsubtotal() As Decimal
            Get
                Return Me.dblsubtotalField
            End Get
            Set
                Me.dblsubtotalField = value
            End Set
        End Property
        
        Public Property dblmontoIva() As Decimal
            Get
                Return Me.dblmontoIvaField
            End Get
            Set
                Me.dblmontoIvaField = value
            End Set
        End Property
        
        Public Property total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property dblsaldo() As Decimal
            Get
                Return Me.dblsaldoField
            End Get
            Set
                Me.dblsaldoField = value
            End Set
        End Property
        
        Public Property dblmontosaldado() As Decimal
            Get
                Return Me.dblmontosaldadoField
            End Get
            Set
                Me.dblmontosaldadoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Three Decimal balances and nothing else. Decimal is a value type, so every member is always
    ''' written, and a missing element reads as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class cls_qrySIE_Sel_SaldosCteDeptoArea
        
        Private saldoFacField As Decimal
        
        Private saldoAntField As Decimal
        
        Private limiteSaldoField As Decimal
        
        Public Property SaldoFac() As Decimal
            Get
                Return Me.saldoFacField
            End Get
            Set
                Me.saldoFacField = value
            End Set
        End Property
        
        Public Property SaldoAnt() As Decimal
            Get
                Return Me.saldoAntField
            End Get
            Set
                Me.saldoAntField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An unset LimiteSaldo is 0, so any positive SaldoFac compares greater than it. A real
        ''' zero limit and an absent element cannot be told apart.
        ''' </summary>
        Public Property LimiteSaldo() As Decimal
            Get
                Return Me.limiteSaldoField
            End Get
            Set
                Me.limiteSaldoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Seven members: three Integer values besides the flag, a text description, a Double ratio,
    ''' and two flag-like members, one a String and one an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TiposVehiculo
        
        Private idField As Integer
        
        Private descripcionField As String
        
        ''' <summary>
        ''' intActivo is a String here but an Integer in clsDireccionesEntrega, so the same name
        ''' holds text in one record and a number in the other. Shared code needs a conversion
        ''' between them.
        ''' </summary>
        Private intActivoField As String
        
        Private intnoLllantaField As Integer
        
        ''' <summary>
        ''' intCapacidad holds whole numbers only, while clsSaldosConsignacion.Capacidad is Decimal.
        ''' Moving that value in needs an explicit conversion under Option Strict, and CInt(1000.5)
        ''' gives 1000 because ties round to even.
        ''' </summary>
        Private intCapacidadField As Integer
        
        ''' <summary>
        ''' Double, so a value such as 3.1 is stored as a binary approximation. Dividing a distance
        ''' by it can leave long fractional tails that need rounding for display.
        ''' </summary>
        Private dblKmXLitroField As Double
        
        ''' <summary>
        ''' mostrar_WEB is an Integer flag; an unset or missing value reads as 0.
        ''' </summary>
        Private mostrar_WEBField As Integer
        
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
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
        
        Public Property intnoLllanta() As Integer
            Get
                Return Me.intnoLllantaField
            End Get
            Set
                Me.intnoLllantaField = value
            End Set
        End Property
        
        Public Property intCapacidad() As Integer
            Get
                Return Me.intCapacidadField
            End Get
            Set
                Me.intCapacidadField = value
            End Set
        End Property
        
        Public Property dblKmXLitro() As Double
            Get
                Return Me.dblKmXLitroField
            End Get
            Set
                Me.dblKmXLitroField = value
            End Set
        End Property
        
        Public Property mostrar_WEB() As Integer
            Get
                Return Me.mostrar_WEBField
            End Get
            Set
                Me.mostrar_WEBField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result record with two Booleans, an error code and message, and a Decimal volume. Booleans
    ''' are written as true or false; on read, 1 and 0 are also accepted, and any other text fails
    ''' deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsAutomatizacion
        
        ''' <summary>
        ''' A missing PuedeAcceder or PuedeDespachar element reads as False, the Boolean default, so
        ''' a reply that omits them cannot be told apart from an explicit false.
        ''' </summary>
        Private puedeAccederField As Boolean
        
        ''' <summary>
        ''' An absent CodigoError reads as 0 and an absent MensajeError as Nothing. The class sets
        ''' neither from the other, so a nonzero code can arrive with no message, and a message can
        ''' arrive with code 0.
        ''' </summary>
        Private codigoErrorField As Integer
        
        Private mensajeErrorField As String
        
        Private puedeDespacharField As Boolean
        
        ''' <summary>
        ''' Volumen defaults to 0, so an absent element reads the same as a zero volume.
        ''' </summary>
        Private volumenField As Decimal
        
        Public Property PuedeAcceder() As Boolean
            Get
                Return Me.puedeAccederField
            End Get
            Set
                Me.puedeAccederField = value
            End Set
        End Property
        
        Public Property CodigoError() As Integer
            Get
                Return Me.codigoErrorField
            End Get
            Set
                Me.codigoErrorField = value
            End Set
        End Property
        
        Public Property MensajeError() As String
            Get
                Return Me.mensajeErrorField
            End Get
            Set
                Me.mensajeErrorField = value
            End Set
        End Property
        
        Public Property PuedeDespachar() As Boolean
            Get
                Return Me.puedeDespacharField
            End Get
            Set
                Me.puedeDespacharField = value
            End Set
        End Property
        
        Public Property Volumen() As Decimal
            Get
                Return Me.volumenField
            End Get
            Set
                Me.volumenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Report row with a date range, client and area Integer keys, an Integer and text pair,
    ''' location text, four quantity Decimals with four matching TOTAL_ Decimals, an overall Total,
    ''' a separate Total_Pesos and several address and identifier strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Reporte_EESS_PEMEX
        
        Private dallavioField As String
        
        ''' <summary>
        ''' Fecha_inicial and Fecha_final are independent Date values. Nothing requires
        ''' Fecha_inicial to be the earlier one, and either reads as DateTime.MinValue when missing.
        ''' </summary>
        Private fecha_inicialField As Date
        
        Private fecha_finalField As Date
        
        Private lngclienteField As Integer
        
        Private intAreaField As Integer
        
        ''' <summary>
        ''' IDTAD is an Integer and TAD is text. The class keeps no link between them, so updating
        ''' one leaves the other as it was.
        ''' </summary>
        Private iDTADField As Integer
        
        Private tADField As String
        
        Private sucursalField As String
        
        Private sIICField As String
        
        Private eESSField As String
        
        ''' <summary>
        ''' The four quantities and their TOTAL_ counterparts are stored as received. No TOTAL_
        ''' value is computed from its quantity, and Total is not summed from the four TOTAL_
        ''' members. For example, TOTAL_ values of 10, 20, 30 and 0 make a consistent Total of 60,
        ''' but the record keeps whatever Total arrives.
        ''' </summary>
        Private magnaField As Decimal
        
        Private premiumField As Decimal
        
        Private dieselField As Decimal
        
        Private dieselMarinoField As Decimal
        
        Private tOTAL_MagnaField As Decimal
        
        Private tOTAL_PremiumField As Decimal
        
        Private tOTAL_DieselField As Decimal
        
        Private tOTAL_DieselMarinoField As Decimal
        
        Private totalField As Decimal
        
        ''' <summary>
        ''' Total_Pesos is a Decimal separate from Total, and the class relates neither to the
        ''' other.
        ''' </summary>
        Private total_PesosField As Decimal
        
        Private dIRECCION_DALLAVIOField As String
        
        Private dIRECCION_SUCURSALField As String
        
        ''' <summary>
        ''' RFC_CLIENTE is text kept exactly as received, with its case and any spaces; the class
        ''' does not check its length or format.
        ''' </summary>
        Private rFC_CLIENTEField As String
        
        Public Property Dallavio() As String
            Get
                Return Me.dallavioField
            End Get
            Set
                Me.dallavioField = value
            End Set
        End Property
        
        Public Property Fecha_inicial() As Date
            Get
                Return Me.fecha_inicialField
            End Get
            Set
                Me.fecha_inicialField = value
            End Set
        End Property
        
        Public Property Fecha_final() As Date
            Get
                Return Me.fecha_finalField
            End Get
            Set
                Me.fecha_finalField = value
            End Set
        End Property
        
        Public Property lngcliente() As Integer
            Get
                Return Me.lngclienteField
            End Get
            Set
                Me.lngclienteField = value
            End Set
        End Property
        
        Public Property intArea() As Integer
            Get
                Return Me.intAreaField
            End Get
            Set
                Me.intAreaField = value
            End Set
        End Property
        
        Public Property IDTAD() As Integer
            Get
                Return Me.iDTADField
            End Get
            Set
                Me.iDTADField = value
            End Set
        End Property
        
        Public Property TAD() As String
            Get
                Return Me.tADField
            End Get
            Set
                Me.tADField = value
            End Set
        End Property
        
        Public Property Sucursal() As String
            Get
                Return Me.sucursalField
            End Get
            Set
                Me.sucursalField = value
            End Set
        End Property
        
        Public Property SIIC() As String
            Get
                Return Me.sIICField
            End Get
            Set
                Me.sIICField = value
            End Set
        End Property
        
        Public Property EESS() As String
            Get
                Return Me.eESSField
            End Get
            Set
                Me.eESSField = value
            End Set
        End Property
        
        Public Property Magna() As Decimal
            Get
                Return Me.magnaField
            End Get
            Set
                Me.magnaField = value
            End Set
        End Property
        
        Public Property Premium() As Decimal
            Get
                Return Me.premiumField
            End Get
            Set
                Me.premiumField = value
            End Set
        End Property
        
        Public Property Diesel() As Decimal
            Get
                Return Me.dieselField
            End Get
            Set
                Me.dieselField = value
            End Set
        End Property
        
        Public Property DieselMarino() As Decimal
            Get
                Return Me.dieselMarinoField
            End Get
            Set
                Me.dieselMarinoField = value
            End Set
        End Property
        
        Public Property TOTAL_Magna() As Decimal
            Get
                Return Me.tOTAL_MagnaField
            End Get
            Set
                Me.tOTAL_MagnaField = value
            End Set
        End Property
        
        Public Property TOTAL_Premium() As Decimal
            Get
                Return Me.tOTAL_PremiumField
            End Get
            Set
                Me.tOTAL_PremiumField = value
            End Set
        End Property
        
        Public Property TOTAL_Diesel() As Decimal
            Get
                Return Me.tOTAL_DieselField
            End Get
            Set
                Me.tOTAL_DieselField = value
            End Set
        End Property
        
        Public Property TOTAL_DieselMarino() As Decimal
            Get
                Return Me.tOTAL_DieselMarinoField
            End Get
            Set
                Me.tOTAL_DieselMarinoField = value
            End Set
        End Property
        
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property Total_Pesos() As Decimal
            Get
                Return Me.total_PesosField
            End Get
            Set
                Me.total_PesosField = value
            End Set
        End Property
        
        Public Property DIRECCION_DALLAVIO() As String
            Get
                Return Me.dIRECCION_DALLAVIOField
            End Get
            Set
                Me.dIRECCION_DALLAVIOField = value
            End Set
        End Property
        
        Public Property DIRECCION_SUCURSAL() As String
            Get
                Return Me.dIRECCION_SUCURSALField
            End Get
            Set
                Me.dIRECCION_SUCURSALField = value
            End Set
        End Property
        
        Public Property RFC_CLIENTE() As String
            Get
                Return Me.rFC_CLIENTEField
            End Get
            Set
                Me.rFC_CLIENTEField = value
            End Set
        End Property
    End Class
End Namespace
