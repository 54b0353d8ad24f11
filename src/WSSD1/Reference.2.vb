Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSSD1
    
    ''' <summary>
    ''' Plain data holder that XmlSerializer maps to and from the service's XML: each public
    ''' read/write property becomes a child element with exactly the property's name, and each
    ''' property only stores into and returns its private backing field, with no checks or
    ''' conversions. The XmlTypeAttribute puts the complex type in the service's default namespace,
    ''' so the type name and that namespace must match the service schema. Serializable lets the
    ''' runtime binary formatters copy the private fields. DebuggerStepThrough makes the debugger
    ''' step over the accessors. DesignerCategory("code") keeps the IDE from opening the file in a
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SD_ReporteVehiculos
        
        ''' <summary>
        ''' Backing store for Vehiculo. There is no constructor, so a new instance starts at 0.
        ''' Integer has no companion Specified flag, so XmlSerializer always writes this element,
        ''' and an unset value is sent as 0 rather than left out.
        ''' </summary>
        Private vehiculoField As Integer
        
        Private tarjetaField As Integer
        
        ''' <summary>
        ''' String fields start as Nothing, and XmlSerializer leaves the Modelo element out while it
        ''' is Nothing. An empty element such as &lt;Modelo/&gt; read back yields an empty string,
        ''' so callers can meet two different kinds of "no value".
        ''' </summary>
        Private modeloField As String
        
        ''' <summary>
        ''' Axo is an Integer here, while SD_Transacc.AxoVehiculo is a String. Moving a value
        ''' between them needs an explicit conversion, and CInt("") throws InvalidCastException, so
        ''' an empty AxoVehiculo cannot be copied in directly.
        ''' </summary>
        Private axoField As Integer
        
        Private placasField As String
        
        Private informacionAdicionalField As String
        
        ''' <summary>
        ''' Expiracion is an Integer, not a Date, so it travels as a plain number, and nothing in
        ''' this class interprets or range-checks it.
        ''' </summary>
        Private expiracionField As Integer
        
        ''' <summary>
        ''' Productos and Restricciones are each a single string. If one holds several entries, any
        ''' splitting or joining is up to the caller, because the text is stored verbatim.
        ''' </summary>
        Private productosField As String
        
        Private restriccionesField As String
        
        Private departamentoField As String
        
        Private periodoField As String
        
        ''' <summary>
        ''' Kilometraje maps to xsd:int. A value above 2147483647 in the XML cannot be represented,
        ''' and it makes deserialization of the whole object fail, not just this property.
        ''' </summary>
        Private kilometrajeField As Integer
        
        ''' <summary>
        ''' ValidaEmpleado and Autorizado default to False, and False is also what gets written when
        ''' they were never set. A receiver therefore cannot tell "not set" from an explicit False.
        ''' </summary>
        Private validaEmpleadoField As Boolean
        
        Private autorizadoField As Boolean
        
        '''<remarks/>
        Public Property Vehiculo() As Integer
            Get
                ' Get returns the stored value as is, with no lazy loading or calculation. Two
                ' reads return the same result until the setter or the deserializer runs again.
                Return Me.vehiculoField
            End Get
            Set
                ' Set accepts any Integer, including zero and negatives, so any rule about which
                ' Vehiculo values are valid has to be applied by the code that fills this object.
                Me.vehiculoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tarjeta() As Integer
            Get
                Return Me.tarjetaField
            End Get
            Set
                Me.tarjetaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                ' Assigning Nothing is allowed and is kept as is; on the next serialization it
                ' drops the Modelo element from the XML instead of sending it empty.
                Me.modeloField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Axo() As Integer
            Get
                Return Me.axoField
            End Get
            Set
                Me.axoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Placas() As String
            Get
                Return Me.placasField
            End Get
            Set
                Me.placasField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InformacionAdicional() As String
            Get
                Return Me.informacionAdicionalField
            End Get
            Set
                Me.informacionAdicionalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Expiracion() As Integer
            Get
                Return Me.expiracionField
            End Get
            Set
                Me.expiracionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Productos() As String
            Get
                Return Me.productosField
            End Get
            Set
                Me.productosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Restricciones() As String
            Get
                Return Me.restriccionesField
            End Get
            Set
                Me.restriccionesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Departamento() As String
            Get
                Return Me.departamentoField
            End Get
            Set
                Me.departamentoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Periodo() As String
            Get
                Return Me.periodoField
            End Get
            Set
                Me.periodoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Kilometraje() As Integer
            Get
                Return Me.kilometrajeField
            End Get
            Set
                ' The setter keeps whatever it is given, so a smaller Kilometraje than before is
                ' stored without complaint. Any check that readings only increase belongs to the
                ' caller.
                Me.kilometrajeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValidaEmpleado() As Boolean
            Get
                Return Me.validaEmpleadoField
            End Get
            Set
                Me.validaEmpleadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Autorizado() As Boolean
            Get
                Return Me.autorizadoField
            End Get
            Set
                Me.autorizadoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SD_EstacionesAutorizadas
        
        ''' <summary>
        ''' Uses the same pass-through pattern as SD_ReporteVehiculos, and element names equal
        ''' property names. Clave and FolioPemex are Integers here, whereas SD_Estaciones keeps its
        ''' folio as the String strFolioPemex, so the two classes cannot be copied member for member
        ''' without conversion.
        ''' </summary>
        Private claveField As Integer
        
        Private nombreField As String
        
        Private folioPemexField As Integer
        
        ''' <summary>
        ''' TodasEstaciones is a separate Boolean, not a special value of Clave, and nothing ties it
        ''' to Clave or Nombre. An instance can carry True alongside any station values, and the
        ''' caller decides what that combination means.
        ''' </summary>
        Private todasEstacionesField As Boolean
        
        '''<remarks/>
        Public Property Clave() As Integer
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FolioPemex() As Integer
            Get
                Return Me.folioPemexField
            End Get
            Set
                ' If a folio string such as "007" is converted with CInt before being assigned
                ' here, the stored value is 7; the leading zeros are gone once the value is in
                ' this Integer.
                Me.folioPemexField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TodasEstaciones() As Boolean
            Get
                Return Me.todasEstacionesField
            End Get
            Set
                Me.todasEstacionesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SD_Aplicaciones
        
        ''' <summary>
        ''' Carries amounts, dates and payment details as independent values; no property is
        ''' computed from another, so the caller must keep related values consistent. The property
        ''' names keep their type-style prefixes and lower-case first letters. XmlSerializer matches
        ''' element names case-sensitively, so renaming any of them, even only in casing, would stop
        ''' that value from being read from or written to the service.
        ''' </summary>
        Private intEmpresaField As Integer
        
        Private strLetraFolioField As String
        
        ''' <summary>
        ''' dblFactura is declared Integer whatever its prefix, so the XML must carry a whole
        ''' number. A text such as 1234.5 in the response makes deserialization throw; it is not
        ''' rounded.
        ''' </summary>
        Private dblFacturaField As Integer
        
        Private intClienteField As Integer
        
        ''' <summary>
        ''' Date fields start at Date.MinValue and XmlSerializer still writes them. An unset
        ''' datFecha therefore goes out as 0001-01-01T00:00:00, and the receiver sees that value
        ''' rather than a missing element.
        ''' </summary>
        Private datFechaField As Date
        
        ''' <summary>
        ''' dblSubTotal, dblMontoIVA and dblTotal are stored independently. Setting dblSubTotal to
        ''' 100 and dblPtajeIVA to 16 leaves dblMontoIVA and dblTotal at 0; if the caller wants 16
        ''' and 116 there, it must assign them itself.
        ''' </summary>
        Private dblSubTotalField As Decimal
        
        Private dblMontoIVAField As Decimal
        
        Private dblTotalField As Decimal
        
        ''' <summary>
        ''' dblPtajeIVA has no fixed scale in this class: 0.16 and 16 are both stored and sent
        ''' exactly, so stay with the scale the existing callers already use.
        ''' </summary>
        Private dblPtajeIVAField As Decimal
        
        ''' <summary>
        ''' strCantLetra is stored verbatim and is not derived from any of the Decimal amounts, so
        ''' changing an amount never updates it.
        ''' </summary>
        Private strCantLetraField As String
        
        Private strObservacionesField As String
        
        Private dblPtajeComisionField As Decimal
        
        ''' <summary>
        ''' Estatus breaks the prefix pattern of its neighbours; its element name is exactly
        ''' "Estatus". It is a free String, so no set of allowed values is enforced here.
        ''' </summary>
        Private estatusField As String
        
        ''' <summary>
        ''' A non-nullable Date cannot be empty, so when no one sets datFechaCanc it holds and sends
        ''' Date.MinValue like the other Date members.
        ''' </summary>
        Private datFechaCancField As Date
        
        Private strUsuarioAltaField As String
        
        Private datFechaAltaField As Date
        
        Private strMaquinaAltaField As String
        
        Private strTipoPagoField As String
        
        Private strBancoField As String
        
        Private strCuentaField As String
        
        Private strReferenciaField As String
        
        Private intFichaField As Integer
        
        ''' <summary>
        ''' intTipoFactura is a bare Integer with no enumeration behind it, so any code, including
        ''' one the service may not know, is accepted and sent.
        ''' </summary>
        Private intTipoFacturaField As Integer
        
        Private datFechaSaldoAplicadoField As Date
        
        ''' <summary>
        ''' bitIdentificado is a Long, not a Boolean, so the XML must carry a number such as 0 or 1.
        ''' An element text of "true" cannot be parsed into it and makes deserialization fail.
        ''' </summary>
        Private bitIdentificadoField As Long
        
        Private datFechaDepositoField As Date
        
        ''' <summary>
        ''' strBancoDestino and strCuentaDestino sit beside strBanco and strCuenta but are separate
        ''' fields; filling one pair never copies anything into the other.
        ''' </summary>
        Private strBancoDestinoField As String
        
        Private strCuentaDestinoField As String
        
        '''<remarks/>
        Public Property intEmpresa() As Integer
            Get
                Return Me.intEmpresaField
            End Get
            Set
                Me.intEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strLetraFolio() As String
            Get
                Return Me.strLetraFolioField
            End Get
            Set
                Me.strLetraFolioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dblFactura() As Integer
            Get
                Return Me.dblFacturaField
            End Get
            Set
                Me.dblFacturaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intCliente() As Integer
            Get
                Return Me.intClienteField
            End Get
            Set
                Me.intClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property datFecha() As Date
            Get
                Return Me.datFechaField
            End Get
            Set
                Me.datFechaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dblSubTotal() As Decimal
            Get
                Return Me.dblSubTotalField
            End Get
            Set
                Me.dblSubTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dblMontoIVA() As Decimal
            Get
                Return Me.dblMontoIVAField
            End Get
            Set
                Me.dblMontoIVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dblTotal() As Decimal
            Get
                Return Me.dblTotalField
            End Get
            Set
                Me.dblTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dblPtajeIVA() As Decimal
            Get
                Return Me.dblPtajeIVAField
            End Get
            Set
                Me.dblPtajeIVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strCantLetra() As String
            Get
                Return Me.strCantLetraField
            End Get
            Set
                Me.strCantLetraField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strObservaciones() As String
            Get
                Return Me.strObservacionesField
            End Get
            Set
                ' The setter keeps the text exactly, including surrounding spaces or line breaks;
                ' XmlSerializer escapes characters such as < and & on output, so the caller does
                ' not need to.
                Me.strObservacionesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dblPtajeComision() As Decimal
            Get
                Return Me.dblPtajeComisionField
            End Get
            Set
                Me.dblPtajeComisionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Estatus() As String
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property datFechaCanc() As Date
            Get
                Return Me.datFechaCancField
            End Get
            Set
                Me.datFechaCancField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strUsuarioAlta() As String
            Get
                Return Me.strUsuarioAltaField
            End Get
            Set
                Me.strUsuarioAltaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property datFechaAlta() As Date
            Get
                Return Me.datFechaAltaField
            End Get
            Set
                Me.datFechaAltaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strMaquinaAlta() As String
            Get
                Return Me.strMaquinaAltaField
            End Get
            Set
                Me.strMaquinaAltaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strTipoPago() As String
            Get
                Return Me.strTipoPagoField
            End Get
            Set
                Me.strTipoPagoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strBanco() As String
            Get
                Return Me.strBancoField
            End Get
            Set
                Me.strBancoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strCuenta() As String
            Get
                Return Me.strCuentaField
            End Get
            Set
                Me.strCuentaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strReferencia() As String
            Get
                Return Me.strReferenciaField
            End Get
            Set
                Me.strReferenciaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intFicha() As Integer
            Get
                Return Me.intFichaField
            End Get
            Set
                Me.intFichaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intTipoFactura() As Integer
            Get
                Return Me.intTipoFacturaField
            End Get
            Set
                Me.intTipoFacturaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property datFechaSaldoAplicado() As Date
            Get
                Return Me.datFechaSaldoAplicadoField
            End Get
            Set
                Me.datFechaSaldoAplicadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bitIdentificado() As Long
            Get
                ' Reading this Long into an Integer with CInt works for 0 or 1, but throws
                ' OverflowException for any value above 2147483647.
                Return Me.bitIdentificadoField
            End Get
            Set
                Me.bitIdentificadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property datFechaDeposito() As Date
            Get
                Return Me.datFechaDepositoField
            End Get
            Set
                Me.datFechaDepositoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strBancoDestino() As String
            Get
                Return Me.strBancoDestinoField
            End Get
            Set
                Me.strBancoDestinoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strCuentaDestino() As String
            Get
                Return Me.strCuentaDestinoField
            End Get
            Set
                Me.strCuentaDestinoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SD_ResponseAutorizaTransacc
        
        ''' <summary>
        ''' Holds the text values of a reply, and every member is a String. Any element absent from
        ''' the reply leaves its property Nothing, so code reading these must check for Nothing
        ''' before calling string methods. The casing is mixed, with Response and FolioAutorizacion
        ''' capitalised and the rest lower-case, and each name is the exact element name the
        ''' serializer looks for.
        ''' </summary>
        Private responseField As String
        
        Private mensajeField As String
        
        Private empresaField As String
        
        Private encabezadoField As String
        
        ''' <summary>
        ''' pie1 to pie4 are four separate properties, not an array. A fifth value would need a new
        ''' property plus a matching element in the service schema, because the serializer reads
        ''' each one only by its exact name.
        ''' </summary>
        Private pie1Field As String
        
        Private pie2Field As String
        
        Private pie3Field As String
        
        Private pie4Field As String
        
        ''' <summary>
        ''' FolioAutorizacion is kept as a String, so leading zeros or letters in it survive
        ''' unchanged, unlike the Integer FolioPemex members elsewhere in this namespace.
        ''' </summary>
        Private folioAutorizacionField As String
        
        '''<remarks/>
        Public Property Response() As String
            Get
                ' Returns the raw value from the last deserialization or assignment. The class
                ' does not interpret it, so deciding success or failure from Response is left to
                ' the caller.
                Return Me.responseField
            End Get
            Set
                Me.responseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mensaje() As String
            Get
                Return Me.mensajeField
            End Get
            Set
                Me.mensajeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property empresa() As String
            Get
                Return Me.empresaField
            End Get
            Set
                Me.empresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property encabezado() As String
            Get
                Return Me.encabezadoField
            End Get
            Set
                Me.encabezadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pie1() As String
            Get
                Return Me.pie1Field
            End Get
            Set
                Me.pie1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pie2() As String
            Get
                Return Me.pie2Field
            End Get
            Set
                Me.pie2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pie3() As String
            Get
                Return Me.pie3Field
            End Get
            Set
                Me.pie3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pie4() As String
            Get
                Return Me.pie4Field
            End Get
            Set
                Me.pie4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FolioAutorizacion() As String
            Get
                Return Me.folioAutorizacionField
            End Get
            Set
                Me.folioAutorizacionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TransaccParam
        
        ''' <summary>
        ''' Groups the input values of a request in one object. The leading "e" on every member is
        ''' part of the element names and must stay. Numeric identifiers are Integers, while
        ''' eSolicitado, eFechaHora, ePrecioUnitario, eNoSecuencia, eVale, eNoEsSIIC and enoProducto
        ''' are Strings. Their formatting, such as decimal separator and date layout, is decided
        ''' entirely by whoever fills them, because this class does no parsing or validation.
        ''' </summary>
        Private eNoTarjetaField As Integer
        
        ''' <summary>
        ''' eNip is an Integer, so a value written with leading zeros such as 0123 is stored and
        ''' sent as 123. SD_ValesElectronicos keeps strNIP as a String, which would keep those
        ''' zeros.
        ''' </summary>
        Private eNipField As Integer
        
        Private eKilometrajeField As Integer
        
        ''' <summary>
        ''' Sent exactly as given. For example, 25.5 formatted under a culture that uses a comma as
        ''' decimal separator becomes "25,5", and that text goes out unchanged, so format it the way
        ''' the service parses it.
        ''' </summary>
        Private eSolicitadoField As String
        
        Private eNoEsSIICField As String
        
        ''' <summary>
        ''' enoProducto has a lower-case "no", unlike eNoDispensario and eNoSite. Changing its
        ''' casing to match its neighbours would change the element name on the wire.
        ''' </summary>
        Private enoProductoField As String
        
        Private eNoDispensarioField As Integer
        
        Private eNoSiteField As Integer
        
        ''' <summary>
        ''' eFechaHora is a String rather than a Date, so no xsd:dateTime formatting is applied; the
        ''' service receives exactly the text the caller builds.
        ''' </summary>
        Private eFechaHoraField As String
        
        Private ePrecioUnitarioField As String
        
        Private eNoSecuenciaField As String
        
        Private eValeField As String
        
        '''<remarks/>
        Public Property eNoTarjeta() As Integer
            Get
                Return Me.eNoTarjetaField
            End Get
            Set
                ' Accepts any Integer. A value above 2147483647 cannot be held, and a conversion
                ' such as CInt("3000000000") throws OverflowException before it ever reaches this
                ' setter.
                Me.eNoTarjetaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eNip() As Integer
            Get
                Return Me.eNipField
            End Get
            Set
                Me.eNipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eKilometraje() As Integer
            Get
                Return Me.eKilometrajeField
            End Get
            Set
                Me.eKilometrajeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eSolicitado() As String
            Get
                Return Me.eSolicitadoField
            End Get
            Set
                Me.eSolicitadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eNoEsSIIC() As String
            Get
                Return Me.eNoEsSIICField
            End Get
            Set
                Me.eNoEsSIICField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property enoProducto() As String
            Get
                Return Me.enoProductoField
            End Get
            Set
                Me.enoProductoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eNoDispensario() As Integer
            Get
                Return Me.eNoDispensarioField
            End Get
            Set
                Me.eNoDispensarioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eNoSite() As Integer
            Get
                Return Me.eNoSiteField
            End Get
            Set
                Me.eNoSiteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eFechaHora() As String
            Get
                Return Me.eFechaHoraField
            End Get
            Set
                Me.eFechaHoraField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ePrecioUnitario() As String
            Get
                Return Me.ePrecioUnitarioField
            End Get
            Set
                ' ePrecioUnitario is stored as text, so "22.50" and "22.5" are different values to
                ' this class even though they denote the same number.
                Me.ePrecioUnitarioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eNoSecuencia() As String
            Get
                Return Me.eNoSecuenciaField
            End Get
            Set
                Me.eNoSecuenciaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eVale() As String
            Get
                Return Me.eValeField
            End Get
            Set
                Me.eValeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SD_Producto_TEST
        
        ''' <summary>
        ''' A minimal three-member record with the same pass-through accessors. Without a TypeName
        ''' in XmlTypeAttribute, the class name, including its _TEST suffix, is the XML type name,
        ''' so renaming the class changes what the serializer expects.
        ''' </summary>
        Private noProductoField As Integer
        
        Private productoField As String
        
        ''' <summary>
        ''' Precio is a Decimal, so a value like 21.99 is held exactly; a binary floating-point type
        ''' would only approximate it.
        ''' </summary>
        Private precioField As Decimal
        
        '''<remarks/>
        Public Property NoProducto() As Integer
            Get
                Return Me.noProductoField
            End Get
            Set
                Me.noProductoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Producto() As String
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Precio() As Decimal
            Get
                Return Me.precioField
            End Get
            Set
                Me.precioField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SD_Empleados
        
        ''' <summary>
        ''' noEmpleadoNIP starts lower-case while NombreEmpleado is capitalised, and both exact
        ''' names are element names. noEmpleadoNIP is an Integer, so leading zeros in the source
        ''' value are not kept.
        ''' </summary>
        Private noEmpleadoNIPField As Integer
        
        Private nombreEmpleadoField As String
        
        '''<remarks/>
        Public Property noEmpleadoNIP() As Integer
            Get
                Return Me.noEmpleadoNIPField
            End Get
            Set
                Me.noEmpleadoNIPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreEmpleado() As String
            Get
                Return Me.nombreEmpleadoField
            End Get
            Set
                Me.nombreEmpleadoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SD_Estaciones
        
        ''' <summary>
        ''' A station record separate from SD_EstacionesAutorizadas. Here the key is intClave and
        ''' both folio values are Strings, so "00123" stays "00123", whereas FolioPemex over there
        ''' would hold 123. Copying between the two classes needs explicit conversion in both
        ''' directions, and converting a non-numeric folio string to Integer throws.
        ''' </summary>
        Private intClaveField As Integer
        
        Private strNombreField As String
        
        Private strFolioPemexField As String
        
        ''' <summary>
        ''' strClientePemex is free text; no format or length is checked before it is stored or
        ''' sent.
        ''' </summary>
        Private strClientePemexField As String
        
        '''<remarks/>
        Public Property intClave() As Integer
            Get
                Return Me.intClaveField
            End Get
            Set
                Me.intClaveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strNombre() As String
            Get
                Return Me.strNombreField
            End Get
            Set
                Me.strNombreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strFolioPemex() As String
            Get
                Return Me.strFolioPemexField
            End Get
            Set
                Me.strFolioPemexField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strClientePemex() As String
            Get
                Return Me.strClientePemexField
            End Get
            Set
                Me.strClientePemexField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SD_BitacoraOperaciones
        
        ''' <summary>
        ''' Holds numeric keys (Id, NoCliente, NoVehiculo, NoEstacion, Usuario), two numeric codes
        ''' (TipoOperacion, TipoMotivo) and two free-text members. Every numeric member is an
        ''' Integer that defaults to 0 and is always written. An entry built without setting
        ''' NoEstacion, for example, reports NoEstacion as 0 instead of leaving it out.
        ''' </summary>
        Private idField As Integer
        
        Private noClienteField As Integer
        
        Private noVehiculoField As Integer
        
        Private noEstacionField As Integer
        
        Private tipoOperacionField As Integer
        
        ''' <summary>
        ''' TipoMotivo is a bare Integer. SD_Motivos also carries Integer Id and Tipo values, but
        ''' nothing in these classes links them, so any matching must be done by the caller.
        ''' </summary>
        Private tipoMotivoField As Integer
        
        ''' <summary>
        ''' Usuario is an Integer here, while strUsuarioAlta and UsuarioAlta in the other classes
        ''' are Strings, so values cannot move between them without conversion.
        ''' </summary>
        Private usuarioField As Integer
        
        Private solicitaField As String
        
        ''' <summary>
        ''' Solicita and Maquina are Strings that default to Nothing; if unset, they are left out of
        ''' the XML rather than sent empty.
        ''' </summary>
        Private maquinaField As String
        
        '''<remarks/>
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoCliente() As Integer
            Get
                Return Me.noClienteField
            End Get
            Set
                Me.noClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoVehiculo() As Integer
            Get
                Return Me.noVehiculoField
            End Get
            Set
                Me.noVehiculoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set
                Me.noEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoOperacion() As Integer
            Get
                Return Me.tipoOperacionField
            End Get
            Set
                Me.tipoOperacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoMotivo() As Integer
            Get
                Return Me.tipoMotivoField
            End Get
            Set
                Me.tipoMotivoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Usuario() As Integer
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Solicita() As String
            Get
                Return Me.solicitaField
            End Get
            Set
                Me.solicitaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Maquina() As String
            Get
                Return Me.maquinaField
            End Get
            Set
                Me.maquinaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SD_Motivos
        
        ''' <summary>
        ''' Id and Tipo are plain Integers, so duplicate or zero values are accepted here. Any
        ''' uniqueness has to come from whoever produces the data.
        ''' </summary>
        Private idField As Integer
        
        Private nombreField As String
        
        Private tipoField As Integer
        
        '''<remarks/>
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tipo() As Integer
            Get
                ' Returns the stored code unchanged; a list of SD_Motivos objects can hold several
                ' entries with the same Tipo, and this class does nothing to prevent it.
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SD_ValesElectronicos
        
        ''' <summary>
        ''' The largest record here: identifiers as Long, dates as non-nullable Date, flags as
        ''' Boolean and the rest as Strings. Unset Date members such as datFechaAplicacion or
        ''' datFechaMod travel as 0001-01-01T00:00:00, and unset Boolean flags cannot be told apart
        ''' from False. intEstatus (Integer) and Estatus (String) are independent, so setting one
        ''' never updates the other.
        ''' </summary>
        Private intIDField As Long
        
        ''' <summary>
        ''' intCliente is a Long here but an Integer in SD_Aplicaciones. Copying 3000000000 from
        ''' this property with CInt throws OverflowException, while copying the other way always
        ''' fits.
        ''' </summary>
        Private intClienteField As Long
        
        Private intVehiculoField As Long
        
        Private datFechaValeField As Date
        
        Private strFolioValeField As String
        
        Private intTipoValeField As Integer
        
        Private strTipoCargaField As String
        
        Private dblValorField As Decimal
        
        Private productoField As String
        
        Private strEstUGField As String
        
        ''' <summary>
        ''' strNIP is a String, so "0123" keeps its leading zero, unlike Integer members such as
        ''' TransaccParam.eNip.
        ''' </summary>
        Private strNIPField As String
        
        ''' <summary>
        ''' No bound is enforced on intCargasDiarias; zero and negative counts are stored and sent
        ''' unchanged.
        ''' </summary>
        Private intCargasDiariasField As Integer
        
        ''' <summary>
        ''' bitVigencia, datFechaIni and datFechaFin are independent of each other. Nothing checks
        ''' that the start precedes the end or that the flag agrees with them, so an end earlier
        ''' than the start is accepted as is.
        ''' </summary>
        Private bitVigenciaField As Boolean
        
        Private datFechaIniField As Date
        
        Private datFechaFinField As Date
        
        Private strObservacionesField As String
        
        Private intEstatusField As Integer
        
        ''' <summary>
        ''' This member is named strIDTransacc here and strIDTransaccion in SD_Transacc. The element
        ''' names differ with them, so code that maps one class to the other must pair them by hand.
        ''' </summary>
        Private strIDTransaccField As String
        
        Private strAutorizaField As String
        
        Private strViajeField As String
        
        Private datFechaAplicacionField As Date
        
        Private datFechaAltaField As Date
        
        Private strUsuarioAltaField As String
        
        Private datFechaModField As Date
        
        Private strUsuarioModField As String
        
        ''' <summary>
        ''' bitZS and bitZC are plain Boolean flags that default to False and are always serialized,
        ''' even when never assigned.
        ''' </summary>
        Private bitZSField As Boolean
        
        Private bitZCField As Boolean
        
        Private estatusField As String
        
        Private strDescripcionField As String
        
        '''<remarks/>
        Public Property intID() As Long
            Get
                Return Me.intIDField
            End Get
            Set
                Me.intIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intCliente() As Long
            Get
                Return Me.intClienteField
            End Get
            Set
                Me.intClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intVehiculo() As Long
            Get
                Return Me.intVehiculoField
            End Get
            Set
                Me.intVehiculoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property datFechaVale() As Date
            Get
                Return Me.datFechaValeField
            End Get
            Set
                Me.datFechaValeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strFolioVale() As String
            Get
                Return Me.strFolioValeField
            End Get
            Set
                Me.strFolioValeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intTipoVale() As Integer
            Get
                Return Me.intTipoValeField
            End Get
            Set
                Me.intTipoValeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strTipoCarga() As String
            Get
                Return Me.strTipoCargaField
            End Get
            Set
                Me.strTipoCargaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dblValor() As Decimal
            Get
                Return Me.dblValorField
            End Get
            Set
                ' dblValor is a Decimal, so whole amounts such as 500 and fractional ones such as
                ' 499.95 are both stored exactly; nothing checks them against intTipoVale or
                ' strTipoCarga.
                Me.dblValorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Producto() As String
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strEstUG() As String
            Get
                Return Me.strEstUGField
            End Get
            Set
                Me.strEstUGField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strNIP() As String
            Get
                Return Me.strNIPField
            End Get
            Set
                Me.strNIPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intCargasDiarias() As Integer
            Get
                Return Me.intCargasDiariasField
            End Get
            Set
                Me.intCargasDiariasField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bitVigencia() As Boolean
            Get
                Return Me.bitVigenciaField
            End Get
            Set
                Me.bitVigenciaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property datFechaIni() As Date
            Get
                Return Me.datFechaIniField
            End Get
            Set
                Me.datFechaIniField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property datFechaFin() As Date
            Get
                Return Me.datFechaFinField
            End Get
            Set
                Me.datFechaFinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strObservaciones() As String
            Get
                Return Me.strObservacionesField
            End Get
            Set
                Me.strObservacionesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intEstatus() As Integer
            Get
                Return Me.intEstatusField
            End Get
            Set
                ' Setting intEstatus leaves the Estatus string as it was; code that relies on both
                ' must set them together.
                Me.intEstatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strIDTransacc() As String
            Get
                Return Me.strIDTransaccField
            End Get
            Set
                Me.strIDTransaccField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strAutoriza() As String
            Get
                Return Me.strAutorizaField
            End Get
            Set
                Me.strAutorizaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strViaje() As String
            Get
                Return Me.strViajeField
            End Get
            Set
                Me.strViajeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property datFechaAplicacion() As Date
            Get
                Return Me.datFechaAplicacionField
            End Get
            Set
                Me.datFechaAplicacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property datFechaAlta() As Date
            Get
                Return Me.datFechaAltaField
            End Get
            Set
                Me.datFechaAltaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strUsuarioAlta() As String
            Get
                Return Me.strUsuarioAltaField
            End Get
            Set
                Me.strUsuarioAltaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property datFechaMod() As Date
            Get
                Return Me.datFechaModField
            End Get
            Set
                Me.datFechaModField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strUsuarioMod() As String
            Get
                Return Me.strUsuarioModField
            End Get
            Set
                Me.strUsuarioModField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bitZS() As Boolean
            Get
                Return Me.bitZSField
            End Get
            Set
                Me.bitZSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bitZC() As Boolean
            Get
                Return Me.bitZCField
            End Get
            Set
                Me.bitZCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Estatus() As String
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strDescripcion() As String
            Get
                Return Me.strDescripcionField
            End Get
            Set
                Me.strDescripcionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SD_Transacc
        
        ''' <summary>
        ''' Holds one transaction row with identifiers, amounts, a Boolean flag, audit fields and
        ''' descriptive text. Precio, Pesos and Litros are stored separately: with Precio = 22.50
        ''' and Litros = 40, Pesos stays at whatever was assigned (0 by default), not 900, because
        ''' no property computes from another. Descriptive Strings such as Cliente, Estacion and
        ''' Producto sit beside numeric keys such as NoCliente, NoES and NoProducto, and nothing
        ''' keeps each text in step with a number.
        ''' </summary>
        Private noESField As Integer
        
        Private noSiteField As Integer
        
        ''' <summary>
        ''' Fecha and FechaAlta are Dates, so they always carry a value (Date.MinValue when unset).
        ''' FechaBaja is a String and can be absent entirely. Code comparing them must parse
        ''' FechaBaja first, and a Nothing or empty FechaBaja cannot be parsed into a Date.
        ''' </summary>
        Private fechaField As Date
        
        Private noTransaccField As Integer
        
        Private noDispensarioField As Integer
        
        Private noProductoField As Integer
        
        ''' <summary>
        ''' Being Decimal, Precio, Pesos and Litros stay exact in memory and in their xsd:decimal
        ''' text, so a Pesos that a caller computes as Precio * Litros picks up no binary rounding
        ''' error.
        ''' </summary>
        Private precioField As Decimal
        
        Private pesosField As Decimal
        
        Private litrosField As Decimal
        
        Private noClienteField As Integer
        
        Private noVehiculoField As Integer
        
        Private noChoferField As Integer
        
        Private odometroField As Integer
        
        ''' <summary>
        ''' Impreso defaults to False and is always sent. No method here changes it, so it moves
        ''' only through the setter or through deserialization.
        ''' </summary>
        Private impresoField As Boolean
        
        Private fechaAltaField As Date
        
        Private noEmprFactField As Integer
        
        Private strIDTransaccionField As String
        
        Private folioVEField As String
        
        Private referenciaField As String
        
        ''' <summary>
        ''' FolioPemex is an Integer here, as in SD_EstacionesAutorizadas; values coming from
        ''' SD_Estaciones.strFolioPemex must be converted and lose any leading zeros.
        ''' </summary>
        Private folioPemexField As Integer
        
        Private fechaBajaField As String
        
        Private usuarioBajaField As String
        
        Private estatusField As String
        
        Private clienteField As String
        
        Private modeloVehiculoField As String
        
        Private axoVehiculoField As String
        
        Private informacionAdicionalField As String
        
        Private departamentoField As String
        
        Private placasField As String
        
        Private estacionField As String
        
        Private productoField As String
        
        ''' <summary>
        ''' UsuarioAlta, like FechaAlta, holds only what the caller or the service put there; the
        ''' class does not stamp either one automatically.
        ''' </summary>
        Private usuarioAltaField As String
        
        '''<remarks/>
        Public Property NoES() As Integer
            Get
                Return Me.noESField
            End Get
            Set
                Me.noESField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoSite() As Integer
            Get
                Return Me.noSiteField
            End Get
            Set
                Me.noSiteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoTransacc() As Integer
            Get
                Return Me.noTransaccField
            End Get
            Set
                Me.noTransaccField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoDispensario() As Integer
            Get
                Return Me.noDispensarioField
            End Get
            Set
                Me.noDispensarioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoProducto() As Integer
            Get
                Return Me.noProductoField
            End Get
            Set
                Me.noProductoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Precio() As Decimal
            Get
                Return Me.precioField
            End Get
            Set
                Me.precioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Pesos() As Decimal
            Get
                Return Me.pesosField
            End Get
            Set
                Me.pesosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Litros() As Decimal
            Get
                Return Me.litrosField
            End Get
            Set
                Me.litrosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoCliente() As Integer
            Get
                Return Me.noClienteField
            End Get
            Set
                Me.noClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoVehiculo() As Integer
            Get
                Return Me.noVehiculoField
            End Get
            Set
                Me.noVehiculoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoChofer() As Integer
            Get
                Return Me.noChoferField
            End Get
            Set
                Me.noChoferField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Odometro() As Integer
            Get
                Return Me.odometroField
            End Get
            Set
                ' Odometro, like Kilometraje in SD_ReporteVehiculos, is an Integer with no check
                ' for monotonic or non-negative readings; whatever is assigned is sent.
                Me.odometroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Impreso() As Boolean
            Get
                Return Me.impresoField
            End Get
            Set
                Me.impresoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FechaAlta() As Date
            Get
                Return Me.fechaAltaField
            End Get
            Set
                Me.fechaAltaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoEmprFact() As Integer
            Get
                Return Me.noEmprFactField
            End Get
            Set
                Me.noEmprFactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strIDTransaccion() As String
            Get
                Return Me.strIDTransaccionField
            End Get
            Set
                Me.strIDTransaccionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FolioVE() As String
            Get
                Return Me.folioVEField
            End Get
            Set
                Me.folioVEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Referencia() As String
            Get
                Return Me.referenciaField
            End Get
            Set
                Me.referenciaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FolioPemex() As Integer
            Get
                Return Me.folioPemexField
            End Get
            Set
                Me.folioPemexField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FechaBaja() As String
            Get
                Return Me.fechaBajaField
            End Get
            Set
                Me.fechaBajaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UsuarioBaja() As String
            Get
                Return Me.usuarioBajaField
            End Get
            Set
                Me.usuarioBajaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Estatus() As String
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ModeloVehiculo() As String
            Get
                Return Me.modeloVehiculoField
            End Get
            Set
                Me.modeloVehiculoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AxoVehiculo() As String
            Get
                Return Me.axoVehiculoField
            End Get
            Set
                Me.axoVehiculoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InformacionAdicional() As String
            Get
                Return Me.informacionAdicionalField
            End Get
            Set
                Me.informacionAdicionalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Departamento() As String
            Get
                Return Me.departamentoField
            End Get
            Set
                Me.departamentoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Placas() As String
            Get
                Return Me.placasField
            End Get
            Set
                Me.placasField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Estacion() As String
            Get
                Return Me.estacionField
            End Get
            Set
                Me.estacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Producto() As String
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UsuarioAlta() As String
            Get
                Return Me.usuarioAltaField
            End Get
            Set
                ' Setter of the last member: assigning Nothing here, like any String property in
                ' these classes, removes the element from the serialized output instead of sending
                ' an empty value.
                Me.usuarioAltaField = value
            End Set
        End Property
    End Class
End Namespace
