' Declares the data classes exchanged with an XML web service, plus the event-argument classes
' that deliver the results of its asynchronous calls. Each data class is a plain holder: one
' private backing field behind each public read/write property, with no logic, validation or
' computed values. XmlSerializer builds request XML from those public properties and fills new
' instances from replies, writing elements in the order reflection reports the properties, which
' in practice is declaration order. Each CompletedEventArgs class keeps the raw result array of a
' finished call. When Result is read, it first rethrows any error or cancellation, then casts
' element 0 to the typed result. Option Strict Off allows implicit narrowing conversions and late
' binding, so mismatched numeric types between these classes only fail at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Ciudad
        
        ''' <summary>
        ''' Ciudad pairs an integer key with a text description. The field holds 0 until it is set
        ''' or a reply carrying IdCiudad is read, so a missing element and a real 0 look the same.
        ''' Because the class is marked Serializable, binary formatters copy private fields like
        ''' this one by name. Renaming a backing field therefore changes that binary form, even
        ''' though the XML, which follows property names, stays the same.
        ''' </summary>
        Private idCiudadField As Integer
        
        ''' <summary>
        ''' Starts as Nothing. XmlSerializer omits a Nothing string from its output entirely instead
        ''' of writing an empty element, so a reader must treat a missing Descripcion as unset.
        ''' </summary>
        Private descripcionField As String
        
        ''' <summary>
        ''' The property name, not the field name, becomes the XML element name, and matching is
        ''' case-sensitive. Renaming IdCiudad to IDCiudad would stop an IdCiudad element in a reply
        ''' from binding, and the value would silently stay 0.
        ''' </summary>
        Public Property IdCiudad() As Integer
            Get
                ' DebuggerStepThrough on the class makes step-into skip this getter and every
                ' other accessor in the class, so stepping from calling code lands just after the
                ' property read.
                Return Me.idCiudadField
            End Get
            Set
                ' The setter stores the value as given, with no range check, so negative or zero
                ' keys are accepted and serialized unchanged.
                Me.idCiudadField = value
            End Set
        End Property
        
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                ' No trimming or validation happens here, so leading or trailing spaces become
                ' part of the serialized element text.
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Catalogo
        
        ''' <summary>
        ''' Catalogo holds an integer Clave, a description and an integer Concepto. Unlike
        ''' CatalogoGenerico, whose Clave is a String, a Clave here cannot keep leading zeros or
        ''' letters: the text 007 in a reply is parsed to 7, and a non-numeric value makes
        ''' deserialization fail.
        ''' </summary>
        Private claveField As Integer
        
        Private descripcionField As String
        
        ''' <summary>
        ''' Concepto has the same default of 0. The elements are written as Clave, Descripcion,
        ''' Concepto, so reordering these properties changes the element order in requests.
        ''' </summary>
        Private conceptoField As Integer
        
        Public Property Clave() As Integer
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Clave and Concepto are both plain Integers with no link between them. Nothing prevents
        ''' two Catalogo instances from sharing a Clave, so code building lookups from them must
        ''' handle duplicates itself.
        ''' </summary>
        Public Property Concepto() As Integer
            Get
                Return Me.conceptoField
            End Get
            Set
                Me.conceptoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusquedaCliente
        
        ''' <summary>
        ''' BusquedaCliente carries two strings, RFC and NombreFiscal, with no length or format
        ''' check. Whatever text is set is written as is, with XmlSerializer escaping characters
        ''' such as &amp; and &lt; on output and restoring them on input.
        ''' </summary>
        Private rFCField As String
        
        Private nombreFiscalField As String
        
        ''' <summary>
        ''' The element name is RFC in upper case exactly as the property is spelled. The backing
        ''' field uses different casing, but only the property name matters to XmlSerializer.
        ''' </summary>
        Public Property RFC() As String
            Get
                Return Me.rFCField
            End Get
            Set
                Me.rFCField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When both strings are left as Nothing, the serialized BusquedaCliente element has no
        ''' children at all. The service then receives an empty element rather than empty RFC and
        ''' NombreFiscal values.
        ''' </summary>
        Public Property NombreFiscal() As String
            Get
                Return Me.nombreFiscalField
            End Get
            Set
                Me.nombreFiscalField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Estacion
        
        ''' <summary>
        ''' Estacion holds a station number and name, plus a zone given twice: an Integer intZona
        ''' and a String strZona. Nothing here keeps the two in step, so setting intZona to 4 leaves
        ''' strZona unchanged.
        ''' </summary>
        Private noEstacionField As Integer
        
        Private nombreEstacionField As String
        
        ''' <summary>
        ''' intZona defaults to 0 and always appears in the XML because an Integer cannot be
        ''' Nothing. strZona, by contrast, is left out when it is Nothing.
        ''' </summary>
        Private intZonaField As Integer
        
        Private strZonaField As String
        
        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set
                Me.noEstacionField = value
            End Set
        End Property
        
        Public Property NombreEstacion() As String
            Get
                Return Me.nombreEstacionField
            End Get
            Set
                Me.nombreEstacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The lower-case int and str prefixes are part of the serialized element names intZona and
        ''' strZona. They must stay exactly as spelled for the service's elements to bind.
        ''' </summary>
        Public Property intZona() As Integer
            Get
                Return Me.intZonaField
            End Get
            Set
                Me.intZonaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off, assigning strZona to an Integer compiles and converts at run
        ''' time. A value like 4 converts, but any non-numeric text throws InvalidCastException.
        ''' </summary>
        Public Property strZona() As String
            Get
                Return Me.strZonaField
            End Get
            Set
                Me.strZonaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DatoValeImp
        
        ''' <summary>
        ''' DatoValeImp mixes integers, text, a Date and a Double. The value-type members
        ''' NoEstacion, Folio, NoCliente, Fecha and Valor are always written because they cannot be
        ''' Nothing. NombreCliente is dropped from the output when it is Nothing.
        ''' </summary>
        Private noEstacionField As Integer
        
        ''' <summary>
        ''' Folio and NoCliente default to 0. A reply that omits them leaves them at 0 rather than
        ''' failing, so zero is indistinguishable from absent.
        ''' </summary>
        Private folioField As Integer
        
        Private nombreClienteField As String
        
        Private noClienteField As Integer
        
        ''' <summary>
        ''' An unset Date is Date.MinValue and serializes as 0001-01-01T00:00:00. A caller that
        ''' forgets to set Fecha therefore sends that value rather than omitting the element.
        ''' </summary>
        Private fechaField As Date
        
        ''' <summary>
        ''' Valor is a binary Double, so a value such as 0.1 is held only approximately. Sums of
        ''' many Valor amounts can differ in the last digits from the same sum done in Decimal, the
        ''' type used for the amounts in FacturaDet and FacturaEnc.
        ''' </summary>
        Private valorField As Double
        
        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set
                Me.noEstacionField = value
            End Set
        End Property
        
        Public Property Folio() As Integer
            Get
                Return Me.folioField
            End Get
            Set
                Me.folioField = value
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
        
        Public Property NoCliente() As Integer
            Get
                Return Me.noClienteField
            End Get
            Set
                Me.noClienteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes Fecha as an xs:dateTime string and parses it back on reading. The
        ''' Kind of the parsed value depends on whether the text carries a Z or an offset, so
        ''' comparisons with local times must account for that.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Valor to a Decimal under Option Strict Off converts implicitly. The Double 0.1
        ''' becomes Decimal 0.1, because the conversion rounds to about 15 significant digits.
        ''' </summary>
        Public Property Valor() As Double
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Banco
        
        ''' <summary>
        ''' Banco holds an integer bank number and two independent names, NombreCorto and Nombre.
        ''' Neither name is derived from the other, and both are omitted from the XML when Nothing.
        ''' </summary>
        Private noBancoField As Integer
        
        Private nombreCortoField As String
        
        Private nombreField As String
        
        Public Property NoBanco() As Integer
            Get
                Return Me.noBancoField
            End Get
            Set
                Me.noBancoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' NombreCorto and Nombre serialize as separate elements in that order. A consumer that
        ''' reads only Nombre gets no fallback from NombreCorto when Nombre is missing.
        ''' </summary>
        Public Property NombreCorto() As String
            Get
                Return Me.nombreCortoField
            End Get
            Set
                Me.nombreCortoField = value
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DatoVale
        
        ''' <summary>
        ''' DatoVale pairs a product number and description with two amounts of different numeric
        ''' types: Precio is a Double and IEPS is a Decimal.
        ''' </summary>
        Private productoField As Integer
        
        Private descripcionField As String
        
        Private precioField As Double
        
        Private iEPSField As Decimal
        
        Public Property Producto() As Integer
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because Option Strict is Off, an expression like Precio + IEPS compiles without an
        ''' explicit conversion. Visual Basic widens the Decimal to Double, so the sum is done in
        ''' binary floating point: 10.5 + 0.25 gives the Double 10.75.
        ''' </summary>
        Public Property Precio() As Double
            Get
                Return Me.precioField
            End Get
            Set
                Me.precioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes IEPS as a plain invariant-culture number, such as 0.4312, with no
        ''' exponent. A thread culture that uses a comma as the decimal separator does not change
        ''' the XML.
        ''' </summary>
        Public Property IEPS() As Decimal
            Get
                Return Me.iEPSField
            End Get
            Set
                Me.iEPSField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ValesDisponiblesADispersar
        
        ''' <summary>
        ''' ValesDisponiblesADispersar is a count per product. intProducto identifies the product
        ''' and Disponibles is the quantity; both are plain integers with no lower bound, so a
        ''' negative Disponibles from the service is stored as received.
        ''' </summary>
        Private intProductoField As Integer
        
        Private disponiblesField As Integer
        
        ''' <summary>
        ''' The element name is intProducto, with its lower-case prefix, while DatoVale and Vale use
        ''' a property named Producto. Code that matches these objects must compare intProducto to
        ''' Producto by hand.
        ''' </summary>
        Public Property intProducto() As Integer
            Get
                Return Me.intProductoField
            End Get
            Set
                Me.intProductoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Disponibles defaults to 0 when the element is absent. An entry with nothing available
        ''' and an entry whose count was not sent therefore read the same.
        ''' </summary>
        Public Property Disponibles() As Integer
            Get
                Return Me.disponiblesField
            End Get
            Set
                Me.disponiblesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Vale
        
        ''' <summary>
        ''' Vale holds the members of one element of Vales.ListaVales: RFCEmpresa, LetraFolio and
        ''' NoFactura, then NoEstacion, Producto, Cantidad, the FolioI/FolioF pair and Gasolina. The
        ''' three leading members share their names with FacturaDet, but Resultado spells its last
        ''' one RfcEmpresa.
        ''' </summary>
        Private rFCEmpresaField As String
        
        Private letraFolioField As String
        
        Private noFacturaField As Integer
        
        Private noEstacionField As Integer
        
        Private productoField As Integer
        
        ''' <summary>
        ''' Cantidad is stored independently of FolioI and FolioF, and nothing here computes or
        ''' checks it. For FolioI 101 and FolioF 150, a caller wanting them consistent must set
        ''' Cantidad to 50 itself (150 - 101 + 1).
        ''' </summary>
        Private cantidadField As Integer
        
        ''' <summary>
        ''' To this class FolioI and FolioF are two unrelated integers. No check keeps FolioI at or
        ''' below FolioF, and both default to 0 when unset.
        ''' </summary>
        Private folioIField As Integer
        
        Private folioFField As Integer
        
        ''' <summary>
        ''' Gasolina is an Integer, not a Boolean, so any whole number is accepted and serialized.
        ''' </summary>
        Private gasolinaField As Integer
        
        Public Property RFCEmpresa() As String
            Get
                Return Me.rFCEmpresaField
            End Get
            Set
                Me.rFCEmpresaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' LetraFolio is a String, not a Char, so it can hold more than one character or be empty.
        ''' An empty string is written as an empty element, while Nothing is omitted.
        ''' </summary>
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        Public Property NoFactura() As Integer
            Get
                Return Me.noFacturaField
            End Get
            Set
                Me.noFacturaField = value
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
        
        Public Property Producto() As Integer
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        Public Property Cantidad() As Integer
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        Public Property FolioI() As Integer
            Get
                Return Me.folioIField
            End Get
            Set
                Me.folioIField = value
            End Set
        End Property
        
        Public Property FolioF() As Integer
            Get
                Return Me.folioFField
            End Get
            Set
                Me.folioFField = value
            End Set
        End Property
        
        Public Property Gasolina() As Integer
            Get
                Return Me.gasolinaField
            End Get
            Set
                Me.gasolinaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Vales
        
        ''' <summary>
        ''' Vales wraps an array of Vale. XmlSerializer writes the property as a ListaVales element
        ''' with one Vale child per entry. An array left as Nothing omits ListaVales altogether, and
        ''' a zero-length array writes an empty ListaVales element.
        ''' </summary>
        Private listaValesField() As Vale
        
        ''' <summary>
        ''' The getter returns the stored array itself, so changing an element through ListaVales
        ''' changes this object's contents. Because arrays have fixed length, adding entries means
        ''' building a larger array and assigning it back.
        ''' </summary>
        Public Property ListaVales() As Vale()
            Get
                ' After deserialization, a missing ListaVales leaves this Nothing and an empty one
                ' gives a zero-length array. Loops over it must check for Nothing first.
                Return Me.listaValesField
            End Get
            Set
                Me.listaValesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsReporteClientesVales
        
        ''' <summary>
        ''' clsReporteClientesVales is a flat row of 37 members, all Strings: identifying data, an
        ''' _Apoderado group and address parts. Numeric or date-like values such as ID_Cliente or
        ''' Fecha_Nacimiento arrive as text and must be parsed by the caller.
        ''' </summary>
        Private zonasField As String
        
        Private estacionField As String
        
        Private iD_ClienteField As String
        
        Private no_ClienteUnicoField As String
        
        Private rFCField As String
        
        Private nombre_FiscalField As String
        
        Private apellido_PaternoField As String
        
        Private apellido_MaternoField As String
        
        ''' <summary>
        ''' Fecha_Nacimiento is text, not a Date. XmlSerializer passes the service's string through
        ''' unchanged and applies no date parsing or culture conversion, so whatever format was sent
        ''' is kept verbatim.
        ''' </summary>
        Private fecha_NacimientoField As String
        
        Private curpField As String
        
        Private telefonoField As String
        
        Private paisField As String
        
        Private iD_ActividadField As String
        
        Private actividadField As String
        
        Private identificacionField As String
        
        Private autoridad_IdentificacionField As String
        
        Private no_IdentificacionField As String
        
        Private tipo_PersonaField As String
        
        ''' <summary>
        ''' Activo_Vales and Extranjero are Strings rather than Booleans, so the text is kept
        ''' exactly as sent. Any test on them is a string comparison that must match the service's
        ''' exact spelling and casing.
        ''' </summary>
        Private activo_ValesField As String
        
        ''' <summary>
        ''' Comision is also text. Numeric use needs a parse such as Decimal.Parse with an explicit
        ''' culture, because the decimal separator in the text may differ from the current
        ''' culture's.
        ''' </summary>
        Private comisionField As String
        
        Private extranjeroField As String
        
        Private nombre_ApoderadoField As String
        
        Private apellido_Paterno_ApoderadoField As String
        
        Private apellido_Materno_ApoderadoField As String
        
        Private fecha_Nacimiento_ApoderadoField As String
        
        Private rFC_ApoderadoField As String
        
        Private curp_ApoderadoField As String
        
        Private identificacion_ApoderadoField As String
        
        Private nombre_Identificacion_ApoderadoField As String
        
        Private no_Identificacion_ApoderadoField As String
        
        Private autoridad_Identificacion_ApoderadoField As String
        
        Private calleField As String
        
        Private coloniaField As String
        
        Private codigo_PostalField As String
        
        Private no_ExteriorField As String
        
        Private no_InteriorField As String
        
        Private ciudadField As String
        
        Public Property Zonas() As String
            Get
                Return Me.zonasField
            End Get
            Set
                Me.zonasField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Estacion is a String property whose name matches the Estacion class in the same
        ''' namespace. Inside this class the name resolves to the property, so code here that needs
        ''' the class must qualify it as wsFactura.Estacion.
        ''' </summary>
        Public Property Estacion() As String
            Get
                Return Me.estacionField
            End Get
            Set
                Me.estacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ID_Cliente and No_ClienteUnico are both text. Converting either with CInt under Option
        ''' Strict Off compiles silently but throws InvalidCastException at run time on non-numeric
        ''' text.
        ''' </summary>
        Public Property ID_Cliente() As String
            Get
                Return Me.iD_ClienteField
            End Get
            Set
                Me.iD_ClienteField = value
            End Set
        End Property
        
        Public Property No_ClienteUnico() As String
            Get
                Return Me.no_ClienteUnicoField
            End Get
            Set
                Me.no_ClienteUnicoField = value
            End Set
        End Property
        
        Public Property RFC() As String
            Get
                Return Me.rFCField
            End Get
            Set
                Me.rFCField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Underscores in property names carry into the element names, so this property serializes
        ''' as a Nombre_Fiscal element. Renaming it to NombreFiscal, the spelling used by
        ''' BusquedaCliente and FacturaEnc, would stop the reply's element from binding.
        ''' </summary>
        Public Property Nombre_Fiscal() As String
            Get
                Return Me.nombre_FiscalField
            End Get
            Set
                Me.nombre_FiscalField = value
            End Set
        End Property
        
        Public Property Apellido_Paterno() As String
            Get
                Return Me.apellido_PaternoField
            End Get
            Set
                Me.apellido_PaternoField = value
            End Set
        End Property
        
        Public Property Apellido_Materno() As String
            Get
                Return Me.apellido_MaternoField
            End Get
            Set
                Me.apellido_MaternoField = value
            End Set
        End Property
        
        Public Property Fecha_Nacimiento() As String
            Get
                Return Me.fecha_NacimientoField
            End Get
            Set
                Me.fecha_NacimientoField = value
            End Set
        End Property
        
        Public Property Curp() As String
            Get
                Return Me.curpField
            End Get
            Set
                Me.curpField = value
            End Set
        End Property
        
        Public Property Telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property
        
        Public Property Pais() As String
            Get
                Return Me.paisField
            End Get
            Set
                Me.paisField = value
            End Set
        End Property
        
        Public Property ID_Actividad() As String
            Get
                Return Me.iD_ActividadField
            End Get
            Set
                Me.iD_ActividadField = value
            End Set
        End Property
        
        Public Property Actividad() As String
            Get
                Return Me.actividadField
            End Get
            Set
                Me.actividadField = value
            End Set
        End Property
        
        Public Property Identificacion() As String
            Get
                Return Me.identificacionField
            End Get
            Set
                Me.identificacionField = value
            End Set
        End Property
        
        Public Property Autoridad_Identificacion() As String
            Get
                Return Me.autoridad_IdentificacionField
            End Get
            Set
                Me.autoridad_IdentificacionField = value
            End Set
        End Property
        
        Public Property No_Identificacion() As String
            Get
                Return Me.no_IdentificacionField
            End Get
            Set
                Me.no_IdentificacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tipo_Persona is free text. Code that branches on it has to match each value as the
        ''' service spells it, and a Nothing here means the element was absent.
        ''' </summary>
        Public Property Tipo_Persona() As String
            Get
                Return Me.tipo_PersonaField
            End Get
            Set
                Me.tipo_PersonaField = value
            End Set
        End Property
        
        Public Property Activo_Vales() As String
            Get
                Return Me.activo_ValesField
            End Get
            Set
                Me.activo_ValesField = value
            End Set
        End Property
        
        Public Property Comision() As String
            Get
                Return Me.comisionField
            End Get
            Set
                Me.comisionField = value
            End Set
        End Property
        
        Public Property Extranjero() As String
            Get
                Return Me.extranjeroField
            End Get
            Set
                Me.extranjeroField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The _Apoderado properties form a second, separate set of person fields: names, birth
        ''' date, RFC, Curp and identification. Nothing links this set to the first one or copies
        ''' values between them.
        ''' </summary>
        Public Property Nombre_Apoderado() As String
            Get
                Return Me.nombre_ApoderadoField
            End Get
            Set
                Me.nombre_ApoderadoField = value
            End Set
        End Property
        
        Public Property Apellido_Paterno_Apoderado() As String
            Get
                Return Me.apellido_Paterno_ApoderadoField
            End Get
            Set
                Me.apellido_Paterno_ApoderadoField = value
            End Set
        End Property
        
        Public Property Apellido_Materno_Apoderado() As String
            Get
                Return Me.apellido_Materno_ApoderadoField
            End Get
            Set
                Me.apellido_Materno_ApoderadoField = value
            End Set
        End Property
        
        Public Property Fecha_Nacimiento_Apoderado() As String
            Get
                Return Me.fecha_Nacimiento_ApoderadoField
            End Get
            Set
                Me.fecha_Nacimiento_ApoderadoField = value
            End Set
        End Property
        
        Public Property RFC_Apoderado() As String
            Get
                Return Me.rFC_ApoderadoField
            End Get
            Set
                Me.rFC_ApoderadoField = value
            End Set
        End Property
        
        Public Property Curp_Apoderado() As String
            Get
                Return Me.curp_ApoderadoField
            End Get
            Set
                Me.curp_ApoderadoField = value
            End Set
        End Property
        
        Public Property Identificacion_Apoderado() As String
            Get
                Return Me.identificacion_ApoderadoField
            End Get
            Set
                Me.identificacion_ApoderadoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nombre_Identificacion_Apoderado has no counterpart in the first person set, which
        ''' carries only Identificacion, Autoridad_Identificacion and No_Identificacion. The two
        ''' sets are therefore not one-to-one.
        ''' </summary>
        Public Property Nombre_Identificacion_Apoderado() As String
            Get
                Return Me.nombre_Identificacion_ApoderadoField
            End Get
            Set
                Me.nombre_Identificacion_ApoderadoField = value
            End Set
        End Property
        
        Public Property No_Identificacion_Apoderado() As String
            Get
                Return Me.no_Identificacion_ApoderadoField
            End Get
            Set
                Me.no_Identificacion_ApoderadoField = value
            End Set
        End Property
        
        Public Property Autoridad_Identificacion_Apoderado() As String
            Get
                Return Me.autoridad_Identificacion_ApoderadoField
            End Get
            Set
                Me.autoridad_Identificacion_ApoderadoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The address is split into Calle, Colonia, Codigo_Postal, No_Exterior, No_Interior and
        ''' Ciudad.
        ''' </summary>
        Public Property Calle() As String
            Get
                Return Me.calleField
            End Get
            Set
                Me.calleField = value
            End Set
        End Property
        
        Public Property Colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set
                Me.coloniaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holding Codigo_Postal as text keeps leading zeros that an Integer would drop: 01234
        ''' stays 01234 rather than becoming 1234.
        ''' </summary>
        Public Property Codigo_Postal() As String
            Get
                Return Me.codigo_PostalField
            End Get
            Set
                Me.codigo_PostalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No_Exterior and No_Interior are Strings, so values mixing digits and letters are kept.
        ''' An empty No_Interior and a missing one differ: the first is an empty element, the second
        ''' is Nothing.
        ''' </summary>
        Public Property No_Exterior() As String
            Get
                Return Me.no_ExteriorField
            End Get
            Set
                Me.no_ExteriorField = value
            End Set
        End Property
        
        Public Property No_Interior() As String
            Get
                Return Me.no_InteriorField
            End Get
            Set
                Me.no_InteriorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Estacion, this Ciudad property is a String that shares its name with the Ciudad
        ''' class. XmlSerializer writes it as a single text element, not as a nested
        ''' IdCiudad/Descripcion structure.
        ''' </summary>
        Public Property Ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CatalogoGenerico
        
        ''' <summary>
        ''' CatalogoGenerico is a key/value pair of two strings, the text counterpart of Catalogo,
        ''' whose key is an Integer. String keys are compared with case and whitespace significant,
        ''' so A and a differ, and so do A and A with a trailing space.
        ''' </summary>
        Private claveField As String
        
        ''' <summary>
        ''' Valor here is a String, unlike DatoValeImp.Valor, which is a Double. Code copying
        ''' between them depends on run-time conversion under Option Strict Off, and that conversion
        ''' throws on non-numeric text.
        ''' </summary>
        Private valorField As String
        
        Public Property Clave() As String
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        Public Property Valor() As String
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Resultado
        
        ''' <summary>
        ''' Resultado holds an integer Codigo, two texts, Mensaje and Excepcion, and the members
        ''' NoFactura, LetraFolio and RfcEmpresa. Codigo defaults to 0 when the element is missing,
        ''' so a reply without it cannot be told apart from one that sends 0.
        ''' </summary>
        Private codigoField As Integer
        
        Private mensajeField As String
        
        ''' <summary>
        ''' Excepcion is text, not an Exception object. Its content can be shown or logged, but it
        ''' carries no type to catch and no stack trace of its own.
        ''' </summary>
        Private excepcionField As String
        
        Private noFacturaField As Integer
        
        Private letraFolioField As String
        
        ''' <summary>
        ''' The property is spelled RfcEmpresa here, while Vale, FacturaDet and FacturaEnc use
        ''' RFCEmpresa. Element names are case-sensitive, so these are different XML elements, and
        ''' code copying between the types must map them explicitly.
        ''' </summary>
        Private rfcEmpresaField As String
        
        Public Property Codigo() As Integer
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        Public Property Mensaje() As String
            Get
                Return Me.mensajeField
            End Get
            Set
                Me.mensajeField = value
            End Set
        End Property
        
        Public Property Excepcion() As String
            Get
                Return Me.excepcionField
            End Get
            Set
                Me.excepcionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' NoFactura is an Integer defaulting to 0. A Resultado read from a reply without NoFactura
        ''' reports 0 rather than Nothing.
        ''' </summary>
        Public Property NoFactura() As Integer
            Get
                Return Me.noFacturaField
            End Get
            Set
                Me.noFacturaField = value
            End Set
        End Property
        
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        Public Property RfcEmpresa() As String
            Get
                Return Me.rfcEmpresaField
            End Get
            Set
                Me.rfcEmpresaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaDet
        
        ''' <summary>
        ''' FacturaDet holds identifiers (ID, Factura, LetraFolio, RFCEmpresa, Partida), the integer
        ''' codes TipoProd, Producto and Unidad, six Decimal amounts, a Descripcion and a
        ''' ValesIni/ValesFin pair. No member is computed from another, so every amount is exactly
        ''' what the service sent or the caller set.
        ''' </summary>
        Private idField As Integer
        
        ''' <summary>
        ''' Factura is the integer that Vale and Resultado call NoFactura. Joining detail rows to
        ''' those objects compares members with different names.
        ''' </summary>
        Private facturaField As Integer
        
        Private letraFolioField As String
        
        Private rFCEmpresaField As String
        
        Private partidaField As Integer
        
        Private tipoProdField As Integer
        
        Private productoField As Integer
        
        Private unidadField As Integer
        
        ''' <summary>
        ''' Cantidad is a Decimal here, while Vale.Cantidad is an Integer. Assigning this one to
        ''' that one under Option Strict Off compiles and uses banker's rounding: 2.5 becomes 2 and
        ''' 3.5 becomes 4.
        ''' </summary>
        Private cantidadField As Decimal
        
        ''' <summary>
        ''' A caller that wants Subtotal to agree with Cantidad times PrecioU must compute it.
        ''' Decimal keeps the combined scale of its operands, so Cantidad 2.00 times PrecioU 10.50
        ''' gives 21.0000, which serializes with all four decimals.
        ''' </summary>
        Private precioUField As Decimal
        
        ''' <summary>
        ''' IVA and MontoIVA are independent Decimals. No member here derives one from the other or
        ''' from Subtotal.
        ''' </summary>
        Private iVAField As Decimal
        
        Private montoIVAField As Decimal
        
        Private subtotalField As Decimal
        
        Private totalField As Decimal
        
        ''' <summary>
        ''' Transaccion is a Decimal that no other member uses. It round-trips as a plain number,
        ''' and converting it to Integer under Option Strict Off rounds rather than truncates.
        ''' </summary>
        Private transaccionField As Decimal
        
        Private descripcionField As String
        
        ''' <summary>
        ''' ValesIni and ValesFin are two integers with no ordering check, the same shape as
        ''' Vale.FolioI and Vale.FolioF. Both are 0 when absent.
        ''' </summary>
        Private valesIniField As Integer
        
        Private valesFinField As Integer
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Factura() As Integer
            Get
                Return Me.facturaField
            End Get
            Set
                Me.facturaField = value
            End Set
        End Property
        
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        Public Property RFCEmpresa() As String
            Get
                Return Me.rFCEmpresaField
            End Get
            Set
                Me.rFCEmpresaField = value
            End Set
        End Property
        
        Public Property Partida() As Integer
            Get
                Return Me.partidaField
            End Get
            Set
                Me.partidaField = value
            End Set
        End Property
        
        Public Property TipoProd() As Integer
            Get
                Return Me.tipoProdField
            End Get
            Set
                Me.tipoProdField = value
            End Set
        End Property
        
        Public Property Producto() As Integer
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        Public Property Unidad() As Integer
            Get
                Return Me.unidadField
            End Get
            Set
                Me.unidadField = value
            End Set
        End Property
        
        Public Property Cantidad() As Decimal
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        Public Property PrecioU() As Decimal
            Get
                Return Me.precioUField
            End Get
            Set
                Me.precioUField = value
            End Set
        End Property
        
        Public Property IVA() As Decimal
            Get
                Return Me.iVAField
            End Get
            Set
                Me.iVAField = value
            End Set
        End Property
        
        Public Property MontoIVA() As Decimal
            Get
                Return Me.montoIVAField
            End Get
            Set
                Me.montoIVAField = value
            End Set
        End Property
        
        Public Property Subtotal() As Decimal
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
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
        
        Public Property Transaccion() As Decimal
            Get
                Return Me.transaccionField
            End Get
            Set
                Me.transaccionField = value
            End Set
        End Property
        
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        Public Property ValesIni() As Integer
            Get
                Return Me.valesIniField
            End Get
            Set
                Me.valesIniField = value
            End Set
        End Property
        
        Public Property ValesFin() As Integer
            Get
                Return Me.valesFinField
            End Get
            Set
                Me.valesFinField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaEnc
        
        ''' <summary>
        ''' FacturaEnc gathers its own ID and folio members, a group of Empresa members, a group of
        ''' Estacion members, members for the Cliente side, four Decimal amounts, and long text
        ''' members such as Sello, Cadena, XML and ADDENDA. As in FacturaDet, no amount is computed
        ''' here.
        ''' </summary>
        Private idField As Integer
        
        Private noFacturaField As Integer
        
        Private letraFolioField As String
        
        Private noEmpresaField As Integer
        
        Private nombreEmpresaField As String
        
        Private direccionEmpresaField As String
        
        Private ciudadEmpresaField As String
        
        Private cPEmpresaField As String
        
        Private rFCEmpresaField As String
        
        Private noEstacionField As Integer
        
        Private nombreEstacionField As String
        
        ''' <summary>
        ''' ClaveSIIC is free text. It sits between NombreEstacion and DireccionEstacion, so moving
        ''' it changes where the element appears in serialized output.
        ''' </summary>
        Private claveSIICField As String
        
        Private direccionEstacionField As String
        
        Private ciudadEstacionField As String
        
        Private cPEstacionField As String
        
        ''' <summary>
        ''' ClienteUnico is an Integer here, while clsReporteClientesVales carries No_ClienteUnico
        ''' as a String. Matching the two needs a parse, and Integer.Parse throws on text containing
        ''' letters.
        ''' </summary>
        Private clienteUnicoField As Integer
        
        Private rFCField As String
        
        Private nombreFiscalField As String
        
        Private direccionField As String
        
        Private ciudadClienteField As String
        
        Private cPClienteField As String
        
        ''' <summary>
        ''' Unset Decimals serialize as 0. A header with only Total filled still sends IVA, MontoIVA
        ''' and Subtotal, each as 0, rather than omitting them.
        ''' </summary>
        Private iVAField As Decimal
        
        Private montoIVAField As Decimal
        
        Private subtotalField As Decimal
        
        Private totalField As Decimal
        
        Private observacionesField As String
        
        Private tipoPagoField As String
        
        Private cuentaPagoField As String
        
        ''' <summary>
        ''' Estatus defaults to 0. As an Integer it always appears in the XML, so an unset header is
        ''' sent with Estatus 0 rather than without it.
        ''' </summary>
        Private estatusField As Integer
        
        Private usuarioAltaField As String
        
        Private maquinaAltaField As String
        
        Private totalLetraField As String
        
        ''' <summary>
        ''' YearAprobacion and NoAprobacion are strings. Any numeric comparison on them needs a
        ''' parse, and a string comparison of 9 against 10 orders 10 first.
        ''' </summary>
        Private yearAprobacionField As String
        
        Private noAprobacionField As String
        
        Private certificadoField As String
        
        ''' <summary>
        ''' FechaEmision is text, not a Date, so the value bypasses XmlSerializer's xs:dateTime
        ''' formatting. Any time zone or format conversion is up to the code that fills or reads it.
        ''' </summary>
        Private fechaEmisionField As String
        
        ''' <summary>
        ''' Sello and Cadena are plain strings. XmlSerializer escapes characters such as &lt; and
        ''' &amp; on output and restores them on input.
        ''' </summary>
        Private selloField As String
        
        Private cadenaField As String
        
        ''' <summary>
        ''' XML holds a whole document as a string, so it travels as escaped text inside the XML
        ''' element, not as nested elements. A reader gets back the original text and must parse it
        ''' separately.
        ''' </summary>
        Private xMLField As String
        
        ''' <summary>
        ''' ADDENDA is handled the same way as XML: stored and sent as one escaped string, with no
        ''' schema or structure enforced by this class.
        ''' </summary>
        Private aDDENDAField As String
        
        ''' <summary>
        ''' Tipo is an Integer that defaults to 0 and is always serialized.
        ''' </summary>
        Private tipoField As Integer
        
        ''' <summary>
        ''' Predial is the last property, so its element is written after Tipo. A Nothing value
        ''' omits it without affecting the elements before it.
        ''' </summary>
        Private predialField As String
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property NoFactura() As Integer
            Get
                Return Me.noFacturaField
            End Get
            Set
                Me.noFacturaField = value
            End Set
        End Property
        
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        Public Property NoEmpresa() As Integer
            Get
                Return Me.noEmpresaField
            End Get
            Set
                Me.noEmpresaField = value
            End Set
        End Property
        
        Public Property NombreEmpresa() As String
            Get
                Return Me.nombreEmpresaField
            End Get
            Set
                Me.nombreEmpresaField = value
            End Set
        End Property
        
        Public Property DireccionEmpresa() As String
            Get
                Return Me.direccionEmpresaField
            End Get
            Set
                Me.direccionEmpresaField = value
            End Set
        End Property
        
        Public Property CiudadEmpresa() As String
            Get
                Return Me.ciudadEmpresaField
            End Get
            Set
                Me.ciudadEmpresaField = value
            End Set
        End Property
        
        Public Property CPEmpresa() As String
            Get
                Return Me.cPEmpresaField
            End Get
            Set
                Me.cPEmpresaField = value
            End Set
        End Property
        
        Public Property RFCEmpresa() As String
            Get
                Return Me.rFCEmpresaField
            End Get
            Set
                Me.rFCEmpresaField = value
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
        
        Public Property NombreEstacion() As String
            Get
                Return Me.nombreEstacionField
            End Get
            Set
                Me.nombreEstacionField = value
            End Set
        End Property
        
        Public Property ClaveSIIC() As String
            Get
                Return Me.claveSIICField
            End Get
            Set
                Me.claveSIICField = value
            End Set
        End Property
        
        Public Property DireccionEstacion() As String
            Get
                Return Me.direccionEstacionField
            End Get
            Set
                Me.direccionEstacionField = value
            End Set
        End Property
        
        Public Property CiudadEstacion() As String
            Get
                Return Me.ciudadEstacionField
            End Get
            Set
                Me.ciudadEstacionField = value
            End Set
        End Property
        
        Public Property CPEstacion() As String
            Get
                Return Me.cPEstacionField
            End Get
            Set
                Me.cPEstacionField = value
            End Set
        End Property
        
        Public Property ClienteUnico() As Integer
            Get
                Return Me.clienteUnicoField
            End Get
            Set
                Me.clienteUnicoField = value
            End Set
        End Property
        
        Public Property RFC() As String
            Get
                Return Me.rFCField
            End Get
            Set
                Me.rFCField = value
            End Set
        End Property
        
        Public Property NombreFiscal() As String
            Get
                Return Me.nombreFiscalField
            End Get
            Set
                Me.nombreFiscalField = value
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
        
        Public Property CiudadCliente() As String
            Get
                Return Me.ciudadClienteField
            End Get
            Set
                Me.ciudadClienteField = value
            End Set
        End Property
        
        Public Property CPCliente() As String
            Get
                Return Me.cPClienteField
            End Get
            Set
                Me.cPClienteField = value
            End Set
        End Property
        
        Public Property IVA() As Decimal
            Get
                Return Me.iVAField
            End Get
            Set
                Me.iVAField = value
            End Set
        End Property
        
        Public Property MontoIVA() As Decimal
            Get
                Return Me.montoIVAField
            End Get
            Set
                Me.montoIVAField = value
            End Set
        End Property
        
        Public Property Subtotal() As Decimal
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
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
        
        Public Property Observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set
                Me.observacionesField = value
            End Set
        End Property
        
        Public Property TipoPago() As String
            Get
                Return Me.tipoPagoField
            End Get
            Set
                Me.tipoPagoField = value
            End Set
        End Property
        
        Public Property CuentaPago() As String
            Get
                Return Me.cuentaPagoField
            End Get
            Set
                Me.cuentaPagoField = value
            End Set
        End Property
        
        Public Property Estatus() As Integer
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
        
        Public Property UsuarioAlta() As String
            Get
                Return Me.usuarioAltaField
            End Get
            Set
                Me.usuarioAltaField = value
            End Set
        End Property
        
        Public Property MaquinaAlta() As String
            Get
                Return Me.maquinaAltaField
            End Get
            Set
                Me.maquinaAltaField = value
            End Set
        End Property
        
        Public Property TotalLetra() As String
            Get
                Return Me.totalLetraField
            End Get
            Set
                Me.totalLetraField = value
            End Set
        End Property
        
        Public Property YearAprobacion() As String
            Get
                Return Me.yearAprobacionField
            End Get
            Set
                Me.yearAprobacionField = value
            End Set
        End Property
        
        Public Property NoAprobacion() As String
            Get
                Return Me.noAprobacionField
            End Get
            Set
                Me.noAprobacionField = value
            End Set
        End Property
        
        Public Property Certificado() As String
            Get
                Return Me.certificadoField
            End Get
            Set
                Me.certificadoField = value
            End Set
        End Property
        
        Public Property FechaEmision() As String
            Get
                Return Me.fechaEmisionField
            End Get
            Set
                Me.fechaEmisionField = value
            End Set
        End Property
        
        Public Property Sello() As String
            Get
                Return Me.selloField
            End Get
            Set
                Me.selloField = value
            End Set
        End Property
        
        Public Property Cadena() As String
            Get
                Return Me.cadenaField
            End Get
            Set
                Me.cadenaField = value
            End Set
        End Property
        
        Public Property XML() As String
            Get
                Return Me.xMLField
            End Get
            Set
                Me.xMLField = value
            End Set
        End Property
        
        Public Property ADDENDA() As String
            Get
                Return Me.aDDENDAField
            End Get
            Set
                Me.aDDENDAField = value
            End Set
        End Property
        
        Public Property Tipo() As Integer
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
        
        Public Property Predial() As String
            Get
                Return Me.predialField
            End Get
            Set
                Me.predialField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DatosUsuarioIUG
        
        ''' <summary>
        ''' DatosUsuarioIUG holds a folio letter, a TodasLetras flag and a zone number. It is the
        ''' Result type of ObtenerUsuarioIUGCompletedEventArgs below.
        ''' </summary>
        Private letraFolioField As String
        
        ''' <summary>
        ''' TodasLetras serializes as the lower-case text true or false; when reading, XmlConvert
        ''' also accepts 1 and 0. If the element is missing the flag stays False, which is the same
        ''' as an explicit false.
        ''' </summary>
        Private todasLetrasField As Boolean
        
        ''' <summary>
        ''' Zona is an Integer like Estacion.intZona. Comparing the two needs no conversion, while
        ''' comparing it with Estacion.strZona or clsReporteClientesVales.Zonas requires parsing
        ''' their text.
        ''' </summary>
        Private zonaField As Integer
        
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        Public Property TodasLetras() As Boolean
            Get
                Return Me.todasLetrasField
            End Get
            Set
                Me.todasLetrasField = value
            End Set
        End Property
        
        Public Property Zona() As Integer
            Get
                Return Me.zonaField
            End Get
            Set
                Me.zonaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtieneDatosFacturaImpECNCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' results is the object array handed in when the call completes. Only index 0 is read, and
        ''' it holds the method's return value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly. The base AsyncCompletedEventArgs
        ''' constructor stores the exception, cancellation flag and user state, which callers see as
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept as passed, not copied. A later change to that array's
            ' first element is seen through Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result first calls RaiseExceptionIfNecessary. That throws a
        ''' TargetInvocationException wrapping Error when the call failed, or an
        ''' InvalidOperationException when it was cancelled, and results(0) is cast only after both
        ''' checks pass.
        ''' </summary>
        Public ReadOnly Property Result() As FacturaIMPECN()
            Get
                Me.RaiseExceptionIfNecessary
                ' CType converts the first element to a FacturaIMPECN array. A Nothing element
                ' yields Nothing, an element of another type throws InvalidCastException, and an
                ' empty results array throws IndexOutOfRangeException.
                Return CType(Me.results(0),FacturaIMPECN())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtieneDatosFacturaImpECNRemisionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as ObtieneDatosFacturaImpECNCompletedEventArgs, and the Result type is also a
        ''' FacturaIMPECN array. A handler can therefore share its result-processing code between
        ''' the two completed events.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FacturaIMPECN()
            Get
                ' The check runs before the cast, so a failed call throws here. Handlers that only
                ' want to report failure should test e.Error or e.Cancelled first and read Result
                ' only when both show success.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FacturaIMPECN())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RFCExcluirIEPSValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw result array for a call whose return value is a String array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' If results(0) is Nothing, Result is Nothing rather than an empty array. Handlers should
        ''' check for Nothing and for zero length before indexing.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerUsuarioIUGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Unlike the three classes above, the result here is a single DatosUsuarioIUG object, not
        ''' an array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DatosUsuarioIUG
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast yields the deserialized object itself. A reply that carried no value
                ' gives Nothing, so reading LetraFolio on it would throw NullReferenceException.
                Return CType(Me.results(0),DatosUsuarioIUG)
            End Get
        End Property
    End Class
End Namespace
