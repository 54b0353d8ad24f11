' Declares data-only classes in the wsCreditos namespace that are read from and written to XML, as
' the XmlTypeAttribute on each class shows. Each class is a set of private fields, each exposed
' through one public read/write property with no logic, validation or shared state. XmlSerializer
' creates an instance through the implicit parameterless constructor, then fills it one property
' at a time, so each XML element name comes straight from a property name and each type's XML
' namespace from its attribute. Callers may set properties in any order. Nothing links one
' property to another, so totals, counts and paired dates stay consistent only if the code that
' fills them keeps them so.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    ''' <summary>
    ''' Carries twenty independent values, none derived from another. Serializable lets formatters
    ''' that copy private fields persist the ...Field members directly, while XmlSerializer goes
    ''' only through the public properties. Renaming a field therefore affects the first path, and
    ''' renaming a property affects the second. DebuggerStepThrough makes the debugger pass over
    ''' these accessors when stepping from calling code, and DesignerCategory("code") makes the IDE
    ''' open the class in the code editor rather than a designer. If a constructor with parameters
    ''' is added, a parameterless one must stay, or XmlSerializer cannot create the type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsHojaTraslado
        
        ''' <summary>
        ''' numero_remision is a String, so leading zeros and letters survive a round trip
        ''' unchanged. When it is Nothing, XmlSerializer leaves the element out entirely rather than
        ''' writing an empty one.
        ''' </summary>
        Private numero_remisionField As String
        
        ''' <summary>
        ''' turnos is held as text, not as a number; any list or format inside it is for the
        ''' producer and consumer to agree on, since nothing here splits or parses it.
        ''' </summary>
        Private turnosField As String
        
        Private empresaField As String
        
        Private bancoField As String
        
        Private cuentaField As String
        
        Private estacionField As String
        
        ''' <summary>
        ''' fecha and fecha_envio are Date value types and can never be Nothing. An instance that
        ''' never sets them serializes DateTime.MinValue, which a receiver cannot tell apart from a
        ''' date that was set on purpose. Nothing checks their order, so fecha_envio may come before
        ''' fecha.
        ''' </summary>
        Private fechaField As Date
        
        Private fecha_envioField As Date
        
        ''' <summary>
        ''' dblDenominacion, dblCantidad and dbltotal are Decimal, not Double, so an amount such as
        ''' 0.1 is held exactly. No accessor computes dbltotal from the other two, so whatever
        ''' relation they should have is kept only by the code that sets them.
        ''' </summary>
        Private dblDenominacionField As Decimal
        
        Private dblCantidadField As Decimal
        
        Private dbltotalField As Decimal
        
        Private strtipoField As String
        
        ''' <summary>
        ''' totalMonedas and totalbilletes are stored apart from dbltotal, and nothing checks their
        ''' sum. For example, 300 and 700 alongside a dbltotal of 500 are accepted and serialized as
        ''' they stand.
        ''' </summary>
        Private totalMonedasField As Decimal
        
        Private totalbilletesField As Decimal
        
        ''' <summary>
        ''' usuario and maquina are plain text and are filled only by callers; this class never
        ''' reads the environment to supply them.
        ''' </summary>
        Private usuarioField As String
        
        Private maquinaField As String
        
        ''' <summary>
        ''' importe_en_letra is free text and is not produced from any numeric field here. Changing
        ''' an amount without rewriting this string leaves the two out of step.
        ''' </summary>
        Private importe_en_letraField As String
        
        Private sucursalField As String
        
        Private direccion_bancoField As String
        
        Private sellosField As String
        
        ''' <summary>
        ''' Each property in this class is a straight get/set over its backing field, so any value,
        ''' including Nothing for strings, is stored and returned unchanged. The property name is
        ''' also the XML element name. Renaming numero_remision, even changing only its casing,
        ''' means XML from the other side no longer lands in it, because XML names are
        ''' case-sensitive.
        ''' </summary>
        Public Property numero_remision() As String
            Get
                Return Me.numero_remisionField
            End Get
            Set
                Me.numero_remisionField = value
            End Set
        End Property
        
        Public Property turnos() As String
            Get
                Return Me.turnosField
            End Get
            Set
                Me.turnosField = value
            End Set
        End Property
        
        Public Property empresa() As String
            Get
                Return Me.empresaField
            End Get
            Set
                Me.empresaField = value
            End Set
        End Property
        
        Public Property banco() As String
            Get
                Return Me.bancoField
            End Get
            Set
                Me.bancoField = value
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
        
        Public Property estacion() As String
            Get
                Return Me.estacionField
            End Get
            Set
                Me.estacionField = value
            End Set
        End Property
        
        Public Property fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property fecha_envio() As Date
            Get
                Return Me.fecha_envioField
            End Get
            Set
                Me.fecha_envioField = value
            End Set
        End Property
        
        Public Property dblDenominacion() As Decimal
            Get
                Return Me.dblDenominacionField
            End Get
            Set
                Me.dblDenominacionField = value
            End Set
        End Property
        
        Public Property dblCantidad() As Decimal
            Get
                Return Me.dblCantidadField
            End Get
            Set
                Me.dblCantidadField = value
            End Set
        End Property
        
        Public Property dbltotal() As Decimal
            Get
                Return Me.dbltotalField
            End Get
            Set
                Me.dbltotalField = value
            End Set
        End Property
        
        Public Property strtipo() As String
            Get
                Return Me.strtipoField
            End Get
            Set
                Me.strtipoField = value
            End Set
        End Property
        
        Public Property totalMonedas() As Decimal
            Get
                Return Me.totalMonedasField
            End Get
            Set
                Me.totalMonedasField = value
            End Set
        End Property
        
        Public Property totalbilletes() As Decimal
            Get
                Return Me.totalbilletesField
            End Get
            Set
                Me.totalbilletesField = value
            End Set
        End Property
        
        Public Property usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        Public Property maquina() As String
            Get
                Return Me.maquinaField
            End Get
            Set
                Me.maquinaField = value
            End Set
        End Property
        
        Public Property importe_en_letra() As String
            Get
                Return Me.importe_en_letraField
            End Get
            Set
                Me.importe_en_letraField = value
            End Set
        End Property
        
        Public Property sucursal() As String
            Get
                Return Me.sucursalField
            End Get
            Set
                Me.sucursalField = value
            End Set
        End Property
        
        Public Property direccion_banco() As String
            Get
                Return Me.direccion_bancoField
            End Get
            Set
                Me.direccion_bancoField = value
            End Set
        End Property
        
        Public Property sellos() As String
            Get
                Return Me.sellosField
            End Get
            Set
                Me.sellosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Summarises one record with seven values of mixed types. Fecha here is a String, not a Date,
    ''' so it carries whatever text format the sender uses, and nothing parses or checks it. By
    ''' contrast, Date properties such as clsHojaTraslado.fecha are written by XmlSerializer in
    ''' xs:dateTime form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsResumencolectas
        
        ''' <summary>
        ''' intturno is an Int32. XML text outside the Int32 range, or with a decimal point such as
        ''' 2.5, makes deserialization throw instead of truncating the value.
        ''' </summary>
        Private intturnoField As Integer
        
        ''' <summary>
        ''' intFolioCorte is declared String despite its prefix. Assigning it from numeric code
        ''' needs an explicit conversion, and its XML content does not have to be numeric.
        ''' clsDespachadoresFaltantes holds a similarly named Integer with different casing, so the
        ''' two do not map onto the same element.
        ''' </summary>
        Private intFolioCorteField As String
        
        ''' <summary>
        ''' dblMontoCorte and dblMontocolecta are independent Decimals. Any difference between them,
        ''' for example a cut of 1500 against a collection of 1450, must be computed by callers; the
        ''' class keeps no difference field.
        ''' </summary>
        Private dblMontoCorteField As Decimal
        
        Private dblMontocolectaField As Decimal
        
        Private fechaField As String
        
        Private noRemisionField As String
        
        ''' <summary>
        ''' denominado is a Decimal with a default of 0. An instance built without setting it
        ''' therefore writes 0 rather than omitting the element, so a receiver sees zero and cannot
        ''' tell it from a missing value.
        ''' </summary>
        Private denominadoField As Decimal
        
        Public Property intturno() As Integer
            Get
                Return Me.intturnoField
            End Get
            Set
                Me.intturnoField = value
            End Set
        End Property
        
        Public Property intFolioCorte() As String
            Get
                Return Me.intFolioCorteField
            End Get
            Set
                Me.intFolioCorteField = value
            End Set
        End Property
        
        Public Property dblMontoCorte() As Decimal
            Get
                Return Me.dblMontoCorteField
            End Get
            Set
                Me.dblMontoCorteField = value
            End Set
        End Property
        
        Public Property dblMontocolecta() As Decimal
            Get
                Return Me.dblMontocolectaField
            End Get
            Set
                Me.dblMontocolectaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The public names Fecha and NoRemision start with capitals, while their backing fields
        ''' start lowercase. Only the property casing reaches the XML, so an element named fecha
        ''' would not fill Fecha.
        ''' </summary>
        Public Property Fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property NoRemision() As String
            Get
                Return Me.noRemisionField
            End Get
            Set
                Me.noRemisionField = value
            End Set
        End Property
        
        Public Property denominado() As Decimal
            Get
                Return Me.denominadoField
            End Get
            Set
                Me.denominadoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a denomination with an amount. dblmonto is a Double, unlike the Decimal amounts in the
    ''' other classes. A value such as 0.1 is stored as the nearest binary fraction, so adding 0.1
    ''' ten times in Double gives 0.9999999999999999 rather than 1, while the same sum in Decimal
    ''' gives exactly 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsDenominaciones
        
        ''' <summary>
        ''' intDenominacion is an Integer, so a denomination with a fractional part cannot be held
        ''' here. XML carrying one, such as 0.5, fails when it is deserialized.
        ''' </summary>
        Private intDenominacionField As Integer
        
        Private dblmontoField As Double
        
        Public Property intDenominacion() As Integer
            Get
                Return Me.intDenominacionField
            End Get
            Set
                Me.intDenominacionField = value
            End Set
        End Property
        
        Public Property dblmonto() As Double
            Get
                Return Me.dblmontoField
            End Get
            Set
                Me.dblmontoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds fourteen values: nine Integer, three String and two Date. Every Integer defaults to 0
    ''' and every Date to DateTime.MinValue, and all of them are always written. A receiver
    ''' therefore cannot tell an unset field from one set to 0 or to the minimum date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsTiposCuentas
        
        Private intTipoCuentaField As Integer
        
        Private strNombreField As String
        
        Private strCuentaField As String
        
        Private intTipoCuentaIVAField As Integer
        
        ''' <summary>
        ''' strEditablePoliza is a String, not a Boolean; which values it may take is a convention
        ''' outside this class, and any text is accepted.
        ''' </summary>
        Private strEditablePolizaField As String
        
        ''' <summary>
        ''' intdosnaturalezas and intnofactura are plain Integers; nothing restricts them to any
        ''' range, so negative or large values pass through unchanged.
        ''' </summary>
        Private intdosnaturalezasField As Integer
        
        Private intnofacturaField As Integer
        
        Private strletrafolioField As String
        
        ''' <summary>
        ''' lngcliente is a 32-bit Integer despite its prefix. A client number above 2147483647
        ''' cannot be stored here, and XML carrying one makes deserialization throw.
        ''' </summary>
        Private lngclienteField As Integer
        
        ''' <summary>
        ''' intdepto and intArea are spelled with different casing from intDepto and intArea in
        ''' clsSucursalesClientes. Because element names are case-sensitive, the same XML fragment
        ''' would not fill intdepto in both classes.
        ''' </summary>
        Private intdeptoField As Integer
        
        Private intAreaField As Integer
        
        Private intCteTelvarexField As Integer
        
        ''' <summary>
        ''' fecha_minima and fecha_maxima are not checked against each other, so an instance may
        ''' hold a minimum later than its maximum. Any code that treats them as a range has to test
        ''' their order itself.
        ''' </summary>
        Private fecha_minimaField As Date
        
        Private fecha_maximaField As Date
        
        Public Property intTipoCuenta() As Integer
            Get
                Return Me.intTipoCuentaField
            End Get
            Set
                Me.intTipoCuentaField = value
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
        
        Public Property strCuenta() As String
            Get
                Return Me.strCuentaField
            End Get
            Set
                Me.strCuentaField = value
            End Set
        End Property
        
        Public Property intTipoCuentaIVA() As Integer
            Get
                Return Me.intTipoCuentaIVAField
            End Get
            Set
                Me.intTipoCuentaIVAField = value
            End Set
        End Property
        
        Public Property strEditablePoliza() As String
            Get
                Return Me.strEditablePolizaField
            End Get
            Set
                Me.strEditablePolizaField = value
            End Set
        End Property
        
        Public Property intdosnaturalezas() As Integer
            Get
                Return Me.intdosnaturalezasField
            End Get
            Set
                Me.intdosnaturalezasField = value
            End Set
        End Property
        
        Public Property intnofactura() As Integer
            Get
                Return Me.intnofacturaField
            End Get
            Set
                Me.intnofacturaField = value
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
        
        Public Property lngcliente() As Integer
            Get
                Return Me.lngclienteField
            End Get
            Set
                Me.lngclienteField = value
            End Set
        End Property
        
        Public Property intdepto() As Integer
            Get
                Return Me.intdeptoField
            End Get
            Set
                Me.intdeptoField = value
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
        
        Public Property intCteTelvarex() As Integer
            Get
                Return Me.intCteTelvarexField
            End Get
            Set
                Me.intCteTelvarexField = value
            End Set
        End Property
        
        Public Property fecha_minima() As Date
            Get
                Return Me.fecha_minimaField
            End Get
            Set
                Me.fecha_minimaField = value
            End Set
        End Property
        
        Public Property fecha_maxima() As Date
            Get
                Return Me.fecha_maximaField
            End Get
            Set
                Me.fecha_maximaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries eight header values for one record, each set independently. intPeriodo, bytMes and
    ''' datFecha can therefore disagree: for instance, bytMes 3 with a datFecha in another month is
    ''' accepted without complaint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsPolizasEncabezado
        
        Private intEmpresaField As Integer
        
        Private intEstacionField As Integer
        
        Private intPeriodoField As Integer
        
        ''' <summary>
        ''' bytMes is an Integer, not a Byte, despite its prefix. Values outside 1 to 12, and even
        ''' negatives, are stored and serialized as given, because nothing checks the month range.
        ''' </summary>
        Private bytMesField As Integer
        
        Private strTipopolizaField As String
        
        ''' <summary>
        ''' strFolioPoliza is text, so folios with letters or leading zeros keep their exact form;
        ''' comparing them as numbers needs a conversion that can fail.
        ''' </summary>
        Private strFolioPolizaField As String
        
        Private datFechaField As Date
        
        ''' <summary>
        ''' strUsuarioAlta is set only by callers; this class never fills it from the running user
        ''' or any other source.
        ''' </summary>
        Private strUsuarioAltaField As String
        
        Public Property intEmpresa() As Integer
            Get
                Return Me.intEmpresaField
            End Get
            Set
                Me.intEmpresaField = value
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
        
        Public Property intPeriodo() As Integer
            Get
                Return Me.intPeriodoField
            End Get
            Set
                Me.intPeriodoField = value
            End Set
        End Property
        
        Public Property bytMes() As Integer
            Get
                Return Me.bytMesField
            End Get
            Set
                Me.bytMesField = value
            End Set
        End Property
        
        Public Property strTipopoliza() As String
            Get
                Return Me.strTipopolizaField
            End Get
            Set
                Me.strTipopolizaField = value
            End Set
        End Property
        
        Public Property strFolioPoliza() As String
            Get
                Return Me.strFolioPolizaField
            End Get
            Set
                Me.strFolioPolizaField = value
            End Set
        End Property
        
        Public Property datFecha() As Date
            Get
                Return Me.datFechaField
            End Get
            Set
                Me.datFechaField = value
            End Set
        End Property
        
        Public Property strUsuarioAlta() As String
            Get
                Return Me.strUsuarioAltaField
            End Get
            Set
                Me.strUsuarioAltaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds thirteen report values. The balance fields are not tied together by any calculation:
    ''' Saldo_inicial 10, Emitidos 5 and Saldo_Final 0 are all accepted in one instance. Whatever
    ''' formula links the movements to the final balance must be applied by the code that fills
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsReporteBalanzaDeVales
        
        Private intestacionField As Integer
        
        Private nombreField As String
        
        ''' <summary>
        ''' The backing fields aNIOField, mESField and eMPRESAField have unusual casing, but
        ''' XmlSerializer ignores private fields. Only the property names ANIO, MES and EMPRESA
        ''' appear in the XML.
        ''' </summary>
        Private aNIOField As Integer
        
        ''' <summary>
        ''' ANIO is an Integer while MES is a String. Sorting or comparing months therefore goes by
        ''' text order: "10" sorts before "2" unless callers convert the value first.
        ''' </summary>
        Private mESField As String
        
        ''' <summary>
        ''' Every balance and movement count is an Integer. A fractional value in the XML, such as
        ''' 12.5, makes deserialization throw, and totals above 2147483647 cannot be held.
        ''' </summary>
        Private saldo_inicialField As Integer
        
        Private emitidosField As Integer
        
        Private canceladosField As Integer
        
        Private recibidos_LocalField As Integer
        
        Private recibidos_SucursalField As Integer
        
        Private recibidos_FilialField As Integer
        
        Private saldo_FinalField As Integer
        
        ''' <summary>
        ''' Fecha is a Date and is independent of ANIO and MES, so it may point to a different
        ''' period from those two fields.
        ''' </summary>
        Private fechaField As Date
        
        Private eMPRESAField As String
        
        Public Property intestacion() As Integer
            Get
                Return Me.intestacionField
            End Get
            Set
                Me.intestacionField = value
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
        
        Public Property ANIO() As Integer
            Get
                Return Me.aNIOField
            End Get
            Set
                Me.aNIOField = value
            End Set
        End Property
        
        Public Property MES() As String
            Get
                Return Me.mESField
            End Get
            Set
                Me.mESField = value
            End Set
        End Property
        
        Public Property Saldo_inicial() As Integer
            Get
                Return Me.saldo_inicialField
            End Get
            Set
                Me.saldo_inicialField = value
            End Set
        End Property
        
        Public Property Emitidos() As Integer
            Get
                Return Me.emitidosField
            End Get
            Set
                Me.emitidosField = value
            End Set
        End Property
        
        Public Property Cancelados() As Integer
            Get
                Return Me.canceladosField
            End Get
            Set
                Me.canceladosField = value
            End Set
        End Property
        
        Public Property Recibidos_Local() As Integer
            Get
                Return Me.recibidos_LocalField
            End Get
            Set
                Me.recibidos_LocalField = value
            End Set
        End Property
        
        Public Property Recibidos_Sucursal() As Integer
            Get
                Return Me.recibidos_SucursalField
            End Get
            Set
                Me.recibidos_SucursalField = value
            End Set
        End Property
        
        Public Property Recibidos_Filial() As Integer
            Get
                Return Me.recibidos_FilialField
            End Get
            Set
                Me.recibidos_FilialField = value
            End Set
        End Property
        
        Public Property Saldo_Final() As Integer
            Get
                Return Me.saldo_FinalField
            End Get
            Set
                Me.saldo_FinalField = value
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
        
        Public Property EMPRESA() As String
            Get
                Return Me.eMPRESAField
            End Get
            Set
                Me.eMPRESAField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds forty-four fields. Eight describe the record, and for each of twelve denominations
    ''' (10, 15, 20, 25, 30, 40, 50, 100, 200, 500, 750 and 1000) there are three properties:
    ''' Vales_de_N as a String, Cantidad_de_N as a Decimal and Sumatoria_de_N as a Decimal.
    ''' Supporting another denomination means adding all three fields and properties with the same
    ''' naming, so that the XML element names line up.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsValesDelMes
        
        ''' <summary>
        ''' intEstacion (Integer) and Estacion (String) both exist, as do datFecha (Date) and Fechas
        ''' (String). Each pair is stored separately and nothing keeps the two halves consistent.
        ''' </summary>
        Private intEstacionField As Integer
        
        Private datFechaField As Date
        
        Private strRFCField As String
        
        ''' <summary>
        ''' dblFolio is a String here but an Integer in clsEstacionesVales. Moving a folio between
        ''' the two classes needs a conversion, and any folio with non-digit characters would fail
        ''' it.
        ''' </summary>
        Private dblFolioField As String
        
        ''' <summary>
        ''' Importe is not computed from the Sumatoria_de_N fields. For example, Sumatoria_de_10 of
        ''' 100 and Sumatoria_de_20 of 40 with an Importe of 0 are accepted together.
        ''' </summary>
        Private importeField As Decimal
        
        ''' <summary>
        ''' intRecibido is an Integer with no range check; whatever codes it carries are defined
        ''' outside this class.
        ''' </summary>
        Private intRecibidoField As Integer
        
        ''' <summary>
        ''' The Vales_de_N fields are text, so their content is whatever the sender wrote; nothing
        ''' here counts or parses it into the matching Cantidad_de_N.
        ''' </summary>
        Private vales_de_10Field As String
        
        Private vales_de_15Field As String
        
        Private vales_de_20Field As String
        
        Private vales_de_25Field As String
        
        Private vales_de_30Field As String
        
        Private vales_de_40Field As String
        
        Private vales_de_50Field As String
        
        Private vales_de_100Field As String
        
        Private vales_de_200Field As String
        
        Private vales_de_500Field As String
        
        Private vales_de_750Field As String
        
        Private vales_de_1000Field As String
        
        ''' <summary>
        ''' The Cantidad_de_N fields are Decimal, so fractional quantities such as 2.5 are accepted.
        ''' They are not checked against Vales_de_N or Sumatoria_de_N.
        ''' </summary>
        Private cantidad_de_10Field As Decimal
        
        Private cantidad_de_15Field As Decimal
        
        Private cantidad_de_20Field As Decimal
        
        Private cantidad_de_25Field As Decimal
        
        Private cantidad_de_30Field As Decimal
        
        Private cantidad_de_40Field As Decimal
        
        Private cantidad_de_50Field As Decimal
        
        Private cantidad_de_100Field As Decimal
        
        Private cantidad_de_200Field As Decimal
        
        Private cantidad_de_500Field As Decimal
        
        Private cantidad_de_750Field As Decimal
        
        Private cantidad_de_1000Field As Decimal
        
        ''' <summary>
        ''' The Sumatoria_de_N fields are Decimal and are never derived. If each should equal the
        ''' denomination times Cantidad_de_N, for example 50 × 3 = 150 for Sumatoria_de_50, the
        ''' caller must compute and store that.
        ''' </summary>
        Private sumatoria_de_10Field As Decimal
        
        Private sumatoria_de_15Field As Decimal
        
        Private sumatoria_de_20Field As Decimal
        
        Private sumatoria_de_25Field As Decimal
        
        Private sumatoria_de_30Field As Decimal
        
        Private sumatoria_de_40Field As Decimal
        
        Private sumatoria_de_50Field As Decimal
        
        Private sumatoria_de_100Field As Decimal
        
        Private sumatoria_de_200Field As Decimal
        
        Private sumatoria_de_500Field As Decimal
        
        Private sumatoria_de_750Field As Decimal
        
        Private sumatoria_de_1000Field As Decimal
        
        ''' <summary>
        ''' estacionField and fechasField are text companions to intEstacionField and datFechaField.
        ''' They have no format rules here, and Nothing makes XmlSerializer leave their elements
        ''' out.
        ''' </summary>
        Private estacionField As String
        
        Private fechasField As String
        
        Public Property intEstacion() As Integer
            Get
                Return Me.intEstacionField
            End Get
            Set
                Me.intEstacionField = value
            End Set
        End Property
        
        Public Property datFecha() As Date
            Get
                Return Me.datFechaField
            End Get
            Set
                Me.datFechaField = value
            End Set
        End Property
        
        Public Property strRFC() As String
            Get
                Return Me.strRFCField
            End Get
            Set
                Me.strRFCField = value
            End Set
        End Property
        
        Public Property dblFolio() As String
            Get
                Return Me.dblFolioField
            End Get
            Set
                Me.dblFolioField = value
            End Set
        End Property
        
        Public Property Importe() As Decimal
            Get
                Return Me.importeField
            End Get
            Set
                Me.importeField = value
            End Set
        End Property
        
        Public Property intRecibido() As Integer
            Get
                Return Me.intRecibidoField
            End Get
            Set
                Me.intRecibidoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The accessor names from here down begin with a capital letter, unlike their fields.
        ''' Those capitalised names, such as Vales_de_10, are the XML element names that must match
        ''' the data exchanged.
        ''' </summary>
        Public Property Vales_de_10() As String
            Get
                Return Me.vales_de_10Field
            End Get
            Set
                Me.vales_de_10Field = value
            End Set
        End Property
        
        Public Property Vales_de_15() As String
            Get
                Return Me.vales_de_15Field
            End Get
            Set
                Me.vales_de_15Field = value
            End Set
        End Property
        
        Public Property Vales_de_20() As String
            Get
                Return Me.vales_de_20Field
            End Get
            Set
                Me.vales_de_20Field = value
            End Set
        End Property
        
        Public Property Vales_de_25() As String
            Get
                Return Me.vales_de_25Field
            End Get
            Set
                Me.vales_de_25Field = value
            End Set
        End Property
        
        Public Property Vales_de_30() As String
            Get
                Return Me.vales_de_30Field
            End Get
            Set
                Me.vales_de_30Field = value
            End Set
        End Property
        
        Public Property Vales_de_40() As String
            Get
                Return Me.vales_de_40Field
            End Get
            Set
                Me.vales_de_40Field = value
            End Set
        End Property
        
        Public Property Vales_de_50() As String
            Get
                Return Me.vales_de_50Field
            End Get
            Set
                Me.vales_de_50Field = value
            End Set
        End Property
        
        Public Property Vales_de_100() As String
            Get
                Return Me.vales_de_100Field
            End Get
            Set
                Me.vales_de_100Field = value
            End Set
        End Property
        
        Public Property Vales_de_200() As String
            Get
                Return Me.vales_de_200Field
            End Get
            Set
                Me.vales_de_200Field = value
            End Set
        End Property
        
        Public Property Vales_de_500() As String
            Get
                Return Me.vales_de_500Field
            End Get
            Set
                Me.vales_de_500Field = value
            End Set
        End Property
        
        Public Property Vales_de_750() As String
            Get
                Return Me.vales_de_750Field
            End Get
            Set
                Me.vales_de_750Field = value
            End Set
        End Property
        
        Public Property Vales_de_1000() As String
            Get
                Return Me.vales_de_1000Field
            End Get
            Set
                Me.vales_de_1000Field = value
            End Set
        End Property
        
        Public Property Cantidad_de_10() As Decimal
            Get
                Return Me.cantidad_de_10Field
            End Get
            Set
                Me.cantidad_de_10Field = value
            End Set
        End Property
        
        Public Property Cantidad_de_15() As Decimal
            Get
                Return Me.cantidad_de_15Field
            End Get
            Set
                Me.cantidad_de_15Field = value
            End Set
        End Property
        
        Public Property Cantidad_de_20() As Decimal
            Get
                Return Me.cantidad_de_20Field
            End Get
            Set
                Me.cantidad_de_20Field = value
            End Set
        End Property
        
        Public Property Cantidad_de_25() As Decimal
            Get
                Return Me.cantidad_de_25Field
            End Get
            Set
                Me.cantidad_de_25Field = value
            End Set
        End Property
        
        Public Property Cantidad_de_30() As Decimal
            Get
                Return Me.cantidad_de_30Field
            End Get
            Set
                Me.cantidad_de_30Field = value
            End Set
        End Property
        
        Public Property Cantidad_de_40() As Decimal
            Get
                Return Me.cantidad_de_40Field
            End Get
            Set
                Me.cantidad_de_40Field = value
            End Set
        End Property
        
        Public Property Cantidad_de_50() As Decimal
            Get
                Return Me.cantidad_de_50Field
            End Get
            Set
                Me.cantidad_de_50Field = value
            End Set
        End Property
        
        Public Property Cantidad_de_100() As Decimal
            Get
                Return Me.cantidad_de_100Field
            End Get
            Set
                Me.cantidad_de_100Field = value
            End Set
        End Property
        
        Public Property Cantidad_de_200() As Decimal
            Get
                Return Me.cantidad_de_200Field
            End Get
            Set
                Me.cantidad_de_200Field = value
            End Set
        End Property
        
        Public Property Cantidad_de_500() As Decimal
            Get
                Return Me.cantidad_de_500Field
            End Get
            Set
                Me.cantidad_de_500Field = value
            End Set
        End Property
        
        Public Property Cantidad_de_750() As Decimal
            Get
                Return Me.cantidad_de_750Field
            End Get
            Set
                Me.cantidad_de_750Field = value
            End Set
        End Property
        
        Public Property Cantidad_de_1000() As Decimal
            Get
                Return Me.cantidad_de_1000Field
            End Get
            Set
                Me.cantidad_de_1000Field = value
            End Set
        End Property
        
        Public Property Sumatoria_de_10() As Decimal
            Get
                Return Me.sumatoria_de_10Field
            End Get
            Set
                Me.sumatoria_de_10Field = value
            End Set
        End Property
        
        Public Property Sumatoria_de_15() As Decimal
            Get
                Return Me.sumatoria_de_15Field
            End Get
            Set
                Me.sumatoria_de_15Field = value
            End Set
        End Property
        
        Public Property Sumatoria_de_20() As Decimal
            Get
                Return Me.sumatoria_de_20Field
            End Get
            Set
                Me.sumatoria_de_20Field = value
            End Set
        End Property
        
        Public Property Sumatoria_de_25() As Decimal
            Get
                Return Me.sumatoria_de_25Field
            End Get
            Set
                Me.sumatoria_de_25Field = value
            End Set
        End Property
        
        Public Property Sumatoria_de_30() As Decimal
            Get
                Return Me.sumatoria_de_30Field
            End Get
            Set
                Me.sumatoria_de_30Field = value
            End Set
        End Property
        
        Public Property Sumatoria_de_40() As Decimal
            Get
                Return Me.sumatoria_de_40Field
            End Get
            Set
                Me.sumatoria_de_40Field = value
            End Set
        End Property
        
        Public Property Sumatoria_de_50() As Decimal
            Get
                Return Me.sumatoria_de_50Field
            End Get
            Set
                Me.sumatoria_de_50Field = value
            End Set
        End Property
        
        Public Property Sumatoria_de_100() As Decimal
            Get
                Return Me.sumatoria_de_100Field
            End Get
            Set
                Me.sumatoria_de_100Field = value
            End Set
        End Property
        
        Public Property Sumatoria_de_200() As Decimal
            Get
                Return Me.sumatoria_de_200Field
            End Get
            Set
                Me.sumatoria_de_200Field = value
            End Set
        End Property
        
        Public Property Sumatoria_de_500() As Decimal
            Get
                Return Me.sumatoria_de_500Field
            End Get
            Set
                Me.sumatoria_de_500Field = value
            End Set
        End Property
        
        Public Property Sumatoria_de_750() As Decimal
            Get
                Return Me.sumatoria_de_750Field
            End Get
            Set
                Me.sumatoria_de_750Field = value
            End Set
        End Property
        
        Public Property Sumatoria_de_1000() As Decimal
            Get
                Return Me.sumatoria_de_1000Field
            End Get
            Set
                Me.sumatoria_de_1000Field = value
            End Set
        End Property
        
        Public Property Estacion() As String
            Get
                Return Me.estacionField
            End Get
            Set
                Me.estacionField = value
            End Set
        End Property
        
        Public Property Fechas() As String
            Get
                Return Me.fechasField
            End Get
            Set
                Me.fechasField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds five values for one record. intAño contains the letter ñ, which is legal in an XML
    ''' name and becomes the element name as written. Respelling the property in plain ASCII changes
    ''' the element name, and XML from the other side would no longer fill it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsValidaPreciosActualizados
        
        Private intAñoField As Integer
        
        ''' <summary>
        ''' intMes is a plain Integer, and intAño has no range check either, so month values outside
        ''' 1 to 12 and any year are stored unchanged.
        ''' </summary>
        Private intMesField As Integer
        
        Private intProductoField As Integer
        
        ''' <summary>
        ''' dblPrecio is a Decimal, so a price such as 21.99 is held exactly. Nothing compares it
        ''' with earlier prices; any validation of updates happens elsewhere.
        ''' </summary>
        Private dblPrecioField As Decimal
        
        ''' <summary>
        ''' datFechaAlta defaults to DateTime.MinValue and is always serialized, so an unset date
        ''' reaches the receiver as that minimum value.
        ''' </summary>
        Private datFechaAltaField As Date
        
        Public Property intAño() As Integer
            Get
                Return Me.intAñoField
            End Get
            Set
                Me.intAñoField = value
            End Set
        End Property
        
        Public Property intMes() As Integer
            Get
                Return Me.intMesField
            End Get
            Set
                Me.intMesField = value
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
        
        Public Property dblPrecio() As Decimal
            Get
                Return Me.dblPrecioField
            End Get
            Set
                Me.dblPrecioField = value
            End Set
        End Property
        
        Public Property datFechaAlta() As Date
            Get
                Return Me.datFechaAltaField
            End Get
            Set
                Me.datFechaAltaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries two Decimal totals, both defaulting to 0. An empty instance writes 0 for each rather
    ''' than leaving them out, so a receiver cannot distinguish zero from not filled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsDepositosCapturados
        
        Private depositosField As Decimal
        
        Private valesField As Decimal
        
        Public Property depositos() As Decimal
            Get
                Return Me.depositosField
            End Get
            Set
                Me.depositosField = value
            End Set
        End Property
        
        Public Property vales() As Decimal
            Get
                Return Me.valesField
            End Get
            Set
                Me.valesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds thirteen values: ten Integer or Date and three text. intValor is an Integer here,
    ''' whereas amounts in clsValesDelMes are Decimal, so a value such as 12.5 cannot be carried in
    ''' this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsEstacionesVales
        
        Private intEstacionField As Integer
        
        Private intValorField As Integer
        
        ''' <summary>
        ''' dblFolio and dblFactura are Integers despite their prefix. Values outside the Int32
        ''' range, or with a fractional part, fail deserialization.
        ''' </summary>
        Private dblFolioField As Integer
        
        Private datFechaField As Date
        
        Private strRFCField As String
        
        Private strletraFolioField As String
        
        Private dblFacturaField As Integer
        
        ''' <summary>
        ''' intEsConsumo and datFechaConsumo are set independently. An instance may carry a
        ''' consumption date while intEsConsumo is 0, or the reverse, and serializes both as they
        ''' stand.
        ''' </summary>
        Private intEsConsumoField As Integer
        
        Private datFechaConsumoField As Date
        
        ''' <summary>
        ''' intEstatus is an unrestricted Integer; which numbers are meaningful is not encoded
        ''' anywhere in this class.
        ''' </summary>
        Private intEstatusField As Integer
        
        Private datFechaAltaField As Date
        
        ''' <summary>
        ''' intZonaOrigen and intZonaConsumo are separate Integers; nothing compares them, so equal
        ''' or different zones are both accepted.
        ''' </summary>
        Private intZonaOrigenField As Integer
        
        Private intZonaConsumoField As Integer
        
        Public Property intEstacion() As Integer
            Get
                Return Me.intEstacionField
            End Get
            Set
                Me.intEstacionField = value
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
        
        Public Property dblFolio() As Integer
            Get
                Return Me.dblFolioField
            End Get
            Set
                Me.dblFolioField = value
            End Set
        End Property
        
        Public Property datFecha() As Date
            Get
                Return Me.datFechaField
            End Get
            Set
                Me.datFechaField = value
            End Set
        End Property
        
        Public Property strRFC() As String
            Get
                Return Me.strRFCField
            End Get
            Set
                Me.strRFCField = value
            End Set
        End Property
        
        Public Property strletraFolio() As String
            Get
                Return Me.strletraFolioField
            End Get
            Set
                Me.strletraFolioField = value
            End Set
        End Property
        
        Public Property dblFactura() As Integer
            Get
                Return Me.dblFacturaField
            End Get
            Set
                Me.dblFacturaField = value
            End Set
        End Property
        
        Public Property intEsConsumo() As Integer
            Get
                Return Me.intEsConsumoField
            End Get
            Set
                Me.intEsConsumoField = value
            End Set
        End Property
        
        Public Property datFechaConsumo() As Date
            Get
                Return Me.datFechaConsumoField
            End Get
            Set
                Me.datFechaConsumoField = value
            End Set
        End Property
        
        Public Property intEstatus() As Integer
            Get
                Return Me.intEstatusField
            End Get
            Set
                Me.intEstatusField = value
            End Set
        End Property
        
        Public Property datFechaAlta() As Date
            Get
                Return Me.datFechaAltaField
            End Get
            Set
                Me.datFechaAltaField = value
            End Set
        End Property
        
        Public Property intZonaOrigen() As Integer
            Get
                Return Me.intZonaOrigenField
            End Get
            Set
                Me.intZonaOrigenField = value
            End Set
        End Property
        
        Public Property intZonaConsumo() As Integer
            Get
                Return Me.intZonaConsumoField
            End Get
            Set
                Me.intZonaConsumoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds five client values. The property RFC keeps a backing field named rFCField, but only
    ''' the property name RFC becomes the XML element, matched case-sensitively.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsClientesNotas
        
        Private intTipoCteField As Integer
        
        ''' <summary>
        ''' lngCliente is a 32-bit Integer despite its prefix, so client numbers above 2147483647
        ''' cannot be carried.
        ''' </summary>
        Private lngClienteField As Integer
        
        ''' <summary>
        ''' strNombre and RFC may be Nothing, and XmlSerializer then omits their elements rather
        ''' than writing empty strings.
        ''' </summary>
        Private strNombreField As String
        
        Private intEstatusField As Integer
        
        Private rFCField As String
        
        Public Property intTipoCte() As Integer
            Get
                Return Me.intTipoCteField
            End Get
            Set
                Me.intTipoCteField = value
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
        
        Public Property strNombre() As String
            Get
                Return Me.strNombreField
            End Get
            Set
                Me.strNombreField = value
            End Set
        End Property
        
        Public Property intEstatus() As Integer
            Get
                Return Me.intEstatusField
            End Get
            Set
                Me.intEstatusField = value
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
    End Class
    
    ''' <summary>
    ''' Holds two id-and-name pairs, intArea with strNomArea and intDepto with strNomDepto, plus a
    ''' Descripcion. Nothing checks that a name belongs to its id, so mismatched pairs pass through
    ''' unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsSucursalesClientes
        
        Private intAreaField As Integer
        
        Private intDeptoField As Integer
        
        Private strNomAreaField As String
        
        Private strNomDeptoField As String
        
        Private descripcionField As String
        
        Public Property intArea() As Integer
            Get
                Return Me.intAreaField
            End Get
            Set
                Me.intAreaField = value
            End Set
        End Property
        
        Public Property intDepto() As Integer
            Get
                Return Me.intDeptoField
            End Get
            Set
                Me.intDeptoField = value
            End Set
        End Property
        
        Public Property strNomArea() As String
            Get
                Return Me.strNomAreaField
            End Get
            Set
                Me.strNomAreaField = value
            End Set
        End Property
        
        Public Property strNomDepto() As String
            Get
                Return Me.strNomDeptoField
            End Get
            Set
                Me.strNomDeptoField = value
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
    End Class
    
    ''' <summary>
    ''' Holds six values for one record. intSecuencia is not generated or incremented here; callers
    ''' supply it, and duplicates across instances are not detected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsTransaccion
        
        Private intSecuenciaField As Integer
        
        ''' <summary>
        ''' strPie1 and strPie2 are independent text fields with no length limit and no formatting
        ''' applied.
        ''' </summary>
        Private strPie1Field As String
        
        Private strPie2Field As String
        
        Private strClienteField As String
        
        ''' <summary>
        ''' strTarjeta is kept as a String, so leading zeros and separators are preserved exactly as
        ''' given. Nothing masks or checks its content.
        ''' </summary>
        Private strTarjetaField As String
        
        Private datFechaField As Date
        
        Public Property intSecuencia() As Integer
            Get
                Return Me.intSecuenciaField
            End Get
            Set
                Me.intSecuenciaField = value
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
        
        Public Property strCliente() As String
            Get
                Return Me.strClienteField
            End Get
            Set
                Me.strClienteField = value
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
        
        Public Property datFecha() As Date
            Get
                Return Me.datFechaField
            End Get
            Set
                Me.datFechaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds five values. intFoliocorte is an Integer, while the similarly named intFolioCorte in
    ''' clsResumencolectas is a String with different casing. Values moving between the two need a
    ''' conversion, and the XML element names differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsDespachadoresFaltantes
        
        Private intFoliocorteField As Integer
        
        ''' <summary>
        ''' intUsuario is a numeric id and despachador is separate text; nothing links one to the
        ''' other.
        ''' </summary>
        Private intUsuarioField As Integer
        
        Private despachadorField As String
        
        ''' <summary>
        ''' fecha and datfechainicial are both Dates with no ordering enforced, so datfechainicial
        ''' may come after fecha. Both default to DateTime.MinValue when unset.
        ''' </summary>
        Private fechaField As Date
        
        Private datfechainicialField As Date
        
        Public Property intFoliocorte() As Integer
            Get
                Return Me.intFoliocorteField
            End Get
            Set
                Me.intFoliocorteField = value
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
        
        Public Property despachador() As String
            Get
                Return Me.despachadorField
            End Get
            Set
                Me.despachadorField = value
            End Set
        End Property
        
        Public Property fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property datfechainicial() As Date
            Get
                Return Me.datfechainicialField
            End Get
            Set
                Me.datfechainicialField = value
            End Set
        End Property
    End Class
    
End Namespace
