' Declares fourteen plain data classes that hold records in the shape XmlSerializer reads and
' writes. Each class keeps only private fields, each exposed through a public read/write property,
' with no logic, validation or shared state. No class adds XmlElement attributes, so each public
' property name becomes the element name inside the XML type namespace set by XmlTypeAttribute,
' and renaming a property changes the XML it matches. SerializableAttribute also allows formatters
' that work on fields to store the private field names. No class calls another, so callers only
' need to set properties before sending or read them after deserializing.
Namespace wsDallavio
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
         System.SerializableAttribute(), _
         System.Diagnostics.DebuggerStepThroughAttribute(), _
         System.ComponentModel.DesignerCategoryAttribute("code"), _
         System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
         Partial Public Class ListadoFacturas
        Inherits Object

        ''' <summary>
        ''' Holds one row of an invoice listing as flat values. Nothing is computed or checked here,
        ''' so each value is exactly what the XML or the caller supplied. Integer fields default to
        ''' 0 and String fields to Nothing. XmlSerializer writes no element for a Nothing String
        ''' that is not marked nullable, so after a round trip an unset String and a missing element
        ''' look the same.
        ''' </summary>
        Private intempresaField As Integer

        Private strempresaField As String

        ''' <summary>
        ''' Typed as Date, so XmlSerializer writes and reads it as xs:dateTime text. Text that is
        ''' not a valid date makes deserialization of the whole object throw
        ''' InvalidOperationException. If never set, it stays at midnight on 1 January of year 1,
        ''' and that value is still written out.
        ''' </summary>
        Private fechaField As Date

        Private inttipoconsumoField As Integer

        Private strtipoconsumoField As String

        Private strletrafolioField As String

        ''' <summary>
        ''' Stored as Integer, so it holds only whole numbers from -2,147,483,648 to 2,147,483,647.
        ''' Incoming text such as 1234.5, or a number beyond that range, makes deserialization fail
        ''' instead of being rounded or clipped.
        ''' </summary>
        Private dblfacturaField As Integer

        Private clienteField As String

        ''' <summary>
        ''' subtotal, montoiva, total and saldopendiente are Strings, so the serializer copies their
        ''' text unchanged and never checks that it is a number. Arithmetic on them must parse
        ''' first. The same text can parse differently, or not at all, under a culture whose decimal
        ''' and group separators are swapped.
        ''' </summary>
        Private subtotalField As String

        Private montoivaField As String

        Private totalField As String

        Private saldopendienteField As String

        Private estatusField As String

        ''' <summary>
        ''' Tipo, intempresa, inttipoconsumo and intarea are Integers, so a missing element leaves
        ''' 0, which cannot be told apart from a real 0 sent by the other side.
        ''' </summary>
        Private tipoField As Integer

        Private nombreAreaField As String

        Private intareaField As Integer

        ''' <summary>
        ''' The property name, not the field name, is what appears in the XML. This value is
        ''' therefore read from and written to an element named intempresa, and renaming the
        ''' property would stop it binding to existing XML.
        ''' </summary>
        Public Property intempresa() As Integer
            Get
                Return Me.intempresaField
            End Get
            Set(value As Integer)
                ' Each setter only stores the value. It raises no change notification and does no
                ' validation, so bound views do not refresh on their own, and out-of-range numbers
                ' are kept as given.
                Me.intempresaField = value
            End Set
        End Property

        Public Property strempresa() As String
            Get
                Return Me.strempresaField
            End Get
            Set(value As String)
                Me.strempresaField = value
            End Set
        End Property

        Public Property fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set(value As Date)
                Me.fechaField = value
            End Set
        End Property

        Public Property inttipoconsumo() As Integer
            Get
                Return Me.inttipoconsumoField
            End Get
            Set(value As Integer)
                Me.inttipoconsumoField = value
            End Set
        End Property

        Public Property strtipoconsumo() As String
            Get
                Return Me.strtipoconsumoField
            End Get
            Set(value As String)
                Me.strtipoconsumoField = value
            End Set
        End Property

        Public Property strletrafolio() As String
            Get
                Return Me.strletrafolioField
            End Get
            Set(value As String)
                Me.strletrafolioField = value
            End Set
        End Property

        Public Property dblfactura() As Integer
            Get
                Return Me.dblfacturaField
            End Get
            Set(value As Integer)
                Me.dblfacturaField = value
            End Set
        End Property

        Public Property cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set(value As String)
                Me.clienteField = value
            End Set
        End Property

        Public Property subtotal() As String
            Get
                Return Me.subtotalField
            End Get
            Set(value As String)
                Me.subtotalField = value
            End Set
        End Property

        Public Property montoiva() As String
            Get
                Return Me.montoivaField
            End Get
            Set(value As String)
                Me.montoivaField = value
            End Set
        End Property

        Public Property total() As String
            Get
                Return Me.totalField
            End Get
            Set(value As String)
                Me.totalField = value
            End Set
        End Property

        Public Property saldopendiente() As String
            Get
                Return Me.saldopendienteField
            End Get
            Set(value As String)
                Me.saldopendienteField = value
            End Set
        End Property

        Public Property estatus() As String
            Get
                Return Me.estatusField
            End Get
            Set(value As String)
                Me.estatusField = value
            End Set
        End Property

        ''' <summary>
        ''' XML names are case-sensitive. Changing the capital letter of Tipo or NombreArea to lower
        ''' case would make them bind to a different element, and the existing data would read as
        ''' defaults.
        ''' </summary>
        Public Property Tipo() As Integer
            Get
                Return Me.tipoField
            End Get
            Set(value As Integer)
                Me.tipoField = value
            End Set
        End Property

        Public Property NombreArea() As String
            Get
                Return Me.nombreAreaField
            End Get
            Set(value As String)
                Me.nombreAreaField = value
            End Set
        End Property

        Public Property intarea() As Integer
            Get
                Return Me.intareaField
            End Get
            Set(value As Integer)
                Me.intareaField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
         System.SerializableAttribute(), _
         System.Diagnostics.DebuggerStepThroughAttribute(), _
         System.ComponentModel.DesignerCategoryAttribute("code"), _
         System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
         Partial Public Class Remision
        Inherits Object

        ''' <summary>
        ''' Holds one delivery-note record in which every value, including dates, quantities and the
        ''' identifier, is a String. The serializer therefore accepts any text for them and never
        ''' fails on format, and consumers must parse before sorting or adding. Compared as strings,
        ''' "9" sorts after "10", so ordering by idRemision or Litros without converting gives text
        ''' order.
        ''' </summary>
        Private idRemisionField As String

        ''' <summary>
        ''' The date is kept both as a whole FechaRegistro text and as separate Dia, Mes and Anio
        ''' texts. Nothing here keeps these in step: setting FechaRegistro leaves the three parts
        ''' unchanged, and the reverse holds too.
        ''' </summary>
        Private fechaRegistroField As String

        Private diaField As String

        Private mesField As String

        Private anioField As String

        ''' <summary>
        ''' FechaEntrega is plain text rather than Date, so no date format is enforced. A value that
        ''' a Date field would reject still round-trips here unchanged.
        ''' </summary>
        Private fechaEntregaField As String

        Private clienteField As String

        Private dallavioField As String

        ''' <summary>
        ''' Litros is text, not a number. Summing deliveries requires parsing each value, and text
        ''' that does not parse has to be handled by the caller, because it was accepted without
        ''' complaint on deserialization.
        ''' </summary>
        Private litrosField As String

        Private productoField As String

        Private unidadField As String

        Private sellosField As String

        Private operadorField As String

        Private telefonoDallavioField As String

        Private direccionField As String

        ''' <summary>
        ''' Element names follow these property names exactly, for example idRemision with a
        ''' lower-case first letter but FechaRegistro with an upper-case one. The backing fields'
        ''' spelling has no effect on the XML.
        ''' </summary>
        Public Property idRemision() As String
            Get
                Return Me.idRemisionField
            End Get
            Set(value As String)
                Me.idRemisionField = value
            End Set
        End Property

        Public Property FechaRegistro() As String
            Get
                Return Me.fechaRegistroField
            End Get
            Set(value As String)
                Me.fechaRegistroField = value
            End Set
        End Property

        Public Property Dia() As String
            Get
                Return Me.diaField
            End Get
            Set(value As String)
                Me.diaField = value
            End Set
        End Property

        Public Property Mes() As String
            Get
                Return Me.mesField
            End Get
            Set(value As String)
                Me.mesField = value
            End Set
        End Property

        Public Property Anio() As String
            Get
                Return Me.anioField
            End Get
            Set(value As String)
                Me.anioField = value
            End Set
        End Property

        Public Property FechaEntrega() As String
            Get
                Return Me.fechaEntregaField
            End Get
            Set(value As String)
                Me.fechaEntregaField = value
            End Set
        End Property

        Public Property Cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set(value As String)
                Me.clienteField = value
            End Set
        End Property

        Public Property Dallavio() As String
            Get
                Return Me.dallavioField
            End Get
            Set(value As String)
                Me.dallavioField = value
            End Set
        End Property

        Public Property Litros() As String
            Get
                Return Me.litrosField
            End Get
            Set(value As String)
                Me.litrosField = value
            End Set
        End Property

        Public Property Producto() As String
            Get
                Return Me.productoField
            End Get
            Set(value As String)
                Me.productoField = value
            End Set
        End Property

        Public Property Unidad() As String
            Get
                Return Me.unidadField
            End Get
            Set(value As String)
                Me.unidadField = value
            End Set
        End Property

        Public Property Sellos() As String
            Get
                Return Me.sellosField
            End Get
            Set(value As String)
                Me.sellosField = value
            End Set
        End Property

        Public Property Operador() As String
            Get
                Return Me.operadorField
            End Get
            Set(value As String)
                Me.operadorField = value
            End Set
        End Property

        Public Property TelefonoDallavio() As String
            Get
                Return Me.telefonoDallavioField
            End Get
            Set(value As String)
                Me.telefonoDallavioField = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set(value As String)
                Me.direccionField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class qry_Rpt_Ventas
        Inherits Object

        ''' <summary>
        ''' Holds one row of a sales summary: identifying text (MES, PLANTA, RFC, CLIENTE) alongside
        ''' six Decimal liter figures. AÑO and DIA are Integers while MES is a String, so the month
        ''' arrives as whatever text the source sends and is never range-checked, whereas a
        ''' non-numeric year or day fails deserialization.
        ''' </summary>
        Private aÑOField As Integer

        Private mESField As String

        Private dIAField As Integer

        Private pLANTAField As String

        Private rFCField As String

        Private cLIENTEField As String

        ''' <summary>
        ''' The six LITROS values are Decimal, so they keep exact base-10 fractions: adding 0.1 ten
        ''' times gives exactly 1.0. No property here derives one of these figures from another.
        ''' Each stores what it is given, so they agree with each other only if the sender made them
        ''' agree.
        ''' </summary>
        Private lITROS_DEL_MES_PASADOField As Decimal

        Private lITROS_X_DIA_MES_PASADOField As Decimal

        Private lITROS_PROYECTADOS_MES_PASADOField As Decimal

        Private lITROS_AL_DIAField As Decimal

        Private lITROS_X_DIAField As Decimal

        Private lITROS_PROYECTADOSField As Decimal

        Private dallaVioField As String

        ''' <summary>
        ''' The element name is AÑO, including the Ñ, because the property name is used as written.
        ''' XML permits the character, but an element spelled with a plain N would not bind and AÑO
        ''' would stay at 0.
        ''' </summary>
        Public Property AÑO() As Integer
            Get
                Return Me.aÑOField
            End Get
            Set(value As Integer)
                Me.aÑOField = value
            End Set
        End Property

        ''' <summary>
        ''' MES is text here even though AÑO and DIA are numbers, so code building a date from the
        ''' three must convert MES itself and decide what to do when it does not parse.
        ''' </summary>
        Public Property MES() As String
            Get
                Return Me.mESField
            End Get
            Set(value As String)
                Me.mESField = value
            End Set
        End Property

        Public Property DIA() As Integer
            Get
                Return Me.dIAField
            End Get
            Set(value As Integer)
                Me.dIAField = value
            End Set
        End Property

        Public Property PLANTA() As String
            Get
                Return Me.pLANTAField
            End Get
            Set(value As String)
                Me.pLANTAField = value
            End Set
        End Property

        Public Property RFC() As String
            Get
                Return Me.rFCField
            End Get
            Set(value As String)
                Me.rFCField = value
            End Set
        End Property

        Public Property CLIENTE() As String
            Get
                Return Me.cLIENTEField
            End Get
            Set(value As String)
                Me.cLIENTEField = value
            End Set
        End Property

        Public Property LITROS_DEL_MES_PASADO() As Decimal
            Get
                Return Me.lITROS_DEL_MES_PASADOField
            End Get
            Set(value As Decimal)
                Me.lITROS_DEL_MES_PASADOField = value
            End Set
        End Property

        Public Property LITROS_X_DIA_MES_PASADO() As Decimal
            Get
                Return Me.lITROS_X_DIA_MES_PASADOField
            End Get
            Set(value As Decimal)
                Me.lITROS_X_DIA_MES_PASADOField = value
            End Set
        End Property

        Public Property LITROS_PROYECTADOS_MES_PASADO() As Decimal
            Get
                Return Me.lITROS_PROYECTADOS_MES_PASADOField
            End Get
            Set(value As Decimal)
                Me.lITROS_PROYECTADOS_MES_PASADOField = value
            End Set
        End Property

        Public Property LITROS_AL_DIA() As Decimal
            Get
                Return Me.lITROS_AL_DIAField
            End Get
            Set(value As Decimal)
                Me.lITROS_AL_DIAField = value
            End Set
        End Property

        Public Property LITROS_X_DIA() As Decimal
            Get
                Return Me.lITROS_X_DIAField
            End Get
            Set(value As Decimal)
                Me.lITROS_X_DIAField = value
            End Set
        End Property

        Public Property LITROS_PROYECTADOS() As Decimal
            Get
                Return Me.lITROS_PROYECTADOSField
            End Get
            Set(value As Decimal)
                Me.lITROS_PROYECTADOSField = value
            End Set
        End Property

        ''' <summary>
        ''' The property's all-capital spelling, not the mixed case of its backing field, sets the
        ''' element name.
        ''' </summary>
        Public Property DALLAVIO() As String
            Get
                Return Me.dallaVioField
            End Get
            Set(value As String)
                Me.dallaVioField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class ReporteVentasXProducto
        Inherits Object

        ''' <summary>
        ''' Holds one line of a per-product sales report with every amount as Decimal. The product
        ''' key intproducto is a String, so it accepts any text, while the final Integer key rejects
        ''' non-numeric text during deserialization.
        ''' </summary>
        Private intproductoField As String

        Private productoField As String

        Private precioIEPSField As Decimal

        Private litrosField As Decimal

        ''' <summary>
        ''' Subtotal, TotalIeps, dblMontoIVA and dblTotal are stored independently, and no property
        ''' adds them up. For example, a Subtotal of 100.00 with dblMontoIVA of 16.00 leaves
        ''' dblTotal at whatever was set, and 0 if it was never set.
        ''' </summary>
        Private subtotalField As Decimal

        Private totalIepsField As Decimal

        Private dblMontoIVAField As Decimal

        Private dblTotalField As Decimal

        Private tipoFacturaField As String

        Private tipoClienteField As String

        Private sucursalDallavioField As String

        Private fecha_ReporteField As String

        Private intDallavioField As Integer

        Public Property intproducto() As String
            Get
                Return Me.intproductoField
            End Get
            Set(value As String)
                Me.intproductoField = value
            End Set
        End Property

        Public Property producto() As String
            Get
                Return Me.productoField
            End Get
            Set(value As String)
                Me.productoField = value
            End Set
        End Property

        ''' <summary>
        ''' precioIEPS and Litros are kept separately from the amounts. Multiplying them is not
        ''' guaranteed to reproduce Subtotal or TotalIeps, since nothing here ties the values
        ''' together.
        ''' </summary>
        Public Property precioIEPS() As Decimal
            Get
                Return Me.precioIEPSField
            End Get
            Set(value As Decimal)
                Me.precioIEPSField = value
            End Set
        End Property

        Public Property Litros() As Decimal
            Get
                Return Me.litrosField
            End Get
            Set(value As Decimal)
                Me.litrosField = value
            End Set
        End Property

        Public Property Subtotal() As Decimal
            Get
                Return Me.subtotalField
            End Get
            Set(value As Decimal)
                Me.subtotalField = value
            End Set
        End Property

        Public Property TotalIeps() As Decimal
            Get
                Return Me.totalIepsField
            End Get
            Set(value As Decimal)
                Me.totalIepsField = value
            End Set
        End Property

        Public Property dblMontoIVA() As Decimal
            Get
                Return Me.dblMontoIVAField
            End Get
            Set(value As Decimal)
                Me.dblMontoIVAField = value
            End Set
        End Property

        Public Property dblTotal() As Decimal
            Get
                Return Me.dblTotalField
            End Get
            Set(value As Decimal)
                Me.dblTotalField = value
            End Set
        End Property

        Public Property TipoFactura() As String
            Get
                Return Me.tipoFacturaField
            End Get
            Set(value As String)
                Me.tipoFacturaField = value
            End Set
        End Property

        Public Property TipoCliente() As String
            Get
                Return Me.tipoClienteField
            End Get
            Set(value As String)
                Me.tipoClienteField = value
            End Set
        End Property

        ''' <summary>
        ''' TipoFactura, TipoCliente and the branch text are free Strings, so filtering on them
        ''' depends on the exact text and case the sender used.
        ''' </summary>
        Public Property SucursalDallavio() As String
            Get
                Return Me.sucursalDallavioField
            End Get
            Set(value As String)
                Me.sucursalDallavioField = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Reporte is text, not Date, so its format is whatever the sender used, and sorting
        ''' it as a string is correct only if that format puts the year first.
        ''' </summary>
        Public Property Fecha_Reporte() As String
            Get
                Return Me.fecha_ReporteField
            End Get
            Set(value As String)
                Me.fecha_ReporteField = value
            End Set
        End Property

        Public Property intDallavio() As Integer
            Get
                Return Me.intDallavioField
            End Get
            Set(value As Integer)
                Me.intDallavioField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class ReporteVentasXLitro
        Inherits Object

        ''' <summary>
        ''' Holds one line of a per-liter sales listing in which every value is a String, including
        ''' cantidad, precio and totalCIVA. The serializer never validates them as numbers, so a
        ''' consumer that multiplies cantidad by precio must parse both first and must handle text
        ''' that does not parse.
        ''' </summary>
        Private facturaField As String

        Private fechaField As String

        Private clienteField As String

        Private productoField As String

        Private cantidadField As String

        Private precioField As String

        Private totalCIVAField As String

        Private tipoFacField As String

        Public Property factura() As String
            Get
                Return Me.facturaField
            End Get
            Set(value As String)
                Me.facturaField = value
            End Set
        End Property

        ''' <summary>
        ''' fecha is a String here while the invoice listing above uses a Date for the same kind of
        ''' value. Code moving data between the two classes must convert explicitly and handle text
        ''' that is not a valid date.
        ''' </summary>
        Public Property fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set(value As String)
                Me.fechaField = value
            End Set
        End Property

        Public Property cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set(value As String)
                Me.clienteField = value
            End Set
        End Property

        Public Property producto() As String
            Get
                Return Me.productoField
            End Get
            Set(value As String)
                Me.productoField = value
            End Set
        End Property

        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set(value As String)
                Me.cantidadField = value
            End Set
        End Property

        Public Property precio() As String
            Get
                Return Me.precioField
            End Get
            Set(value As String)
                Me.precioField = value
            End Set
        End Property

        ''' <summary>
        ''' totalCIVA is not derived from cantidad and precio. It holds only the text it was given.
        ''' </summary>
        Public Property totalCIVA() As String
            Get
                Return Me.totalCIVAField
            End Get
            Set(value As String)
                Me.totalCIVAField = value
            End Set
        End Property

        ''' <summary>
        ''' The element is named TipoFac with a capital T, following the property rather than the
        ''' lower-case field.
        ''' </summary>
        Public Property TipoFac() As String
            Get
                Return Me.tipoFacField
            End Get
            Set(value As String)
                Me.tipoFacField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class ComprasPemex
        Inherits Object

        ''' <summary>
        ''' Holds one purchase record with all ten values as Strings. volumen is therefore never
        ''' checked as a number, and fechafactura and fecha_reporte carry dates as free text.
        ''' Nothing in this class links numeroremision or numerofactura to records in the other
        ''' classes.
        ''' </summary>
        Private numeroremisionField As String

        Private numerofacturaField As String

        Private fechafacturaField As String

        Private volumenField As String

        Private choferField As String

        Private claveField As String

        Private fecha_reporteField As String

        Private vehiculoField As String

        Private siicField As String

        Private productoField As String

        Public Property numeroremision() As String
            Get
                Return Me.numeroremisionField
            End Get
            Set(value As String)
                Me.numeroremisionField = value
            End Set
        End Property

        Public Property numerofactura() As String
            Get
                Return Me.numerofacturaField
            End Get
            Set(value As String)
                Me.numerofacturaField = value
            End Set
        End Property

        Public Property fechafactura() As String
            Get
                Return Me.fechafacturaField
            End Get
            Set(value As String)
                Me.fechafacturaField = value
            End Set
        End Property

        ''' <summary>
        ''' Because volumen is text, totals over many purchases need parsing per row, and a value
        ''' such as "1,200" may read as 1200 or 1.2 depending on the culture used to parse it.
        ''' </summary>
        Public Property volumen() As String
            Get
                Return Me.volumenField
            End Get
            Set(value As String)
                Me.volumenField = value
            End Set
        End Property

        Public Property chofer() As String
            Get
                Return Me.choferField
            End Get
            Set(value As String)
                Me.choferField = value
            End Set
        End Property

        Public Property clave() As String
            Get
                Return Me.claveField
            End Get
            Set(value As String)
                Me.claveField = value
            End Set
        End Property

        Public Property fecha_reporte() As String
            Get
                Return Me.fecha_reporteField
            End Get
            Set(value As String)
                Me.fecha_reporteField = value
            End Set
        End Property

        ''' <summary>
        ''' vehiculo, chofer, clave and siic are stored as plain text. Any matching against the
        ''' vehicle records' Integer keys requires a conversion the caller must make.
        ''' </summary>
        Public Property vehiculo() As String
            Get
                Return Me.vehiculoField
            End Get
            Set(value As String)
                Me.vehiculoField = value
            End Set
        End Property

        Public Property siic() As String
            Get
                Return Me.siicField
            End Get
            Set(value As String)
                Me.siicField = value
            End Set
        End Property

        Public Property producto() As String
            Get
                Return Me.productoField
            End Get
            Set(value As String)
                Me.productoField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Salidas
        Inherits Object

        ''' <summary>
        ''' Holds one outgoing movement with many paired values: an Integer key next to its String
        ''' name (intOperador with nombre_operador, intcliente with nombre_cliente, intVehiculo with
        ''' nombre_vehiculo, and so on). Each member of a pair is set separately, and nothing here
        ''' keeps a key and its name in agreement, so changing one without the other leaves them
        ''' contradicting.
        ''' </summary>
        Private intSalidaField As Integer

        Private intDallavioField As Integer

        Private intOperadorField As Integer

        Private nombre_operadorField As String

        Private intMecanicoField As Integer

        Private nombre_mecanicoField As String

        Private intCombustibleField As Integer

        Private nombre_combustibleField As String

        Private intclienteField As Integer

        Private nombre_clienteField As String

        ''' <summary>
        ''' litros and the four rate values dblieps, dblprecio, dblIVA and dblRetencionflete are
        ''' Double, while the two peso totals are Decimal. Combining them needs an explicit
        ''' conversion, and Double arithmetic rounds in binary, so 0.1 + 0.2 gives
        ''' 0.30000000000000004 rather than 0.3.
        ''' </summary>
        Private litrosField As Double

        ''' <summary>
        ''' fecha_remision, fecha_entrega and fecha_alta are Dates that must parse as xs:dateTime,
        ''' whereas fecha_reporte is free text. A bad value in any Date element fails the whole
        ''' record, but bad text in fecha_reporte does not.
        ''' </summary>
        Private fecha_remisionField As Date

        Private fecha_entregaField As Date

        ''' <summary>
        ''' lectura_dispensario and odometro are Integers, so they hold whole readings only. A
        ''' reading with a fractional part, or one above 2,147,483,647, makes deserialization throw.
        ''' </summary>
        Private lectura_dispensarioField As Integer

        Private odometroField As Integer

        Private intTipoSalidaField As Integer

        Private nombre_salidaField As String

        Private intVehiculoField As Integer

        Private nombre_vehiculoField As String

        Private estatusField As String

        Private intestatusremisionField As Integer

        Private fecha_reporteField As String

        Private inttipoRemisionField As Integer

        Private nombre_remisionField As String

        Private strsellosField As String

        Private strdireccionField As String

        ''' <summary>
        ''' dblfactura is an Integer and strletrafolio its separate text part. The two are stored
        ''' independently, the same as in the invoice listing above.
        ''' </summary>
        Private dblfacturaField As Integer

        Private strletrafolioField As String

        Private nombre_tanquedestinoField As String

        Private inttanque_destinoField As Integer

        Private dbliepsField As Double

        Private dblprecioField As Double

        Private dblIVAField As Double

        Private dblRetencionfleteField As Double

        ''' <summary>
        ''' dblTotalPesosRemision and dblTotalPesosFacturados are independent Decimals. Any
        ''' difference between them is not computed here, and neither is recalculated from litros or
        ''' the rates.
        ''' </summary>
        Private dblTotalPesosRemisionField As Decimal

        Private dblTotalPesosFacturadosField As Decimal

        Private intTADField As Integer

        Private strTADField As String

        Private intPedidoField As Integer

        Private fecha_altaField As Date

        Public Property intSalida() As Integer
            Get
                Return Me.intSalidaField
            End Get
            Set(value As Integer)
                Me.intSalidaField = value
            End Set
        End Property

        Public Property intDallavio() As Integer
            Get
                Return Me.intDallavioField
            End Get
            Set(value As Integer)
                Me.intDallavioField = value
            End Set
        End Property

        Public Property intOperador() As Integer
            Get
                Return Me.intOperadorField
            End Get
            Set(value As Integer)
                Me.intOperadorField = value
            End Set
        End Property

        Public Property nombre_operador() As String
            Get
                Return Me.nombre_operadorField
            End Get
            Set(value As String)
                Me.nombre_operadorField = value
            End Set
        End Property

        Public Property intMecanico() As Integer
            Get
                Return Me.intMecanicoField
            End Get
            Set(value As Integer)
                Me.intMecanicoField = value
            End Set
        End Property

        Public Property nombre_mecanico() As String
            Get
                Return Me.nombre_mecanicoField
            End Get
            Set(value As String)
                Me.nombre_mecanicoField = value
            End Set
        End Property

        Public Property intCombustible() As Integer
            Get
                Return Me.intCombustibleField
            End Get
            Set(value As Integer)
                Me.intCombustibleField = value
            End Set
        End Property

        Public Property nombre_combustible() As String
            Get
                Return Me.nombre_combustibleField
            End Get
            Set(value As String)
                Me.nombre_combustibleField = value
            End Set
        End Property

        Public Property intcliente() As Integer
            Get
                Return Me.intclienteField
            End Get
            Set(value As Integer)
                Me.intclienteField = value
            End Set
        End Property

        Public Property nombre_cliente() As String
            Get
                Return Me.nombre_clienteField
            End Get
            Set(value As String)
                Me.nombre_clienteField = value
            End Set
        End Property

        ''' <summary>
        ''' Because litros is Double, a value parsed from text like "0.1" is stored as the nearest
        ''' binary fraction. Rounding should happen at display or when converting to Decimal, not by
        ''' comparing for exact equality.
        ''' </summary>
        Public Property litros() As Double
            Get
                Return Me.litrosField
            End Get
            Set(value As Double)
                Me.litrosField = value
            End Set
        End Property

        Public Property fecha_remision() As Date
            Get
                Return Me.fecha_remisionField
            End Get
            Set(value As Date)
                Me.fecha_remisionField = value
            End Set
        End Property

        Public Property fecha_entrega() As Date
            Get
                Return Me.fecha_entregaField
            End Get
            Set(value As Date)
                Me.fecha_entregaField = value
            End Set
        End Property

        Public Property lectura_dispensario() As Integer
            Get
                Return Me.lectura_dispensarioField
            End Get
            Set(value As Integer)
                Me.lectura_dispensarioField = value
            End Set
        End Property

        Public Property odometro() As Integer
            Get
                Return Me.odometroField
            End Get
            Set(value As Integer)
                Me.odometroField = value
            End Set
        End Property

        ''' <summary>
        ''' intTipoSalida, intestatusremision, inttipoRemision, inttanque_destino, intTAD and
        ''' intPedido are plain Integers. Their meaning is not checked here, so any whole number is
        ''' kept, including negatives.
        ''' </summary>
        Public Property intTipoSalida() As Integer
            Get
                Return Me.intTipoSalidaField
            End Get
            Set(value As Integer)
                Me.intTipoSalidaField = value
            End Set
        End Property

        Public Property nombre_salida() As String
            Get
                Return Me.nombre_salidaField
            End Get
            Set(value As String)
                Me.nombre_salidaField = value
            End Set
        End Property

        Public Property intVehiculo() As Integer
            Get
                Return Me.intVehiculoField
            End Get
            Set(value As Integer)
                Me.intVehiculoField = value
            End Set
        End Property

        Public Property nombre_vehiculo() As String
            Get
                Return Me.nombre_vehiculoField
            End Get
            Set(value As String)
                Me.nombre_vehiculoField = value
            End Set
        End Property

        Public Property estatus() As String
            Get
                Return Me.estatusField
            End Get
            Set(value As String)
                Me.estatusField = value
            End Set
        End Property

        Public Property intestatusremision() As Integer
            Get
                Return Me.intestatusremisionField
            End Get
            Set(value As Integer)
                Me.intestatusremisionField = value
            End Set
        End Property

        ''' <summary>
        ''' fecha_reporte is a String even though the neighbouring date values are Date, so it is
        ''' never validated and is written back exactly as received.
        ''' </summary>
        Public Property fecha_reporte() As String
            Get
                Return Me.fecha_reporteField
            End Get
            Set(value As String)
                Me.fecha_reporteField = value
            End Set
        End Property

        Public Property inttipoRemision() As Integer
            Get
                Return Me.inttipoRemisionField
            End Get
            Set(value As Integer)
                Me.inttipoRemisionField = value
            End Set
        End Property

        Public Property nombre_remision() As String
            Get
                Return Me.nombre_remisionField
            End Get
            Set(value As String)
                Me.nombre_remisionField = value
            End Set
        End Property

        Public Property strsellos() As String
            Get
                Return Me.strsellosField
            End Get
            Set(value As String)
                Me.strsellosField = value
            End Set
        End Property

        Public Property strdireccion() As String
            Get
                Return Me.strdireccionField
            End Get
            Set(value As String)
                Me.strdireccionField = value
            End Set
        End Property

        Public Property dblfactura() As Integer
            Get
                Return Me.dblfacturaField
            End Get
            Set(value As Integer)
                Me.dblfacturaField = value
            End Set
        End Property

        Public Property strletrafolio() As String
            Get
                Return Me.strletrafolioField
            End Get
            Set(value As String)
                Me.strletrafolioField = value
            End Set
        End Property

        Public Property nombre_tanquedestino() As String
            Get
                Return Me.nombre_tanquedestinoField
            End Get
            Set(value As String)
                Me.nombre_tanquedestinoField = value
            End Set
        End Property

        Public Property inttanque_destino() As Integer
            Get
                Return Me.inttanque_destinoField
            End Get
            Set(value As Integer)
                Me.inttanque_destinoField = value
            End Set
        End Property

        Public Property dblieps() As Double
            Get
                Return Me.dbliepsField
            End Get
            Set(value As Double)
                Me.dbliepsField = value
            End Set
        End Property

        Public Property dblprecio() As Double
            Get
                Return Me.dblprecioField
            End Get
            Set(value As Double)
                Me.dblprecioField = value
            End Set
        End Property

        Public Property dblIVA() As Double
            Get
                Return Me.dblIVAField
            End Get
            Set(value As Double)
                Me.dblIVAField = value
            End Set
        End Property

        Public Property dblRetencionflete() As Double
            Get
                Return Me.dblRetencionfleteField
            End Get
            Set(value As Double)
                Me.dblRetencionfleteField = value
            End Set
        End Property

        Public Property dblTotalPesosRemision() As Decimal
            Get
                Return Me.dblTotalPesosRemisionField
            End Get
            Set(value As Decimal)
                Me.dblTotalPesosRemisionField = value
            End Set
        End Property

        Public Property dblTotalPesosFacturados() As Decimal
            Get
                Return Me.dblTotalPesosFacturadosField
            End Get
            Set(value As Decimal)
                Me.dblTotalPesosFacturadosField = value
            End Set
        End Property

        Public Property intTAD() As Integer
            Get
                Return Me.intTADField
            End Get
            Set(value As Integer)
                Me.intTADField = value
            End Set
        End Property

        Public Property strTAD() As String
            Get
                Return Me.strTADField
            End Get
            Set(value As String)
                Me.strTADField = value
            End Set
        End Property

        Public Property intPedido() As Integer
            Get
                Return Me.intPedidoField
            End Get
            Set(value As Integer)
                Me.intPedidoField = value
            End Set
        End Property

        ''' <summary>
        ''' fecha_alta is the last member, and like the other Date values it defaults to midnight on
        ''' 1 January of year 1 when never set. That default is still written to the XML, not
        ''' omitted.
        ''' </summary>
        Public Property fecha_alta() As Date
            Get
                Return Me.fecha_altaField
            End Get
            Set(value As Date)
                Me.fecha_altaField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Vehiculos
        Inherits Object

        ''' <summary>
        ''' Holds one vehicle record mixing identifying text, capacities and monthly figures.
        ''' intActivo is a String, so any text is accepted for it, unlike intVehiculo,
        ''' intTipoVehiculo and no_llantas, which must be whole numbers.
        ''' </summary>
        Private intVehiculoField As Integer

        Private intTipoVehiculoField As Integer

        ''' <summary>
        ''' The element name is strEcnonmico, spelled exactly like the property. Correcting the
        ''' spelling of the property would stop it binding to XML that uses this name.
        ''' </summary>
        Private strEcnonmicoField As String

        Private strDescripcionField As String

        Private strModeloField As String

        Private strMarcaField As String

        Private strPlacasField As String

        Private intActivoField As String

        Private tipoField As String

        Private serieField As String

        Private observacionField As String

        Private no_llantasField As Integer

        ''' <summary>
        ''' rendimiento is a Double and dblRendimientoVehiculo a Decimal. They are two separate
        ''' stored values, so setting one never changes the other.
        ''' </summary>
        Private rendimientoField As Double

        Private dblKilometrajeField As Double

        Private fecha_reporteField As String

        Private plantaField As String

        ''' <summary>
        ''' capacidad and capacidadtransporte are both Double and independent of each other and of
        ''' the tank values. Nothing checks that one is within the other.
        ''' </summary>
        Private capacidadField As Double

        Private pemexField As String

        Private capacidadtransporteField As Double

        Private tipoServicioField As String

        Private itlogField As String

        ''' <summary>
        ''' AUTOTANQUE1 and AUTITANQUE2 bind by those exact spellings. The differing second name is
        ''' part of the element name, and changing it would make that value deserialize as Nothing.
        ''' </summary>
        Private aUTOTANQUE1Field As String

        Private aUTITANQUE2Field As String

        Private dblRendimientoVehiculoField As Decimal

        ''' <summary>
        ''' dblLitrosAutorizadoXMes, cargas_del_mes and saldo_mes are stored separately. For
        ''' example, 500 authorized and 120 loaded leave saldo_mes at whatever was set, not 380,
        ''' since no property recomputes it.
        ''' </summary>
        Private dblLitrosAutorizadoXMesField As Decimal

        Private cargas_del_mesField As Decimal

        Private saldo_mesField As Decimal

        Public Property intVehiculo() As Integer
            Get
                Return Me.intVehiculoField
            End Get
            Set(value As Integer)
                Me.intVehiculoField = value
            End Set
        End Property

        Public Property intTipoVehiculo() As Integer
            Get
                Return Me.intTipoVehiculoField
            End Get
            Set(value As Integer)
                Me.intTipoVehiculoField = value
            End Set
        End Property

        Public Property strEcnonmico() As String
            Get
                Return Me.strEcnonmicoField
            End Get
            Set(value As String)
                Me.strEcnonmicoField = value
            End Set
        End Property

        Public Property strDescripcion() As String
            Get
                Return Me.strDescripcionField
            End Get
            Set(value As String)
                Me.strDescripcionField = value
            End Set
        End Property

        Public Property strModelo() As String
            Get
                Return Me.strModeloField
            End Get
            Set(value As String)
                Me.strModeloField = value
            End Set
        End Property

        Public Property strMarca() As String
            Get
                Return Me.strMarcaField
            End Get
            Set(value As String)
                Me.strMarcaField = value
            End Set
        End Property

        Public Property strPlacas() As String
            Get
                Return Me.strPlacasField
            End Get
            Set(value As String)
                Me.strPlacasField = value
            End Set
        End Property

        Public Property intActivo() As String
            Get
                Return Me.intActivoField
            End Get
            Set(value As String)
                Me.intActivoField = value
            End Set
        End Property

        Public Property Tipo() As String
            Get
                Return Me.tipoField
            End Get
            Set(value As String)
                Me.tipoField = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Return Me.serieField
            End Get
            Set(value As String)
                Me.serieField = value
            End Set
        End Property

        Public Property Observacion() As String
            Get
                Return Me.observacionField
            End Get
            Set(value As String)
                Me.observacionField = value
            End Set
        End Property

        Public Property no_llantas() As Integer
            Get
                Return Me.no_llantasField
            End Get
            Set(value As Integer)
                Me.no_llantasField = value
            End Set
        End Property

        Public Property rendimiento() As Double
            Get
                Return Me.rendimientoField
            End Get
            Set(value As Double)
                Me.rendimientoField = value
            End Set
        End Property

        Public Property dblKilometraje() As Double
            Get
                Return Me.dblKilometrajeField
            End Get
            Set(value As Double)
                Me.dblKilometrajeField = value
            End Set
        End Property

        Public Property fecha_reporte() As String
            Get
                Return Me.fecha_reporteField
            End Get
            Set(value As String)
                Me.fecha_reporteField = value
            End Set
        End Property

        Public Property planta() As String
            Get
                Return Me.plantaField
            End Get
            Set(value As String)
                Me.plantaField = value
            End Set
        End Property

        Public Property capacidad() As Double
            Get
                Return Me.capacidadField
            End Get
            Set(value As Double)
                Me.capacidadField = value
            End Set
        End Property

        Public Property pemex() As String
            Get
                Return Me.pemexField
            End Get
            Set(value As String)
                Me.pemexField = value
            End Set
        End Property

        Public Property capacidadtransporte() As Double
            Get
                Return Me.capacidadtransporteField
            End Get
            Set(value As Double)
                Me.capacidadtransporteField = value
            End Set
        End Property

        Public Property TipoServicio() As String
            Get
                Return Me.tipoServicioField
            End Get
            Set(value As String)
                Me.tipoServicioField = value
            End Set
        End Property

        Public Property itlog() As String
            Get
                Return Me.itlogField
            End Get
            Set(value As String)
                Me.itlogField = value
            End Set
        End Property

        Public Property AUTOTANQUE1() As String
            Get
                Return Me.aUTOTANQUE1Field
            End Get
            Set(value As String)
                Me.aUTOTANQUE1Field = value
            End Set
        End Property

        Public Property AUTITANQUE2() As String
            Get
                Return Me.aUTITANQUE2Field
            End Get
            Set(value As String)
                Me.aUTITANQUE2Field = value
            End Set
        End Property

        Public Property dblRendimientoVehiculo() As Decimal
            Get
                Return Me.dblRendimientoVehiculoField
            End Get
            Set(value As Decimal)
                Me.dblRendimientoVehiculoField = value
            End Set
        End Property

        Public Property dblLitrosAutorizadoXMes() As Decimal
            Get
                Return Me.dblLitrosAutorizadoXMesField
            End Get
            Set(value As Decimal)
                Me.dblLitrosAutorizadoXMesField = value
            End Set
        End Property

        Public Property cargas_del_mes() As Decimal
            Get
                Return Me.cargas_del_mesField
            End Get
            Set(value As Decimal)
                Me.cargas_del_mesField = value
            End Set
        End Property

        Public Property saldo_mes() As Decimal
            Get
                Return Me.saldo_mesField
            End Get
            Set(value As Decimal)
                Me.saldo_mesField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Graficas_Tanques
        Inherits Object

        ''' <summary>
        ''' Holds one chart entry: a label, a category, a Double quantity and a color as text. The
        ''' color string is passed through unchanged, so its format is whatever the consumer of this
        ''' entry expects.
        ''' </summary>
        Private nombreField As String

        Private tipoField As String

        ''' <summary>
        ''' cantidad is a Double, unlike the Integer tank figures below. Copying a tank's inventario
        ''' into it widens without loss, but converting back with CInt rounds halves to the nearest
        ''' even number, so 2.5 becomes 2.
        ''' </summary>
        Private cantidadField As Double

        Private colorField As String

        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set(value As String)
                Me.nombreField = value
            End Set
        End Property

        Public Property tipo() As String
            Get
                Return Me.tipoField
            End Get
            Set(value As String)
                Me.tipoField = value
            End Set
        End Property

        Public Property cantidad() As Double
            Get
                Return Me.cantidadField
            End Get
            Set(value As Double)
                Me.cantidadField = value
            End Set
        End Property

        Public Property color() As String
            Get
                Return Me.colorField
            End Get
            Set(value As String)
                Me.colorField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Tanques
        Inherits Object

        ''' <summary>
        ''' Holds one tank with Integer capacidad and inventario, so both are whole numbers and
        ''' fractional text fails deserialization. No rule here keeps inventario at or below
        ''' capacidad. For a fill ratio, VB's / gives 750 / 1000 = 0.75 but \ truncates to 0, and
        ''' with capacidad 0, / returns Infinity while \ throws DivideByZeroException.
        ''' </summary>
        Private idField As Integer

        Private descripcionField As String

        Private ubicacionField As String

        Private capacidadField As Integer

        Private inventarioField As Integer

        ''' <summary>
        ''' intCliente and strCliente are stored independently, so a tank can carry a client key and
        ''' name that disagree.
        ''' </summary>
        Private intClienteField As Integer

        Private strClienteField As String

        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set(value As Integer)
                Me.idField = value
            End Set
        End Property

        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set(value As String)
                Me.descripcionField = value
            End Set
        End Property

        Public Property ubicacion() As String
            Get
                Return Me.ubicacionField
            End Get
            Set(value As String)
                Me.ubicacionField = value
            End Set
        End Property

        Public Property capacidad() As Integer
            Get
                Return Me.capacidadField
            End Get
            Set(value As Integer)
                Me.capacidadField = value
            End Set
        End Property

        Public Property inventario() As Integer
            Get
                Return Me.inventarioField
            End Get
            Set(value As Integer)
                Me.inventarioField = value
            End Set
        End Property

        Public Property intCliente() As Integer
            Get
                Return Me.intClienteField
            End Get
            Set(value As Integer)
                Me.intClienteField = value
            End Set
        End Property

        Public Property strCliente() As String
            Get
                Return Me.strClienteField
            End Get
            Set(value As String)
                Me.strClienteField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class TipoRemision
        Inherits Object

        ''' <summary>
        ''' A plain id and description pair. id defaults to 0 when its element is absent, which is
        ''' indistinguishable from a real id of 0, and descripcion stays Nothing.
        ''' </summary>
        Private idField As Integer

        Private descripcionField As String

        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set(value As Integer)
                Me.idField = value
            End Set
        End Property

        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set(value As String)
                Me.descripcionField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class ModelosLlantas
        Inherits Object

        ''' <summary>
        ''' Same id, descripcion and intActivo shape as the tire-size class below. intActivo is a
        ''' String, so tests for active entries must compare the exact text sent rather than a
        ''' number.
        ''' </summary>
        Private idField As Integer

        Private descripcionField As String

        Private intActivoField As String

        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set(value As Integer)
                Me.idField = value
            End Set
        End Property

        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set(value As String)
                Me.descripcionField = value
            End Set
        End Property

        Public Property intActivo() As String
            Get
                Return Me.intActivoField
            End Get
            Set(value As String)
                Me.intActivoField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class MedidaLlanta
        Inherits Object

        ''' <summary>
        ''' Shares its shape with the tire-model class above but is a separate XML type. Values of
        ''' one cannot be assigned to the other without copying each property.
        ''' </summary>
        Private idField As Integer

        Private descripcionField As String

        Private intActivoField As String

        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set(value As Integer)
                Me.idField = value
            End Set
        End Property

        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set(value As String)
                Me.descripcionField = value
            End Set
        End Property

        Public Property intActivo() As String
            Get
                Return Me.intActivoField
            End Get
            Set(value As String)
                Me.intActivoField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class CondicionesProfundidad
        Inherits Object

        ''' <summary>
        ''' Holds one depth range with a color. prof_inicial and prof_final are Strings, so checking
        ''' whether a depth falls in the range requires parsing both, because as text "10" sorts
        ''' before "9". Nothing here ensures prof_inicial is below prof_final.
        ''' </summary>
        Private idField As Integer

        Private descripcionField As String

        Private prof_inicialField As String

        Private prof_finalField As String

        ''' <summary>
        ''' strcolor is kept as given and not validated, so whatever format it uses passes through
        ''' untouched.
        ''' </summary>
        Private strcolorField As String

        Private intActivoField As String

        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set(value As Integer)
                Me.idField = value
            End Set
        End Property

        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set(value As String)
                Me.descripcionField = value
            End Set
        End Property

        Public Property prof_inicial() As String
            Get
                Return Me.prof_inicialField
            End Get
            Set(value As String)
                Me.prof_inicialField = value
            End Set
        End Property

        Public Property prof_final() As String
            Get
                Return Me.prof_finalField
            End Get
            Set(value As String)
                Me.prof_finalField = value
            End Set
        End Property

        Public Property strcolor() As String
            Get
                Return Me.strcolorField
            End Get
            Set(value As String)
                Me.strcolorField = value
            End Set
        End Property

        ''' <summary>
        ''' As in the other catalog classes, intActivo is text, and a missing element leaves it
        ''' Nothing rather than any default flag value.
        ''' </summary>
        Public Property intActivo() As String
            Get
                Return Me.intActivoField
            End Get
            Set(value As String)
                Me.intActivoField = value
            End Set
        End Property
    End Class

End Namespace
