Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio

    ''' <summary>
    ''' Operator row that XmlSerializer fills from the service response. Each public read/write
    ''' property maps to a child element with exactly the property's name, in the namespace set by
    ''' XmlTypeAttribute, and the private field behind it holds the value. Only id is numeric. Every
    ''' other member is text. A text member reads as Nothing when its element is missing but as an
    ''' empty string when the element is present and empty, so a test for "no value" has to check
    ''' both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Operadores

        ''' <summary>
        ''' id is the only non-text field here. A missing id element leaves 0, and text that is not
        ''' a whole number makes the whole response fail to deserialize instead of just this row.
        ''' </summary>
        Private idField As Integer

        ''' <summary>
        ''' nombre, paterno and materno are stored apart and never joined here. Joining them with
        ''' &amp; treats Nothing as an empty string, so a record without materno still joins without
        ''' error but keeps the trailing separator: "A" &amp; " " &amp; "B" &amp; " " &amp; Nothing
        ''' gives "A B ". Trim the result or skip empty parts.
        ''' </summary>
        Private nombreField As String

        Private paternoField As String

        Private maternoField As String

        ''' <summary>
        ''' nomina is text, so leading zeros survive. "0042" and "42" are different values, and
        ''' "0042" = "42" is False. Converting both to Integer would make them equal, so pick one
        ''' form before using nomina as a lookup key.
        ''' </summary>
        Private nominaField As String

        ''' <summary>
        ''' Dates stay as the text the service sent. No parsing or culture conversion happens here,
        ''' so any date arithmetic has to parse the value first.
        ''' </summary>
        Private fecha_ingresoField As String

        ''' <summary>
        ''' Despite the int prefix, intActivo is text. Compare it as a string, and expect Nothing
        ''' rather than 0 when the element is absent.
        ''' </summary>
        Private intActivoField As String

        ''' <summary>
        ''' sueldo is text, so totals of salaries need each value parsed, and an empty or Nothing
        ''' value handled, before adding.
        ''' </summary>
        Private sueldoField As String

        ''' <summary>
        ''' rfc is stored exactly as received, with no length, pattern or case check, and curp below
        ''' is handled the same way. Any trimming, upper-casing or format check has to happen where
        ''' the value is used. Two rows that differ only in case or in surrounding spaces count as
        ''' different values.
        ''' </summary>
        Private rfcField As String

        Private curpField As String

        Private observacionField As String

        ''' <summary>
        ''' intvehiculo and vehiculo arrive as two independent strings. The class does not keep one
        ''' in step with the other, so code that changes one of them has to set the other as well if
        ''' both are read later.
        ''' </summary>
        Private intvehiculoField As String

        Private vehiculoField As String

        Private plantaField As String

        ''' <summary>
        ''' fecha_reporte is text, like fecha_ingreso. Comparing two such strings with &lt; orders
        ''' them character by character. That matches date order only when both share one
        ''' fixed-width, year-first layout. Otherwise a value starting "9/" sorts after one starting
        ''' "10/", because "9" is greater than "1".
        ''' </summary>
        Private fecha_reporteField As String

        ''' <summary>
        ''' The element name comes from the property, id, not from idField, and XmlSerializer
        ''' matches it case-sensitively. An element named Id or ID is ignored as unknown, so the
        ''' property keeps 0 and no error is raised.
        ''' </summary>
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                ' Setters store whatever they are given, with no range, null or format check.
                ' Validation has to happen before the values are used.
                Me.idField = value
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

        Public Property paterno() As String
            Get
                Return Me.paternoField
            End Get
            Set
                Me.paternoField = value
            End Set
        End Property

        Public Property materno() As String
            Get
                Return Me.maternoField
            End Get
            Set
                Me.maternoField = value
            End Set
        End Property

        Public Property nomina() As String
            Get
                Return Me.nominaField
            End Get
            Set
                Me.nominaField = value
            End Set
        End Property

        Public Property fecha_ingreso() As String
            Get
                Return Me.fecha_ingresoField
            End Get
            Set
                Me.fecha_ingresoField = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Compare Binary, which applies unless Option Compare Text is set for the
        ''' file or project, = on strings is case-sensitive, so "S" is not equal to "s". When the
        ''' casing the service sends is not fixed, normalise the case or use String.Equals with
        ''' StringComparison.OrdinalIgnoreCase.
        ''' </summary>
        Public Property intActivo() As String
            Get
                Return Me.intActivoField
            End Get
            Set
                Me.intActivoField = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal.Parse reads sueldo with the current culture. "1,500" becomes 1500 where the
        ''' comma groups thousands, but 1.5 where the comma is the decimal separator. Passing
        ''' CultureInfo.InvariantCulture makes the reading independent of the machine's settings.
        ''' Decimal.TryParse returns False instead of throwing on empty or Nothing values.
        ''' </summary>
        Public Property sueldo() As String
            Get
                Return Me.sueldoField
            End Get
            Set
                Me.sueldoField = value
            End Set
        End Property

        Public Property rfc() As String
            Get
                Return Me.rfcField
            End Get
            Set
                Me.rfcField = value
            End Set
        End Property

        Public Property curp() As String
            Get
                Return Me.curpField
            End Get
            Set
                Me.curpField = value
            End Set
        End Property

        ''' <summary>
        ''' observacion is free text with no length limit in this class. XmlSerializer escapes
        ''' &amp;, &lt; and &gt; when writing and unescapes them when reading, so the property holds
        ''' the plain characters. Any encoding needed for display is up to the code that shows the
        ''' value.
        ''' </summary>
        Public Property observacion() As String
            Get
                Return Me.observacionField
            End Get
            Set
                Me.observacionField = value
            End Set
        End Property

        Public Property intvehiculo() As String
            Get
                Return Me.intvehiculoField
            End Get
            Set
                Me.intvehiculoField = value
            End Set
        End Property

        Public Property vehiculo() As String
            Get
                Return Me.vehiculoField
            End Get
            Set
                Me.vehiculoField = value
            End Set
        End Property

        ''' <summary>
        ''' planta is text, so grouping or filtering by it treats "A" and "A " as different keys.
        ''' Trim both sides before comparing when the values come from different sources.
        ''' </summary>
        Public Property planta() As String
            Get
                Return Me.plantaField
            End Get
            Set
                Me.plantaField = value
            End Set
        End Property

        Public Property fecha_reporte() As String
            Get
                Return Me.fecha_reporteField
            End Get
            Set
                Me.fecha_reporteField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Tyre history row. Only precio and meses are numeric, and a missing one reads as 0; km,
    ''' profundidad and both dates are kept as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class HistoricoLlanta

        ''' <summary>
        ''' descripcion and vehiculo are text and read as Nothing when absent. Joining them for a
        ''' caption with &amp; works even when one is Nothing, but calling a method such as Trim
        ''' directly on a missing value throws NullReferenceException.
        ''' </summary>
        Private descripcionField As String

        Private vehiculoField As String

        ''' <summary>
        ''' posicion is text, so sorting rows by it puts "10" before "2". Sort on a parsed number,
        ''' or pad every value to a fixed width, when the positions are numeric.
        ''' </summary>
        Private posicionField As String

        ''' <summary>
        ''' A distance between two km readings needs both parsed first. CDbl("12000") - CDbl("9500")
        ''' gives 2500, while comparing the strings directly says "9500" is greater than "12000".
        ''' </summary>
        Private kmField As String

        ''' <summary>
        ''' If profundidad is parsed, the same culture rule applies as for other numeric text.
        ''' Double.Parse("7.5") gives 7.5 under a culture that uses "." as the decimal separator,
        ''' but 75 under one that uses "." to group thousands.
        ''' </summary>
        Private profundidadField As String

        ''' <summary>
        ''' fecha_alta and fecha_baja are both text, and either can be Nothing or empty. A duration
        ''' between them needs both checked first. DateTime.Parse throws ArgumentNullException on
        ''' Nothing and FormatException on empty text, while DateTime.TryParse returns False in both
        ''' cases.
        ''' </summary>
        Private fecha_altaField As String

        Private fecha_bajaField As String

        ''' <summary>
        ''' precio is a binary Double, so adding amounts can leave a residue. For example, 0.1 + 0.2
        ''' gives 0.30000000000000004. Round before displaying or comparing for equality.
        ''' </summary>
        Private precioField As Double

        ''' <summary>
        ''' A missing meses element reads as 0. Dividing precio by it then gives Infinity (e.g. 1200
        ''' / 0.0), or NaN when precio is also 0, rather than raising an exception.
        ''' </summary>
        Private mesesField As Double

        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property

        Public Property vehiculo() As String
            Get
                Return Me.vehiculoField
            End Get
            Set
                Me.vehiculoField = value
            End Set
        End Property

        Public Property posicion() As String
            Get
                Return Me.posicionField
            End Get
            Set
                Me.posicionField = value
            End Set
        End Property

        Public Property km() As String
            Get
                Return Me.kmField
            End Get
            Set
                Me.kmField = value
            End Set
        End Property

        Public Property profundidad() As String
            Get
                Return Me.profundidadField
            End Get
            Set
                Me.profundidadField = value
            End Set
        End Property

        Public Property fecha_alta() As String
            Get
                Return Me.fecha_altaField
            End Get
            Set
                Me.fecha_altaField = value
            End Set
        End Property

        Public Property fecha_baja() As String
            Get
                Return Me.fecha_bajaField
            End Get
            Set
                Me.fecha_bajaField = value
            End Set
        End Property

        ''' <summary>
        ''' As a Double, precio accepts the XML special values INF, -INF and NaN, so a response can
        ''' deliver a non-finite price without failing to deserialize. Check Double.IsNaN and
        ''' Double.IsInfinity before adding it to a total, because a single NaN turns the whole sum
        ''' into NaN.
        ''' </summary>
        Public Property precio() As Double
            Get
                Return Me.precioField
            End Get
            Set
                Me.precioField = value
            End Set
        End Property

        ''' <summary>
        ''' meses keeps fractions such as 7.5. Math.Round on a Double rounds half to even by
        ''' default, so 2.5 rounds to 2 and 3.5 rounds to 4. Pass MidpointRounding.AwayFromZero when
        ''' a half should always round up.
        ''' </summary>
        Public Property meses() As Double
            Get
                Return Me.mesesField
            End Get
            Set
                Me.mesesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Fuel catalogue entry keyed by intCombustible. activo is text, not a Boolean, so test it
    ''' against the exact string the service uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Combustibles

        ''' <summary>
        ''' intCombustible is the key of the entry. A missing element leaves 0, so an entry without
        ''' its key collides with a real key of 0 in any dictionary or lookup built on this
        ''' property.
        ''' </summary>
        Private intCombustibleField As Integer

        Private strDescripcionField As String

        Private activoField As String

        Private strDescripcionPemexField As String

        ''' <summary>
        ''' dblieps and dblprecio are Doubles, and a missing element reads as 0, which is
        ''' indistinguishable from a real zero rate or price.
        ''' </summary>
        Private dbliepsField As Double

        ''' <summary>
        ''' dblprecio and dblieps are stored separately, and nothing here combines them. Adding two
        ''' Doubles can leave a residue: 1.1 + 2.2 gives 3.3000000000000003. Round to the needed
        ''' number of decimals before showing or comparing a combined amount.
        ''' </summary>
        Private dblprecioField As Double

        Public Property intCombustible() As Integer
            Get
                Return Me.intCombustibleField
            End Get
            Set
                Me.intCombustibleField = value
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

        Public Property activo() As String
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property

        Public Property strDescripcionPemex() As String
            Get
                Return Me.strDescripcionPemexField
            End Get
            Set
                Me.strDescripcionPemexField = value
            End Set
        End Property

        Public Property dblieps() As Double
            Get
                Return Me.dbliepsField
            End Get
            Set
                Me.dbliepsField = value
            End Set
        End Property

        Public Property dblprecio() As Double
            Get
                Return Me.dblprecioField
            End Get
            Set
                Me.dblprecioField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same element names as ReporteListadoCobranza, but the types differ. lngCliente and
    ''' strTipoCyC are Integer here and String there, and Monto is Double here and Decimal there.
    ''' Values cannot be copied between the two without converting each one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ReporteListadoCobranza_Mes

        ''' <summary>
        ''' dblfactura is an Integer despite its prefix. A fractional or non-numeric invoice value
        ''' in the response makes deserialization throw.
        ''' </summary>
        Private dblfacturaField As Integer

        Private lfField As String

        Private documentoField As String

        ''' <summary>
        ''' lngCliente is Integer here. A client number above 2,147,483,647, or one containing any
        ''' non-digit character, makes the whole response fail to deserialize. Leading zeros are
        ''' accepted and dropped, so "007" in the XML reads as 7.
        ''' </summary>
        Private lngClienteField As Integer

        Private clienteField As String

        ''' <summary>
        ''' Fecha and FechaMovto are two separate text dates. Nothing orders or relates them, and
        ''' this monthly row is the only class that carries FechaMovto.
        ''' </summary>
        Private fechaField As String

        Private fechaMovtoField As String

        ''' <summary>
        ''' Summing Monto over many rows accumulates Double error. Converting each value with CDec
        ''' before adding keeps the running total in Decimal, where 0.1 + 0.2 is exactly 0.3.
        ''' </summary>
        Private montoField As Double

        ''' <summary>
        ''' strTipoCyC is an Integer here despite its prefix, and a String in
        ''' ReporteListadoCobranza.
        ''' </summary>
        Private strTipoCyCField As Integer

        Private tipoField As String

        ''' <summary>
        ''' intBanco reads as 0 when its element is missing, while Banco reads as Nothing. The class
        ''' does not tie the number to the name, so a row can carry one without the other.
        ''' </summary>
        Private intBancoField As Integer

        Private bancoField As String

        ''' <summary>
        ''' Cheque is text, so a number with leading zeros keeps them. An empty element gives an
        ''' empty string, while a missing one gives Nothing.
        ''' </summary>
        Private chequeField As String

        ''' <summary>
        ''' dblTotal is stored as received and is not recomputed from Monto. ReporteListadoCobranza
        ''' has neither dblTotal nor FechaMovto, so copying a monthly row into that class loses both
        ''' values.
        ''' </summary>
        Private dblTotalField As Double

        Public Property dblfactura() As Integer
            Get
                Return Me.dblfacturaField
            End Get
            Set
                Me.dblfacturaField = value
            End Set
        End Property

        ''' <summary>
        ''' The XML element is named after the property, "LF", not after the field lfField, and the
        ''' match is case-sensitive.
        ''' </summary>
        Public Property LF() As String
            Get
                Return Me.lfField
            End Get
            Set
                Me.lfField = value
            End Set
        End Property

        Public Property Documento() As String
            Get
                Return Me.documentoField
            End Get
            Set
                Me.documentoField = value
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

        Public Property Cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
            End Set
        End Property

        Public Property Fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property

        Public Property FechaMovto() As String
            Get
                Return Me.fechaMovtoField
            End Get
            Set
                Me.fechaMovtoField = value
            End Set
        End Property

        Public Property Monto() As Double
            Get
                Return Me.montoField
            End Get
            Set
                Me.montoField = value
            End Set
        End Property

        ''' <summary>
        ''' Because strTipoCyC is Integer here, a non-numeric code in the XML makes the whole
        ''' response fail to deserialize. ReporteListadoCobranza accepts any text under the same
        ''' element name.
        ''' </summary>
        Public Property strTipoCyC() As Integer
            Get
                Return Me.strTipoCyCField
            End Get
            Set
                Me.strTipoCyCField = value
            End Set
        End Property

        Public Property Tipo() As String
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property

        Public Property intBanco() As Integer
            Get
                Return Me.intBancoField
            End Get
            Set
                Me.intBancoField = value
            End Set
        End Property

        Public Property Banco() As String
            Get
                Return Me.bancoField
            End Get
            Set
                Me.bancoField = value
            End Set
        End Property

        Public Property Cheque() As String
            Get
                Return Me.chequeField
            End Get
            Set
                Me.chequeField = value
            End Set
        End Property

        Public Property dblTotal() As Double
            Get
                Return Me.dblTotalField
            End Get
            Set
                Me.dblTotalField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Collection list row with the same element names as the monthly row, plus Tipo_Pago and
    ''' without FechaMovto or dblTotal. lngCliente and strTipoCyC are text here, so "007" keeps its
    ''' leading zeros, while the monthly row's Integer reads the same element as 7. Monto is
    ''' Decimal, and dblfactura is Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ReporteListadoCobranza

        ''' <summary>
        ''' dblfactura reads as 0 when its element is missing, so a row with invoice number 0 cannot
        ''' be told apart from a row that has no invoice number.
        ''' </summary>
        Private dblfacturaField As Integer

        Private lfField As String

        Private documentoField As String

        ''' <summary>
        ''' lngCliente is text in this class but an Integer in the monthly and VAT rows. Use a
        ''' conversion when matching clients across them.
        ''' </summary>
        Private lngClienteField As String

        Private clienteField As String

        Private fechaField As String

        ''' <summary>
        ''' Monto is a Decimal here, exact in base ten. Combining it with the Double amounts of
        ''' other rows needs an explicit conversion, and turning a Decimal into a Double can drop
        ''' digits beyond about 15 significant ones.
        ''' </summary>
        Private montoField As Decimal

        ''' <summary>
        ''' strTipoCyC is text here, so matching it against the monthly row's Integer needs a
        ''' conversion. Integer.TryParse turns "07" into 7, which then equals the Integer 7 there.
        ''' </summary>
        Private strTipoCyCField As String

        Private tipoField As String

        Private intBancoField As Integer

        Private bancoField As String

        Private chequeField As String

        ''' <summary>
        ''' Tipo_Pago binds to the element "Tipo_Pago", with a capital T and P. No other row class
        ''' in this namespace declares it.
        ''' </summary>
        Private tipo_PagoField As String

        Public Property dblfactura() As Integer
            Get
                Return Me.dblfacturaField
            End Get
            Set
                Me.dblfacturaField = value
            End Set
        End Property

        Public Property LF() As String
            Get
                Return Me.lfField
            End Get
            Set
                Me.lfField = value
            End Set
        End Property

        Public Property Documento() As String
            Get
                Return Me.documentoField
            End Get
            Set
                Me.documentoField = value
            End Set
        End Property

        Public Property lngCliente() As String
            Get
                Return Me.lngClienteField
            End Get
            Set
                Me.lngClienteField = value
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

        Public Property Fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal has no infinity or NaN, so text such as INF, or a value with a thousands
        ''' separator, in the Monto element makes the whole response fail to deserialize.
        ''' XmlSerializer reads Decimal with invariant formatting, so "1500.50" means the same on
        ''' every machine.
        ''' </summary>
        Public Property Monto() As Decimal
            Get
                Return Me.montoField
            End Get
            Set
                Me.montoField = value
            End Set
        End Property

        Public Property strTipoCyC() As String
            Get
                Return Me.strTipoCyCField
            End Get
            Set
                Me.strTipoCyCField = value
            End Set
        End Property

        Public Property Tipo() As String
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property

        Public Property intBanco() As Integer
            Get
                Return Me.intBancoField
            End Get
            Set
                Me.intBancoField = value
            End Set
        End Property

        Public Property Banco() As String
            Get
                Return Me.bancoField
            End Get
            Set
                Me.bancoField = value
            End Set
        End Property

        Public Property Cheque() As String
            Get
                Return Me.chequeField
            End Get
            Set
                Me.chequeField = value
            End Set
        End Property

        Public Property Tipo_Pago() As String
            Get
                Return Me.tipo_PagoField
            End Get
            Set
                Me.tipo_PagoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' dblfactura is a String in this class, unlike the Integer of the same name in the collection
    ''' and VAT rows. Joining these rows to those needs a conversion on one side, and a text
    ''' comparison treats "0100" and "100" as different invoices.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class RptIEPS

        ''' <summary>
        ''' The element is "strletrafolio", lower-case after str, while FacturaNotaCredito uses
        ''' "strLetrafolio" and LetraFolios uses "letrafolio". Names match case-sensitively, so
        ''' these are three separate properties, and values have to be copied between them by hand.
        ''' </summary>
        Private strletrafolioField As String

        Private dblfacturaField As String

        ''' <summary>
        ''' dblprecioU is a Double and reads as 0 when absent. Its product with another Double keeps
        ''' binary error, for example 1.1 * 3 gives 3.3000000000000003, so round the result before
        ''' display.
        ''' </summary>
        Private dblprecioUField As Double

        Private fechaFacturaField As String

        Private fechaPagoField As String

        ''' <summary>
        ''' mesfactura and mespago are text. Numbers sorted as text come out as "1", "10", "11",
        ''' "12", "2", so parse them before ordering rows by these columns.
        ''' </summary>
        Private mesfacturaField As String

        Private mespagoField As String

        ''' <summary>
        ''' intproducto is an Integer and reads as 0 when absent, so when rows are grouped on it,
        ''' rows without a product land in the same group as product 0.
        ''' </summary>
        Private intproductoField As Integer

        ''' <summary>
        ''' Litres are split into a diesel column and a magna column, each a Double. The class does
        ''' not tie them to ieps, dbliepsdiesel or dbliepsmagna.
        ''' </summary>
        Private litrosDieselField As Double

        ''' <summary>
        ''' Adding LitrosDiesel and LitrosMagna never fails on a missing element, because each reads
        ''' as 0. A row with both at 0 cannot be told from one that carried no litre data.
        ''' </summary>
        Private litrosMagnaField As Double

        ''' <summary>
        ''' dblsubtotal is stored as sent. Nothing here derives it from dblprecioU or from the litre
        ''' columns.
        ''' </summary>
        Private dblsubtotalField As Double

        ''' <summary>
        ''' Nothing checks ieps against dbliepsdiesel + dbliepsmagna. Code that compares them should
        ''' allow a tolerance, since Double sums are inexact: 0.7 + 0.1 gives 0.7999999999999999,
        ''' not 0.8.
        ''' </summary>
        Private iepsField As Double

        Private dbliepsdieselField As Double

        Private dbliepsmagnaField As Double

        ''' <summary>
        ''' intestatus defaults to 0 when the element is absent, so a missing status and a status
        ''' sent as 0 look the same.
        ''' </summary>
        Private intestatusField As Integer

        Public Property strletrafolio() As String
            Get
                Return Me.strletrafolioField
            End Get
            Set
                Me.strletrafolioField = value
            End Set
        End Property

        Public Property dblfactura() As String
            Get
                Return Me.dblfacturaField
            End Get
            Set
                Me.dblfacturaField = value
            End Set
        End Property

        Public Property dblprecioU() As Double
            Get
                Return Me.dblprecioUField
            End Get
            Set
                Me.dblprecioUField = value
            End Set
        End Property

        ''' <summary>
        ''' The element is "FechaFactura", with a capital F, unlike "fechaPago" below. Changing the
        ''' case of either property name would stop that value binding.
        ''' </summary>
        Public Property FechaFactura() As String
            Get
                Return Me.fechaFacturaField
            End Get
            Set
                Me.fechaFacturaField = value
            End Set
        End Property

        Public Property fechaPago() As String
            Get
                Return Me.fechaPagoField
            End Get
            Set
                Me.fechaPagoField = value
            End Set
        End Property

        Public Property mesfactura() As String
            Get
                Return Me.mesfacturaField
            End Get
            Set
                Me.mesfacturaField = value
            End Set
        End Property

        Public Property mespago() As String
            Get
                Return Me.mespagoField
            End Get
            Set
                Me.mespagoField = value
            End Set
        End Property

        Public Property intproducto() As Integer
            Get
                Return Me.intproductoField
            End Get
            Set
                Me.intproductoField = value
            End Set
        End Property

        Public Property LitrosDiesel() As Double
            Get
                Return Me.litrosDieselField
            End Get
            Set
                Me.litrosDieselField = value
            End Set
        End Property

        Public Property LitrosMagna() As Double
            Get
                Return Me.litrosMagnaField
            End Get
            Set
                Me.litrosMagnaField = value
            End Set
        End Property

        Public Property dblsubtotal() As Double
            Get
                Return Me.dblsubtotalField
            End Get
            Set
                Me.dblsubtotalField = value
            End Set
        End Property

        Public Property ieps() As Double
            Get
                Return Me.iepsField
            End Get
            Set
                Me.iepsField = value
            End Set
        End Property

        Public Property dbliepsdiesel() As Double
            Get
                Return Me.dbliepsdieselField
            End Get
            Set
                Me.dbliepsdieselField = value
            End Set
        End Property

        Public Property dbliepsmagna() As Double
            Get
                Return Me.dbliepsmagnaField
            End Get
            Set
                Me.dbliepsmagnaField = value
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
    End Class

    ''' <summary>
    ''' All amounts are received as Double and stored as given. Nothing in this class keeps DifIVA
    ''' equal to any difference of the other fields, so recomputing it in the tool may not match the
    ''' value the service sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ReporteIVACobrado

        ''' <summary>
        ''' dblfactura is Integer here, as in ReporteListadoCobranza. A value over 2,147,483,647, or
        ''' with a fractional part, makes the whole response fail to deserialize.
        ''' </summary>
        Private dblfacturaField As Integer

        Private lfField As String

        Private documentoField As String

        Private lngClienteField As Integer

        Private clienteField As String

        Private fechaField As String

        ''' <summary>
        ''' Monto, IvaCobrado, TotalFact and IvaFact are independent Doubles. A missing one reads as
        ''' 0, which cannot be told from a real zero.
        ''' </summary>
        Private montoField As Double

        Private ivaCobradoField As Double

        Private totalFactField As Double

        Private ivaFactField As Double

        ''' <summary>
        ''' Test DifIVA for zero with a tolerance, such as Math.Abs(DifIVA) &lt; 0.005, rather than
        ''' with =, because Double subtraction is inexact: 0.3 - 0.1 gives 0.19999999999999998.
        ''' </summary>
        Private difIVAField As Double

        ''' <summary>
        ''' MontoFlete and RetencionFlete read as 0 when absent, so a row without these elements
        ''' adds 0 to any total of them instead of raising an error.
        ''' </summary>
        Private montoFleteField As Double

        Private retencionFleteField As Double

        Public Property dblfactura() As Integer
            Get
                Return Me.dblfacturaField
            End Get
            Set
                Me.dblfacturaField = value
            End Set
        End Property

        Public Property LF() As String
            Get
                Return Me.lfField
            End Get
            Set
                Me.lfField = value
            End Set
        End Property

        Public Property Documento() As String
            Get
                Return Me.documentoField
            End Get
            Set
                Me.documentoField = value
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

        Public Property Cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
            End Set
        End Property

        Public Property Fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property

        Public Property Monto() As Double
            Get
                Return Me.montoField
            End Get
            Set
                Me.montoField = value
            End Set
        End Property

        Public Property IvaCobrado() As Double
            Get
                Return Me.ivaCobradoField
            End Get
            Set
                Me.ivaCobradoField = value
            End Set
        End Property

        Public Property TotalFact() As Double
            Get
                Return Me.totalFactField
            End Get
            Set
                Me.totalFactField = value
            End Set
        End Property

        Public Property IvaFact() As Double
            Get
                Return Me.ivaFactField
            End Get
            Set
                Me.ivaFactField = value
            End Set
        End Property

        Public Property DifIVA() As Double
            Get
                Return Me.difIVAField
            End Get
            Set
                Me.difIVAField = value
            End Set
        End Property

        Public Property MontoFlete() As Double
            Get
                Return Me.montoFleteField
            End Get
            Set
                Me.montoFleteField = value
            End Set
        End Property

        Public Property RetencionFlete() As Double
            Get
                Return Me.retencionFleteField
            End Get
            Set
                Me.retencionFleteField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Every field is a String, including KM, PROF, MESES_VIDA and COSTO_MENSUAL. A grid or list
    ''' sorted on them sorts as text, so "100000" comes before "20000". Parse them before sorting,
    ''' comparing or adding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ReporteLlantas

        ''' <summary>
        ''' Fields such as nOLLANTAField only lower the first letter of the property name. The
        ''' upper-case property names, NOLLANTA and the rest, are the element names, so renaming a
        ''' field has no effect on the XML. NOLLANTA is text and keeps leading zeros.
        ''' </summary>
        Private nOLLANTAField As String

        Private mARCAField As String

        Private mODELOField As String

        Private mEDIDAField As String

        Private sERIEField As String

        Private kmField As String

        Private pROFField As String

        ''' <summary>
        ''' ESTATUS is text. An equality test under the default Option Compare Binary is
        ''' case-sensitive and does not trim, so compare against the exact string the service sends.
        ''' </summary>
        Private eSTATUSField As String

        Private vEHICULOField As String

        ''' <summary>
        ''' FECHA_REPORTE is text as well, so filtering by a date range needs each value parsed. A
        ''' value that fails to parse has to be skipped or reported by the caller.
        ''' </summary>
        Private fECHA_REPORTEField As String

        Private mESES_VIDAField As String

        ''' <summary>
        ''' COSTO_MENSUAL is not computed from MESES_VIDA or from any other field here. Parsing it
        ''' with Decimal.TryParse and an explicit culture keeps "1,200.50" from reading as a
        ''' different amount on machines with other number settings.
        ''' </summary>
        Private cOSTO_MENSUALField As String

        Public Property NOLLANTA() As String
            Get
                Return Me.nOLLANTAField
            End Get
            Set
                Me.nOLLANTAField = value
            End Set
        End Property

        Public Property MARCA() As String
            Get
                Return Me.mARCAField
            End Get
            Set
                Me.mARCAField = value
            End Set
        End Property

        Public Property MODELO() As String
            Get
                Return Me.mODELOField
            End Get
            Set
                Me.mODELOField = value
            End Set
        End Property

        Public Property MEDIDA() As String
            Get
                Return Me.mEDIDAField
            End Get
            Set
                Me.mEDIDAField = value
            End Set
        End Property

        Public Property SERIE() As String
            Get
                Return Me.sERIEField
            End Get
            Set
                Me.sERIEField = value
            End Set
        End Property

        Public Property KM() As String
            Get
                Return Me.kmField
            End Get
            Set
                Me.kmField = value
            End Set
        End Property

        Public Property PROF() As String
            Get
                Return Me.pROFField
            End Get
            Set
                Me.pROFField = value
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

        Public Property VEHICULO() As String
            Get
                Return Me.vEHICULOField
            End Get
            Set
                Me.vEHICULOField = value
            End Set
        End Property

        Public Property FECHA_REPORTE() As String
            Get
                Return Me.fECHA_REPORTEField
            End Get
            Set
                Me.fECHA_REPORTEField = value
            End Set
        End Property

        Public Property MESES_VIDA() As String
            Get
                Return Me.mESES_VIDAField
            End Get
            Set
                Me.mESES_VIDAField = value
            End Set
        End Property

        Public Property COSTO_MENSUAL() As String
            Get
                Return Me.cOSTO_MENSUALField
            End Get
            Set
                Me.cOSTO_MENSUALField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Fecha is a Date, written and read as xs:dateTime. A missing element leaves Date.MinValue (1
    ''' January 0001), which a filter on a date range should exclude.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Pedidos_Programados

        ''' <summary>
        ''' Fecha carries a time of day as well as a date. Two entries on the same day compare
        ''' unequal when their times differ, so group or match them by Fecha.Date.
        ''' </summary>
        Private fechaField As Date

        ''' <summary>
        ''' A running total of NoPedidos kept in an Integer throws OverflowException past
        ''' 2,147,483,647, because VB checks integer overflow unless the project turns that check
        ''' off.
        ''' </summary>
        Private noPedidosField As Integer

        ''' <summary>
        ''' Litros is a Decimal, so daily totals add up exactly. NoPedidos defaults to 0 when
        ''' absent.
        ''' </summary>
        Private litrosField As Decimal

        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property

        Public Property NoPedidos() As Integer
            Get
                Return Me.noPedidosField
            End Get
            Set
                Me.noPedidosField = value
            End Set
        End Property

        ''' <summary>
        ''' Litros divided by NoPedidos gives a Decimal. A NoPedidos of 0, including one from a
        ''' missing element, raises DivideByZeroException instead of the Infinity a Double division
        ''' would give.
        ''' </summary>
        Public Property Litros() As Decimal
            Get
                Return Me.litrosField
            End Get
            Set
                Me.litrosField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' NODIAS is an Integer but SALDO is text. Summing balances across days needs each SALDO
    ''' parsed, with empty values handled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class AntiguedadXDia

        ''' <summary>
        ''' NODIAS is an Integer, so ordering rows by it is numeric and puts 30 before 120. Ordering
        ''' by a text column puts "120" before "30".
        ''' </summary>
        Private nODIASField As Integer

        Private dIAField As String

        ''' <summary>
        ''' Decimal.TryParse returns False instead of throwing for an empty or Nothing SALDO. A sum
        ''' can then skip those rows or count them as 0, as the caller decides.
        ''' </summary>
        Private sALDOField As String

        Public Property NODIAS() As Integer
            Get
                Return Me.nODIASField
            End Get
            Set
                Me.nODIASField = value
            End Set
        End Property

        Public Property DIA() As String
            Get
                Return Me.dIAField
            End Get
            Set
                Me.dIAField = value
            End Set
        End Property

        Public Property SALDO() As String
            Get
                Return Me.sALDOField
            End Get
            Set
                Me.sALDOField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The money columns TOTAL_FACTURA to SALDO_TOTAL are Decimal, but CREDITO_AUTORIZADO,
    ''' POR_VENCER, VENCIDAS and DIAS are text. Checking a balance against the authorized credit
    ''' means parsing that text first, and a missing or non-numeric value has to be handled by the
    ''' caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Antiguedad

        ''' <summary>
        ''' NO_CLIENTE is text, while lngCliente is an Integer in the monthly and VAT rows. Matching
        ''' "007" here with 7 there needs the text converted first. Comparing as text would need the
        ''' Integer formatted with the same padding.
        ''' </summary>
        Private nO_CLIENTEField As String

        Private nOMBRE_CLIENTEField As String

        ''' <summary>
        ''' FACTURAS is text, so any arithmetic on it needs a parse first, with the same empty-value
        ''' and culture cases as the other numeric text.
        ''' </summary>
        Private fACTURASField As String

        Private cREDITO_AUTORIZADOField As String

        ''' <summary>
        ''' XmlSerializer reads the Decimal columns with invariant, schema-defined formatting.
        ''' "1234.50" is accepted on any machine, while "1,234.50" contains a separator that
        ''' xs:decimal does not allow, and the whole response fails to deserialize. A missing
        ''' element reads as 0.
        ''' </summary>
        Private tOTAL_FACTURAField As Decimal

        Private mONTO_SALDADOField As Decimal

        Private sALDO_FACTURASField As Decimal

        Private sALDO_REMISIONESField As Decimal

        ''' <summary>
        ''' Nothing here makes SALDO_TOTAL equal SALDO_FACTURAS + SALDO_REMISIONES. Because all
        ''' three are Decimal, a check of that sum is exact: 1500.00 + 250.50 is 1750.50 with no
        ''' residue, so = works.
        ''' </summary>
        Private sALDO_TOTALField As Decimal

        ''' <summary>
        ''' POR_VENCER and VENCIDAS are text, unlike the Decimal balance columns beside them. Using
        ''' them in arithmetic needs each parsed, because + between two Strings concatenates them:
        ''' "100" + "50" gives "10050".
        ''' </summary>
        Private pOR_VENCERField As String

        Private vENCIDASField As String

        Private fECHA_FACTURAField As String

        Private fECHA_VENCIMIENTOField As String

        ''' <summary>
        ''' DIAS is text. With Option Strict Off, a test such as DIAS &gt; 30 converts the string to
        ''' a number at run time and throws InvalidCastException when the text is not numeric.
        ''' Integer.TryParse avoids that.
        ''' </summary>
        Private dIASField As String

        Private sUCURSAL_DALLAVIOField As String

        ''' <summary>
        ''' FECHA_CONSULTA is a Date, while FECHA_FACTURA and FECHA_VENCIMIENTO are strings. Only
        ''' this one can be compared directly with other dates.
        ''' </summary>
        Private fECHA_CONSULTAField As Date

        ''' <summary>
        ''' TIPO_CLIENTE and AREA are text, so grouping or filtering on them is exact and
        ''' case-sensitive, as with the other text keys.
        ''' </summary>
        Private tIPO_CLIENTEField As String

        Private aREAField As String

        Public Property NO_CLIENTE() As String
            Get
                Return Me.nO_CLIENTEField
            End Get
            Set
                Me.nO_CLIENTEField = value
            End Set
        End Property

        Public Property NOMBRE_CLIENTE() As String
            Get
                Return Me.nOMBRE_CLIENTEField
            End Get
            Set
                Me.nOMBRE_CLIENTEField = value
            End Set
        End Property

        Public Property FACTURAS() As String
            Get
                Return Me.fACTURASField
            End Get
            Set
                Me.fACTURASField = value
            End Set
        End Property

        Public Property CREDITO_AUTORIZADO() As String
            Get
                Return Me.cREDITO_AUTORIZADOField
            End Get
            Set
                Me.cREDITO_AUTORIZADOField = value
            End Set
        End Property

        Public Property TOTAL_FACTURA() As Decimal
            Get
                Return Me.tOTAL_FACTURAField
            End Get
            Set
                Me.tOTAL_FACTURAField = value
            End Set
        End Property

        Public Property MONTO_SALDADO() As Decimal
            Get
                Return Me.mONTO_SALDADOField
            End Get
            Set
                Me.mONTO_SALDADOField = value
            End Set
        End Property

        Public Property SALDO_FACTURAS() As Decimal
            Get
                Return Me.sALDO_FACTURASField
            End Get
            Set
                Me.sALDO_FACTURASField = value
            End Set
        End Property

        Public Property SALDO_REMISIONES() As Decimal
            Get
                Return Me.sALDO_REMISIONESField
            End Get
            Set
                Me.sALDO_REMISIONESField = value
            End Set
        End Property

        Public Property SALDO_TOTAL() As Decimal
            Get
                Return Me.sALDO_TOTALField
            End Get
            Set
                Me.sALDO_TOTALField = value
            End Set
        End Property

        Public Property POR_VENCER() As String
            Get
                Return Me.pOR_VENCERField
            End Get
            Set
                Me.pOR_VENCERField = value
            End Set
        End Property

        Public Property VENCIDAS() As String
            Get
                Return Me.vENCIDASField
            End Get
            Set
                Me.vENCIDASField = value
            End Set
        End Property

        Public Property FECHA_FACTURA() As String
            Get
                Return Me.fECHA_FACTURAField
            End Get
            Set
                Me.fECHA_FACTURAField = value
            End Set
        End Property

        Public Property FECHA_VENCIMIENTO() As String
            Get
                Return Me.fECHA_VENCIMIENTOField
            End Get
            Set
                Me.fECHA_VENCIMIENTOField = value
            End Set
        End Property

        Public Property DIAS() As String
            Get
                Return Me.dIASField
            End Get
            Set
                Me.dIASField = value
            End Set
        End Property

        Public Property SUCURSAL_DALLAVIO() As String
            Get
                Return Me.sUCURSAL_DALLAVIOField
            End Get
            Set
                Me.sUCURSAL_DALLAVIOField = value
            End Set
        End Property

        ''' <summary>
        ''' FECHA_CONSULTA reads as Date.MinValue when its element is missing, so a check such as
        ''' FECHA_CONSULTA = Date.MinValue tells an absent date from a real one.
        ''' </summary>
        Public Property FECHA_CONSULTA() As Date
            Get
                Return Me.fECHA_CONSULTAField
            End Get
            Set
                Me.fECHA_CONSULTAField = value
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

        Public Property AREA() As String
            Get
                Return Me.aREAField
            End Get
            Set
                Me.aREAField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' min_odometro is a String while max_odometro is a Decimal. A distance between them needs
    ''' min_odometro parsed first. rendimiento arrives as a value and is not derived from the
    ''' odometer or litre fields here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ReporteAutoconsumos

        ''' <summary>
        ''' fecha is text here, unlike the Date in Pedidos_Programados, so filtering rows by date
        ''' needs each value parsed.
        ''' </summary>
        Private fechaField As String

        Private unidadField As String

        Private descripcionField As String

        Private pipaField As String

        Private tanqueField As String

        Private operadorField As String

        ''' <summary>
        ''' A distance computed as max_odometro - CDec(min_odometro) gives 5400 for 125400 and
        ''' "120000". CDec throws InvalidCastException on empty text, so check min_odometro before
        ''' converting.
        ''' </summary>
        Private min_odometroField As String

        ''' <summary>
        ''' A missing max_odometro reads as 0, and the same subtraction then goes negative: 0 -
        ''' 120000 = -120000. Reject negative distances before using them.
        ''' </summary>
        Private max_odometroField As Decimal

        ''' <summary>
        ''' odometro is a third reading, held as text like min_odometro. Nothing here relates it to
        ''' min_odometro or max_odometro.
        ''' </summary>
        Private odometroField As String

        ''' <summary>
        ''' litros, Precio and total are text, and total is not computed here. If the product is
        ''' checked, Decimal keeps it exact and adds the scales: CDec("40.5") * CDec("21.80") gives
        ''' 882.900.
        ''' </summary>
        Private litrosField As String

        Private precioField As String

        Private totalField As String

        ''' <summary>
        ''' rendimiento reads as 0 when absent, the same as a real zero. Dividing by it raises
        ''' DivideByZeroException, because Decimal has no Infinity.
        ''' </summary>
        Private rendimientoField As Decimal

        Public Property fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property

        Public Property unidad() As String
            Get
                Return Me.unidadField
            End Get
            Set
                Me.unidadField = value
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

        Public Property pipa() As String
            Get
                Return Me.pipaField
            End Get
            Set
                Me.pipaField = value
            End Set
        End Property

        Public Property tanque() As String
            Get
                Return Me.tanqueField
            End Get
            Set
                Me.tanqueField = value
            End Set
        End Property

        Public Property operador() As String
            Get
                Return Me.operadorField
            End Get
            Set
                Me.operadorField = value
            End Set
        End Property

        Public Property min_odometro() As String
            Get
                Return Me.min_odometroField
            End Get
            Set
                Me.min_odometroField = value
            End Set
        End Property

        Public Property max_odometro() As Decimal
            Get
                Return Me.max_odometroField
            End Get
            Set
                Me.max_odometroField = value
            End Set
        End Property

        Public Property odometro() As String
            Get
                Return Me.odometroField
            End Get
            Set
                Me.odometroField = value
            End Set
        End Property

        Public Property litros() As String
            Get
                Return Me.litrosField
            End Get
            Set
                Me.litrosField = value
            End Set
        End Property

        ''' <summary>
        ''' The property is Precio, capitalized unlike its neighbours, so the element name is
        ''' "Precio". Renaming it to match the others would stop the value binding.
        ''' </summary>
        Public Property Precio() As String
            Get
                Return Me.precioField
            End Get
            Set
                Me.precioField = value
            End Set
        End Property

        Public Property total() As String
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property

        Public Property rendimiento() As Decimal
            Get
                Return Me.rendimientoField
            End Get
            Set
                Me.rendimientoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Chart point with label and amount both as text. monto has to be parsed before it can be
    ''' plotted, and a value that fails to parse must be handled by the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Reportes_graficos

        ''' <summary>
        ''' Two points with the same texto stay as separate rows, so a chart keyed on texto has to
        ''' merge or reject duplicates.
        ''' </summary>
        Private textoField As String

        Private montoField As String

        Public Property texto() As String
            Get
                Return Me.textoField
            End Get
            Set
                Me.textoField = value
            End Set
        End Property

        Public Property monto() As String
            Get
                Return Me.montoField
            End Get
            Set
                Me.montoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Unit of measure with an Integer id. intActivo is text, as in Operadores.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Unidades

        ''' <summary>
        ''' id reads as 0 when absent, so a lookup of units by id should not treat a match on 0 as a
        ''' found unit.
        ''' </summary>
        Private idField As Integer

        Private descripcionField As String

        Private intActivoField As String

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
    End Class

    ''' <summary>
    ''' Row holding a Double invoice number and total, a folio string and a Date. XmlSerializer
    ''' reads the Doubles with invariant formatting and accepts exponent notation, so "1.5E3" in the
    ''' XML reads as 1500.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class FacturaNotaCredito

        ''' <summary>
        ''' dblFactura is a Double here, while other rows carry the invoice number as Integer or
        ''' String. A Double holds whole numbers exactly only up to 2^53 (9,007,199,254,740,992),
        ''' and comparing it with an Integer invoice number converts the Integer first.
        ''' </summary>
        Private dblFacturaField As Double

        ''' <summary>
        ''' dblTotal is a Double, so the usual rounding care applies. 2.675 stored as a Double is
        ''' slightly below 2.675, so Math.Round(2.675, 2) gives 2.67.
        ''' </summary>
        Private dblTotalField As Double

        ''' <summary>
        ''' The strLetrafolio element has a capital L, unlike strletrafolio in RptIEPS, so neither
        ''' class binds to the other's element.
        ''' </summary>
        Private strLetrafolioField As String

        ''' <summary>
        ''' datFecha is read and written as xs:dateTime, so it carries a time part. Compare
        ''' datFecha.Date when only the day matters.
        ''' </summary>
        Private datFechaField As Date

        Public Property dblFactura() As Double
            Get
                Return Me.dblFacturaField
            End Get
            Set
                Me.dblFacturaField = value
            End Set
        End Property

        Public Property dblTotal() As Double
            Get
                Return Me.dblTotalField
            End Get
            Set
                Me.dblTotalField = value
            End Set
        End Property

        Public Property strLetrafolio() As String
            Get
                Return Me.strLetrafolioField
            End Get
            Set
                Me.strLetrafolioField = value
            End Set
        End Property

        ''' <summary>
        ''' datFecha is a Date, and it reads as Date.MinValue when the element is absent.
        ''' </summary>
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
    ''' Wrapper with a single element, letrafolio. Other records name the same kind of value
    ''' strLetrafolio, so the element names differ and the property names cannot be unified.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class LetraFolios

        ''' <summary>
        ''' letrafolio reads as Nothing when absent and as an empty string when empty. A list built
        ''' from these rows can hold both, so filter out both before using the values.
        ''' </summary>
        Private letrafolioField As String

        Public Property letrafolio() As String
            Get
                Return Me.letrafolioField
            End Get
            Set
                Me.letrafolioField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The element names are the upper-case ID and DESCRIPCION, unlike the lower-case id and
    ''' descripcion used in the other catalogues.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class clsTurnosEntrega

        ''' <summary>
        ''' The field is idField while the property is ID. Only the property name sets the element,
        ''' so renaming the field leaves the XML unchanged, though it changes what runtime
        ''' serialization under SerializableAttribute writes.
        ''' </summary>
        Private idField As Integer

        Private dESCRIPCIONField As String

        ''' <summary>
        ''' ID reads as 0 when its element is missing, so an entry with no ID collides with a real
        ''' ID of 0 in any lookup keyed on it.
        ''' </summary>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        Public Property DESCRIPCION() As String
            Get
                Return Me.dESCRIPCIONField
            End Get
            Set
                Me.dESCRIPCIONField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Product catalogue entry. precio, ieps, ieps_acreditable and dblIVA are Double, while
    ''' impuesto_ambiental and factor_merma are Decimal. A calculation that mixes them needs
    ''' explicit conversions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Productos

        ''' <summary>
        ''' id is the Integer key of the product. A missing element leaves 0, and non-numeric text
        ''' makes the whole response fail to deserialize.
        ''' </summary>
        Private idField As Integer

        Private descripcionField As String

        ''' <summary>
        ''' intunidad is the numeric unit key, and nombre_unidad is its text alongside it. Nothing
        ''' here keeps the two consistent.
        ''' </summary>
        Private intunidadField As Integer

        ''' <summary>
        ''' VB widens Decimal to Double in a mixed expression, so precio * factor_merma compiles
        ''' without a cast. The result is a Double, though, and loses Decimal's exactness; apply
        ''' CDec to precio first to keep the result Decimal.
        ''' </summary>
        Private precioField As Double

        Private iepsField As Double

        Private ieps_acreditableField As Double

        ''' <summary>
        ''' activo is text, as in Combustibles, and an equality test on it is exact and
        ''' case-sensitive under Option Compare Binary.
        ''' </summary>
        Private activoField As String

        Private nombre_unidadField As String

        ''' <summary>
        ''' dblIVA is a Double, and nothing here applies it to precio. A product of the two keeps
        ''' binary error, so round it to the needed decimals before display.
        ''' </summary>
        Private dblIVAField As Double

        ''' <summary>
        ''' original is an Integer that defaults to 0 when the element is absent.
        ''' </summary>
        Private originalField As Integer

        ''' <summary>
        ''' impuesto_ambiental and factor_merma are Decimal. XmlSerializer reads them with invariant
        ''' formatting, and a missing element reads as 0.
        ''' </summary>
        Private impuesto_ambientalField As Decimal

        Private factor_mermaField As Decimal

        ''' <summary>
        ''' intArea reads as 0 when absent, so rows without an area fall together with area 0 when
        ''' grouped on it.
        ''' </summary>
        Private intAreaField As Integer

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

        Public Property intunidad() As Integer
            Get
                Return Me.intunidadField
            End Get
            Set
                Me.intunidadField = value
            End Set
        End Property

        Public Property precio() As Double
            Get
                Return Me.precioField
            End Get
            Set
                Me.precioField = value
            End Set
        End Property

        Public Property ieps() As Double
            Get
                Return Me.iepsField
            End Get
            Set
                Me.iepsField = value
            End Set
        End Property

        Public Property ieps_acreditable() As Double
            Get
                Return Me.ieps_acreditableField
            End Get
            Set
                Me.ieps_acreditableField = value
            End Set
        End Property

        Public Property activo() As String
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property

        Public Property nombre_unidad() As String
            Get
                Return Me.nombre_unidadField
            End Get
            Set
                Me.nombre_unidadField = value
            End Set
        End Property

        Public Property dblIVA() As Double
            Get
                Return Me.dblIVAField
            End Get
            Set
                Me.dblIVAField = value
            End Set
        End Property

        Public Property original() As Integer
            Get
                Return Me.originalField
            End Get
            Set
                Me.originalField = value
            End Set
        End Property

        Public Property impuesto_ambiental() As Decimal
            Get
                Return Me.impuesto_ambientalField
            End Get
            Set
                Me.impuesto_ambientalField = value
            End Set
        End Property

        Public Property factor_merma() As Decimal
            Get
                Return Me.factor_mermaField
            End Get
            Set
                Me.factor_mermaField = value
            End Set
        End Property

        ''' <summary>
        ''' intArea is Integer, so a value past 2,147,483,647 or a non-numeric one makes the whole
        ''' response fail to deserialize, not just this product.
        ''' </summary>
        Public Property intArea() As Integer
            Get
                Return Me.intAreaField
            End Get
            Set
                Me.intAreaField = value
            End Set
        End Property
    End Class

End Namespace
