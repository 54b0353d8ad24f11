' Defines ten record classes that hold data in XML form, each built only from private backing
' fields and public read/write properties that store and return a value with no checks or
' computation. An XmlSerializer creates each object through the implicit parameterless
' constructor, fills it by calling the setters for the elements it finds, and writes it out by
' reading the getters. No class refers to another, no instance shares state with another, and
' setters can run in any order because no property reads or derives from another. Every class is
' Partial and Serializable, so members can be added in another file and the private fields
' themselves travel when runtime serialization is used. Adding a constructor that takes parameters
' removes the implicit parameterless one, and XmlSerializer needs a parameterless one to build
' these objects.
Option Strict On
Option Explicit On


Namespace wsCreditos
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsVentaCombustible
        
        ''' <summary>
        ''' Option Strict On applies to all these members, so assigning a Double to one of the
        ''' Integer properties needs an explicit CInt. A Date that is never set stays at
        ''' Date.MinValue, and an XmlSerializer still writes it out as an ordinary dateTime value
        ''' rather than leaving the element out.
        ''' </summary>
        Private datfechaField As Date
        
        ''' <summary>
        ''' Integer is 32-bit and maps to xs:int. A number outside -2,147,483,648 to 2,147,483,647
        ''' in incoming XML makes deserialization throw instead of being cut down to fit.
        ''' </summary>
        Private intProductoField As Integer
        
        ''' <summary>
        ''' Precio, Cantidad, Total and Jarreo are Double, while most money values in the other
        ''' classes are Decimal, so decimal fractions are stored only approximately. For example,
        ''' 0.1 + 0.2 in Double gives 0.30000000000000004, so comparing a product of Precio and
        ''' Cantidad against Total with = can be False even when the printed figures match.
        ''' </summary>
        Private precioField As Double
        
        Private cantidadField As Double
        
        ''' <summary>
        ''' Total is stored as given and never computed here. Setting Precio to 20 and Cantidad to 5
        ''' leaves Total at 0 until something assigns 100 to it.
        ''' </summary>
        Private totalField As Double
        
        Private jarreoField As Double
        
        Private intNoPrecioField As Integer
        
        Private intEmpresaField As Integer
        
        Private intEstacionField As Integer
        
        ''' <summary>
        ''' A String that is never assigned stays Nothing, and an XmlSerializer leaves its element
        ''' out, while an empty string is written as an empty element. Only the String members can
        ''' therefore show a reader the difference between unset and blank.
        ''' </summary>
        Private strCodigoField As String
        
        ''' <summary>
        ''' The XML element name comes from the property name, not the field. Renaming this
        ''' property, or changing only its letter case, changes which element is read and written,
        ''' because XML names are case-sensitive, and that element then no longer matches the data
        ''' exchanged with the other side.
        ''' </summary>
        Public Property datfecha() As Date
            Get
                ' The getter hands back the stored field directly, so reading a property never
                ' fails and never changes state, whatever was or was not assigned before.
                Return Me.datfechaField
            End Get
            Set
                ' The setter stores the value exactly as passed, with no range check. Negative
                ' amounts, zero or Nothing are all accepted and kept until overwritten.
                Me.datfechaField = value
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
        
        ''' <summary>
        ''' The property is Precio while its field is precioField. Only the property name reaches
        ''' the XML, and only the field name matters to runtime serialization, which Serializable
        ''' bases on private fields by name. Renaming either one therefore affects a different kind
        ''' of stored data.
        ''' </summary>
        Public Property Precio() As Double
            Get
                Return Me.precioField
            End Get
            Set
                Me.precioField = value
            End Set
        End Property
        
        Public Property Cantidad() As Double
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        Public Property Total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property Jarreo() As Double
            Get
                Return Me.jarreoField
            End Get
            Set
                Me.jarreoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zero, the Integer default, is what this holds both when the element was absent and when
        ''' it carried 0. A caller cannot tell a missing value from a real zero here, and the same
        ''' holds for every Integer, Long, Double, Decimal and Date member in these classes.
        ''' </summary>
        Public Property intNoPrecio() As Integer
            Get
                Return Me.intNoPrecioField
            End Get
            Set
                Me.intNoPrecioField = value
            End Set
        End Property
        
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
        
        Public Property strCodigo() As String
            Get
                Return Me.strCodigoField
            End Get
            Set
                Me.strCodigoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqrySIO_Rep_ComisionVales
        
        ''' <summary>
        ''' Like the other String members, strRFC takes any text, including Nothing. Its length and
        ''' characters are not checked here.
        ''' </summary>
        Private strRFCField As String
        
        ''' <summary>
        ''' Long is 64-bit and maps to xs:long, so this accepts values beyond the Integer range that
        ''' lngCliente in clsqrySIO8_Rep_ListadoNotasCondensado can hold. Copying from here into
        ''' that member needs CInt under Option Strict, and CInt overflows above 2,147,483,647.
        ''' </summary>
        Private intClienteContadoField As Long
        
        Private nomClienteField As String
        
        Private strLetraFolioField As String
        
        ''' <summary>
        ''' dblFactura is a Long despite the dbl prefix, so it keeps whole numbers only. An incoming
        ''' value with a fraction, such as 12.5, cannot be read into it, and deserialization throws.
        ''' </summary>
        Private dblFacturaField As Long
        
        Private datFechaField As Date
        
        ''' <summary>
        ''' Vales, Comision, ComisionTarjeta and dblTotal are Decimal, so sums among them stay exact
        ''' in base ten. Here 0.1 plus 0.2 gives exactly 0.3, unlike the Double members of
        ''' clsVentaCombustible.
        ''' </summary>
        Private valesField As Decimal
        
        Private comisionField As Decimal
        
        Private comisionTarjetaField As Decimal
        
        ''' <summary>
        ''' No relation to Vales, Comision or ComisionTarjeta is kept. With Vales 100, Comision 3
        ''' and ComisionTarjeta 2 assigned, dblTotal still reads 0 until it is set itself.
        ''' </summary>
        Private dblTotalField As Decimal
        
        Public Property strRFC() As String
            Get
                Return Me.strRFCField
            End Get
            Set
                Me.strRFCField = value
            End Set
        End Property
        
        Public Property intClienteContado() As Long
            Get
                Return Me.intClienteContadoField
            End Get
            Set
                Me.intClienteContadoField = value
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
        
        Public Property strLetraFolio() As String
            Get
                Return Me.strLetraFolioField
            End Get
            Set
                Me.strLetraFolioField = value
            End Set
        End Property
        
        Public Property dblFactura() As Long
            Get
                Return Me.dblFacturaField
            End Get
            Set
                Me.dblFacturaField = value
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
        
        Public Property Vales() As Decimal
            Get
                Return Me.valesField
            End Get
            Set
                Me.valesField = value
            End Set
        End Property
        
        Public Property Comision() As Decimal
            Get
                Return Me.comisionField
            End Get
            Set
                Me.comisionField = value
            End Set
        End Property
        
        Public Property ComisionTarjeta() As Decimal
            Get
                Return Me.comisionTarjetaField
            End Get
            Set
                Me.comisionTarjetaField = value
            End Set
        End Property
        
        Public Property dblTotal() As Decimal
            Get
                Return Me.dblTotalField
            End Get
            Set
                Me.dblTotalField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqrySIO8_Reporte_OTROS
        
        ''' <summary>
        ''' FECHA is a typed Date, whereas FECHA_INICIAL, FECHA_FINAL and FECHA_GENERACION below are
        ''' Strings. Only FECHA is checked as xs:dateTime when read. The String ones accept any
        ''' text, and whoever uses them must parse them, with the day and month order depending on
        ''' the culture chosen for that parse.
        ''' </summary>
        Private fECHAField As Date
        
        Private lETRAField As String
        
        Private cLIENTEField As String
        
        Private pRODUCTOField As String
        
        Private cOMENTARIOSField As String
        
        ''' <summary>
        ''' SUBTOTAL, IEPS, IVA and TOTAL are independent Decimals. Assigning 100, 8 and 16 to the
        ''' first three leaves TOTAL at 0 rather than 124 unless TOTAL is set too.
        ''' </summary>
        Private sUBTOTALField As Decimal
        
        Private iEPSField As Decimal
        
        Private iVAField As Decimal
        
        Private tOTALField As Decimal
        
        ''' <summary>
        ''' NOMBRE_ESTATUS is free text, with no list of allowed values enforced here. Any
        ''' comparison against particular words is case-sensitive unless the caller chooses
        ''' otherwise.
        ''' </summary>
        Private nOMBRE_ESTATUSField As String
        
        Private eSTACIONField As String
        
        Private fECHA_INICIALField As String
        
        Private fECHA_FINALField As String
        
        Private fECHA_GENERACIONField As String
        
        ''' <summary>
        ''' The element names in this class are upper case, FECHA, LETRA and so on, because they
        ''' follow the property names exactly. A lower-case fecha element in the XML would not
        ''' match, and the value would stay at its default.
        ''' </summary>
        Public Property FECHA() As Date
            Get
                Return Me.fECHAField
            End Get
            Set
                Me.fECHAField = value
            End Set
        End Property
        
        Public Property LETRA() As String
            Get
                Return Me.lETRAField
            End Get
            Set
                Me.lETRAField = value
            End Set
        End Property
        
        Public Property CLIENTE() As String
            Get
                Return Me.cLIENTEField
            End Get
            Set
                Me.cLIENTEField = value
            End Set
        End Property
        
        Public Property PRODUCTO() As String
            Get
                Return Me.pRODUCTOField
            End Get
            Set
                Me.pRODUCTOField = value
            End Set
        End Property
        
        Public Property COMENTARIOS() As String
            Get
                Return Me.cOMENTARIOSField
            End Get
            Set
                Me.cOMENTARIOSField = value
            End Set
        End Property
        
        Public Property SUBTOTAL() As Decimal
            Get
                Return Me.sUBTOTALField
            End Get
            Set
                Me.sUBTOTALField = value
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
        
        Public Property IVA() As Decimal
            Get
                Return Me.iVAField
            End Get
            Set
                Me.iVAField = value
            End Set
        End Property
        
        Public Property TOTAL() As Decimal
            Get
                Return Me.tOTALField
            End Get
            Set
                Me.tOTALField = value
            End Set
        End Property
        
        Public Property NOMBRE_ESTATUS() As String
            Get
                Return Me.nOMBRE_ESTATUSField
            End Get
            Set
                Me.nOMBRE_ESTATUSField = value
            End Set
        End Property
        
        Public Property ESTACION() As String
            Get
                Return Me.eSTACIONField
            End Get
            Set
                Me.eSTACIONField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FECHA_INICIAL and FECHA_FINAL are compared as text if compared directly. For example,
        ''' the string "10" sorts before "9", so an ordering test between them is only meaningful
        ''' after parsing.
        ''' </summary>
        Public Property FECHA_INICIAL() As String
            Get
                Return Me.fECHA_INICIALField
            End Get
            Set
                Me.fECHA_INICIALField = value
            End Set
        End Property
        
        Public Property FECHA_FINAL() As String
            Get
                Return Me.fECHA_FINALField
            End Get
            Set
                Me.fECHA_FINALField = value
            End Set
        End Property
        
        Public Property FECHA_GENERACION() As String
            Get
                Return Me.fECHA_GENERACIONField
            End Get
            Set
                Me.fECHA_GENERACIONField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqryEXVT4120_Sel_Rep_Facturas03
        
        ''' <summary>
        ''' intEmpresa pairs with strEmpresa and Nombre_Empresa, but the class stores each on its
        ''' own. Changing one never updates the others, so they can disagree within one object.
        ''' </summary>
        Private intEmpresaField As Integer
        
        Private strEmpresaField As String
        
        ''' <summary>
        ''' strFecha is a String, so no date check happens on read or write. Text that is not a date
        ''' is carried unchanged until some caller tries to parse it.
        ''' </summary>
        Private strFechaField As String
        
        Private intTipoConsumoField As Integer
        
        Private strTipoConsumoField As String
        
        Private letraFolioField As String
        
        ''' <summary>
        ''' Factura is a String here but dblFactura is a Long in clsqrySIO_Rep_ComisionVales. Moving
        ''' a value from this class to that one needs a conversion that fails on non-digit text and
        ''' drops leading zeros; for example, "007" becomes 7.
        ''' </summary>
        Private facturaField As String
        
        Private clienteField As String
        
        ''' <summary>
        ''' With Subtotal 100 and MontoIVa 16 set, Total stays 0 until 116 is assigned explicitly.
        ''' SaldoPendiente is likewise only stored, never derived from Total.
        ''' </summary>
        Private subtotalField As Decimal
        
        Private montoIVaField As Decimal
        
        Private totalField As Decimal
        
        Private saldoPendienteField As Decimal
        
        ''' <summary>
        ''' intEstatus is a String despite the int prefix, so any text is accepted on read.
        ''' Comparing it with a number needs a parse such as Integer.Parse, which throws on Nothing
        ''' or on non-numeric text.
        ''' </summary>
        Private intEstatusField As String
        
        Private nombre_ReporteField As String
        
        Private nombre_EmpresaField As String
        
        Private nombre_EstacionField As String
        
        Private fecha_GeneracionField As String
        
        Public Property intEmpresa() As Integer
            Get
                Return Me.intEmpresaField
            End Get
            Set
                Me.intEmpresaField = value
            End Set
        End Property
        
        Public Property strEmpresa() As String
            Get
                Return Me.strEmpresaField
            End Get
            Set
                Me.strEmpresaField = value
            End Set
        End Property
        
        Public Property strFecha() As String
            Get
                Return Me.strFechaField
            End Get
            Set
                Me.strFechaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' intTipoConsumo and strTipoConsumo are independent. Nothing maps one to the other, so a
        ''' number and a text that do not belong together can sit in the same object.
        ''' </summary>
        Public Property intTipoConsumo() As Integer
            Get
                Return Me.intTipoConsumoField
            End Get
            Set
                Me.intTipoConsumoField = value
            End Set
        End Property
        
        Public Property strTipoConsumo() As String
            Get
                Return Me.strTipoConsumoField
            End Get
            Set
                Me.strTipoConsumoField = value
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
        
        Public Property Factura() As String
            Get
                Return Me.facturaField
            End Get
            Set
                Me.facturaField = value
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
        
        Public Property Subtotal() As Decimal
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        Public Property MontoIVa() As Decimal
            Get
                Return Me.montoIVaField
            End Get
            Set
                Me.montoIVaField = value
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
        
        Public Property SaldoPendiente() As Decimal
            Get
                Return Me.saldoPendienteField
            End Get
            Set
                Me.saldoPendienteField = value
            End Set
        End Property
        
        Public Property intEstatus() As String
            Get
                Return Me.intEstatusField
            End Get
            Set
                Me.intEstatusField = value
            End Set
        End Property
        
        Public Property Nombre_Reporte() As String
            Get
                Return Me.nombre_ReporteField
            End Get
            Set
                Me.nombre_ReporteField = value
            End Set
        End Property
        
        Public Property Nombre_Empresa() As String
            Get
                Return Me.nombre_EmpresaField
            End Get
            Set
                Me.nombre_EmpresaField = value
            End Set
        End Property
        
        Public Property Nombre_Estacion() As String
            Get
                Return Me.nombre_EstacionField
            End Get
            Set
                Me.nombre_EstacionField = value
            End Set
        End Property
        
        Public Property Fecha_Generacion() As String
            Get
                Return Me.fecha_GeneracionField
            End Get
            Set
                Me.fecha_GeneracionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsqrySIO8_Rep_ListadoNotasCondensado
        
        ''' <summary>
        ''' This class carries three groups of members in one object: the unprefixed ones, a set
        ''' prefixed dia_ and a set prefixed detallado_. The class does not link them, so one
        ''' instance can have any group filled and the rest left at their defaults.
        ''' </summary>
        Private intempresaField As Integer
        
        Private strNomEmpField As String
        
        Private intEstacionField As Integer
        
        Private strNomEstField As String
        
        ''' <summary>
        ''' lngCliente is an Integer despite the lng prefix, so values above 2,147,483,647 cannot be
        ''' held. detallado_lngCliente has the same type, while intClienteContado in
        ''' clsqrySIO_Rep_ComisionVales is a Long.
        ''' </summary>
        Private lngClienteField As Integer
        
        Private strnombreField As String
        
        Private dblTotalField As Decimal
        
        Private intTipoConsumoField As Integer
        
        ''' <summary>
        ''' strtipoNota and TipoNota further down are two separate strings that nothing keeps equal.
        ''' They also map to two distinct XML elements, so filling one leaves the other Nothing.
        ''' </summary>
        Private strtipoNotaField As String
        
        Private intAreaField As Integer
        
        Private intDeptoField As Integer
        
        Private tipoNotaField As String
        
        ''' <summary>
        ''' Consumos, Quadalia and Telvarex are Decimals stored side by side. None is summed into
        ''' dblTotal; with 40, 25 and 10 assigned, dblTotal reads 0 until it is given 75 itself.
        ''' </summary>
        Private consumosField As Decimal
        
        Private quadaliaField As Decimal
        
        Private telvarexField As Decimal
        
        ''' <summary>
        ''' Fecha_inicial and Fecha_final are typed Dates, but nothing checks that the first is not
        ''' later than the second. Either may also still be Date.MinValue if never assigned.
        ''' </summary>
        Private fecha_inicialField As Date
        
        Private fecha_finalField As Date
        
        Private dia_intempresaField As Integer
        
        Private dia_strnomempField As String
        
        Private dia_intestacionField As Integer
        
        Private dia_strnomestField As String
        
        Private dia_totalField As Decimal
        
        ''' <summary>
        ''' dia_fecha holds a whole number only. Unlike Fecha_inicial, it is not parsed or checked
        ''' as a date on read.
        ''' </summary>
        Private dia_fechaField As Integer
        
        ''' <summary>
        ''' The dia_ Decimal amounts are stored without any rule between them. dia_total is not
        ''' computed from dia_credito, dia_debitopropio or the rest, so setting those two to 50 and
        ''' 30 leaves dia_total at 0.
        ''' </summary>
        Private dia_creditoField As Decimal
        
        Private dia_debitopropioField As Decimal
        
        Private dia_telvarexField As Decimal
        
        Private dia_otragasUGField As Decimal
        
        Private dia_telvarexFilialField As Decimal
        
        Private dia_quadaliaField As Decimal
        
        Private dia_quadaliaotragasField As Decimal
        
        Private dia_quadaliafilialField As Decimal
        
        Private dia_debitofilialField As Decimal
        
        ''' <summary>
        ''' The detallado_ identifiers repeat the unprefixed ones under new names and separate
        ''' fields. Setting detallado_intempresa does not touch intempresa, so code that fills one
        ''' group must set the other on its own if both are read.
        ''' </summary>
        Private detallado_intempresaField As Integer
        
        Private detallado_strNomEmpField As String
        
        Private detallado_intEstacionField As Integer
        
        Private detallado_strNomEstField As String
        
        Private detallado_lngClienteField As Integer
        
        Private detallado_strnombreField As String
        
        Private detallado_dblTotalField As Decimal
        
        Private detallado_inttipoconsumoField As Integer
        
        Private detallado_strtiponotaField As String
        
        Private detallado_intAreaField As Integer
        
        Private detallado_intDeptoField As Integer
        
        Private detallado_TipoNotaField As String
        
        Private detallado_NoTransaccField As Integer
        
        ''' <summary>
        ''' detallado_FechaNota and detallado_FechaFactura are Strings, while Fecha_inicial and
        ''' Fecha_final are Dates. Comparing a note date with the report range needs a parse first,
        ''' and that parse fails on Nothing or on text in another format.
        ''' </summary>
        Private detallado_FechaNotaField As String
        
        Private detallado_FechaFacturaField As String
        
        ''' <summary>
        ''' detallado_NoFactura is an Integer here, while Factura in
        ''' clsqryEXVT4120_Sel_Rep_Facturas03 is a String. A value moved between them loses leading
        ''' zeros in one direction and needs a parse in the other.
        ''' </summary>
        Private detallado_NoFacturaField As Integer
        
        ''' <summary>
        ''' detallado_indice is a plain Integer with no uniqueness or sequence enforced. Several
        ''' objects may share a value, and one built without it reads 0.
        ''' </summary>
        Private detallado_indiceField As Integer
        
        Private detallado_consumosField As Decimal
        
        ''' <summary>
        ''' detallado_quadalia is String, while Quadalia and dia_quadalia are Decimal. Any arithmetic
        ''' with it needs a parse, and that parse can fail on Nothing or on non-numeric text.
        ''' </summary>
        Private detallado_quadaliaField As String
        
        ''' <summary>
        ''' detallado_telvarex is a Decimal, like Telvarex and dia_telvarex, while the neighbouring
        ''' detallado_quadalia is a String. A sum of the three detallado_ amounts can add consumos
        ''' and telvarex directly but must convert quadalia first.
        ''' </summary>
        Private detallado_telvarexField As Decimal
        
        Public Property intempresa() As Integer
            Get
                Return Me.intempresaField
            End Get
            Set
                Me.intempresaField = value
            End Set
        End Property
        
        Public Property strNomEmp() As String
            Get
                Return Me.strNomEmpField
            End Get
            Set
                Me.strNomEmpField = value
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
        
        Public Property strNomEst() As String
            Get
                Return Me.strNomEstField
            End Get
            Set
                Me.strNomEstField = value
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
        
        Public Property strnombre() As String
            Get
                Return Me.strnombreField
            End Get
            Set
                Me.strnombreField = value
            End Set
        End Property
        
        Public Property dblTotal() As Decimal
            Get
                Return Me.dblTotalField
            End Get
            Set
                Me.dblTotalField = value
            End Set
        End Property
        
        Public Property intTipoConsumo() As Integer
            Get
                Return Me.intTipoConsumoField
            End Get
            Set
                Me.intTipoConsumoField = value
            End Set
        End Property
        
        Public Property strtipoNota() As String
            Get
                Return Me.strtipoNotaField
            End Get
            Set
                Me.strtipoNotaField = value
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
        
        Public Property intDepto() As Integer
            Get
                Return Me.intDeptoField
            End Get
            Set
                Me.intDeptoField = value
            End Set
        End Property
        
        Public Property TipoNota() As String
            Get
                Return Me.tipoNotaField
            End Get
            Set
                Me.tipoNotaField = value
            End Set
        End Property
        
        Public Property Consumos() As Decimal
            Get
                Return Me.consumosField
            End Get
            Set
                Me.consumosField = value
            End Set
        End Property
        
        Public Property Quadalia() As Decimal
            Get
                Return Me.quadaliaField
            End Get
            Set
                Me.quadaliaField = value
            End Set
        End Property
        
        Public Property Telvarex() As Decimal
            Get
                Return Me.telvarexField
            End Get
            Set
                Me.telvarexField = value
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
        
        Public Property dia_intempresa() As Integer
            Get
                Return Me.dia_intempresaField
            End Get
            Set
                Me.dia_intempresaField = value
            End Set
        End Property
        
        Public Property dia_strnomemp() As String
            Get
                Return Me.dia_strnomempField
            End Get
            Set
                Me.dia_strnomempField = value
            End Set
        End Property
        
        Public Property dia_intestacion() As Integer
            Get
                Return Me.dia_intestacionField
            End Get
            Set
                Me.dia_intestacionField = value
            End Set
        End Property
        
        Public Property dia_strnomest() As String
            Get
                Return Me.dia_strnomestField
            End Get
            Set
                Me.dia_strnomestField = value
            End Set
        End Property
        
        Public Property dia_total() As Decimal
            Get
                Return Me.dia_totalField
            End Get
            Set
                Me.dia_totalField = value
            End Set
        End Property
        
        Public Property dia_fecha() As Integer
            Get
                Return Me.dia_fechaField
            End Get
            Set
                Me.dia_fechaField = value
            End Set
        End Property
        
        Public Property dia_credito() As Decimal
            Get
                Return Me.dia_creditoField
            End Get
            Set
                Me.dia_creditoField = value
            End Set
        End Property
        
        Public Property dia_debitopropio() As Decimal
            Get
                Return Me.dia_debitopropioField
            End Get
            Set
                Me.dia_debitopropioField = value
            End Set
        End Property
        
        Public Property dia_telvarex() As Decimal
            Get
                Return Me.dia_telvarexField
            End Get
            Set
                Me.dia_telvarexField = value
            End Set
        End Property
        
        Public Property dia_otragasUG() As Decimal
            Get
                Return Me.dia_otragasUGField
            End Get
            Set
                Me.dia_otragasUGField = value
            End Set
        End Property
        
        Public Property dia_telvarexFilial() As Decimal
            Get
                Return Me.dia_telvarexFilialField
            End Get
            Set
                Me.dia_telvarexFilialField = value
            End Set
        End Property
        
        Public Property dia_quadalia() As Decimal
            Get
                Return Me.dia_quadaliaField
            End Get
            Set
                Me.dia_quadaliaField = value
            End Set
        End Property
        
        Public Property dia_quadaliaotragas() As Decimal
            Get
                Return Me.dia_quadaliaotragasField
            End Get
            Set
                Me.dia_quadaliaotragasField = value
            End Set
        End Property
        
        Public Property dia_quadaliafilial() As Decimal
            Get
                Return Me.dia_quadaliafilialField
            End Get
            Set
                Me.dia_quadaliafilialField = value
            End Set
        End Property
        
        Public Property dia_debitofilial() As Decimal
            Get
                Return Me.dia_debitofilialField
            End Get
            Set
                Me.dia_debitofilialField = value
            End Set
        End Property
        
        Public Property detallado_intempresa() As Integer
            Get
                Return Me.detallado_intempresaField
            End Get
            Set
                Me.detallado_intempresaField = value
            End Set
        End Property
        
        Public Property detallado_strNomEmp() As String
            Get
                Return Me.detallado_strNomEmpField
            End Get
            Set
                Me.detallado_strNomEmpField = value
            End Set
        End Property
        
        Public Property detallado_intEstacion() As Integer
            Get
                Return Me.detallado_intEstacionField
            End Get
            Set
                Me.detallado_intEstacionField = value
            End Set
        End Property
        
        Public Property detallado_strNomEst() As String
            Get
                Return Me.detallado_strNomEstField
            End Get
            Set
                Me.detallado_strNomEstField = value
            End Set
        End Property
        
        Public Property detallado_lngCliente() As Integer
            Get
                Return Me.detallado_lngClienteField
            End Get
            Set
                Me.detallado_lngClienteField = value
            End Set
        End Property
        
        Public Property detallado_strnombre() As String
            Get
                Return Me.detallado_strnombreField
            End Get
            Set
                Me.detallado_strnombreField = value
            End Set
        End Property
        
        Public Property detallado_dblTotal() As Decimal
            Get
                Return Me.detallado_dblTotalField
            End Get
            Set
                Me.detallado_dblTotalField = value
            End Set
        End Property
        
        Public Property detallado_inttipoconsumo() As Integer
            Get
                Return Me.detallado_inttipoconsumoField
            End Get
            Set
                Me.detallado_inttipoconsumoField = value
            End Set
        End Property
        
        Public Property detallado_strtiponota() As String
            Get
                Return Me.detallado_strtiponotaField
            End Get
            Set
                Me.detallado_strtiponotaField = value
            End Set
        End Property
        
        Public Property detallado_intArea() As Integer
            Get
                Return Me.detallado_intAreaField
            End Get
            Set
                Me.detallado_intAreaField = value
            End Set
        End Property
        
        Public Property detallado_intDepto() As Integer
            Get
                Return Me.detallado_intDeptoField
            End Get
            Set
                Me.detallado_intDeptoField = value
            End Set
        End Property
        
        Public Property detallado_TipoNota() As String
            Get
                Return Me.detallado_TipoNotaField
            End Get
            Set
                Me.detallado_TipoNotaField = value
            End Set
        End Property
        
        Public Property detallado_NoTransacc() As Integer
            Get
                Return Me.detallado_NoTransaccField
            End Get
            Set
                Me.detallado_NoTransaccField = value
            End Set
        End Property
        
        Public Property detallado_FechaNota() As String
            Get
                Return Me.detallado_FechaNotaField
            End Get
            Set
                Me.detallado_FechaNotaField = value
            End Set
        End Property
        
        Public Property detallado_FechaFactura() As String
            Get
                Return Me.detallado_FechaFacturaField
            End Get
            Set
                Me.detallado_FechaFacturaField = value
            End Set
        End Property
        
        Public Property detallado_NoFactura() As Integer
            Get
                Return Me.detallado_NoFacturaField
            End Get
            Set
                Me.detallado_NoFacturaField = value
            End Set
        End Property
        
        Public Property detallado_indice() As Integer
            Get
                Return Me.detallado_indiceField
            End Get
            Set
                Me.detallado_indiceField = value
            End Set
        End Property
        
        Public Property detallado_consumos() As Decimal
            Get
                Return Me.detallado_consumosField
            End Get
            Set
                Me.detallado_consumosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal element is always written with a period as the decimal separator, whereas this
        ''' String goes out as whatever text was assigned. Readers expecting a number in this
        ''' element must therefore accept text written under any culture.
        ''' </summary>
        Public Property detallado_quadalia() As String
            Get
                Return Me.detallado_quadaliaField
            End Get
            Set
                Me.detallado_quadaliaField = value
            End Set
        End Property
        
        Public Property detallado_telvarex() As Decimal
            Get
                Return Me.detallado_telvarexField
            End Get
            Set
                Me.detallado_telvarexField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsReporteDesgloce
        
        ''' <summary>
        ''' intId defaults to 0 and is not checked for uniqueness, so several objects may carry the
        ''' same value.
        ''' </summary>
        Private intIdField As Integer
        
        Private strEstacionField As String
        
        Private strEmpresaField As String
        
        ''' <summary>
        ''' datfecha and datfechaalta are separate Dates that nothing orders relative to each other.
        ''' Either stays Date.MinValue when unset, and an XmlSerializer writes that value rather
        ''' than omitting it.
        ''' </summary>
        Private datfechaField As Date
        
        Private intturnoField As Integer
        
        Private strturnoField As String
        
        Private intnocolectaField As Integer
        
        ''' <summary>
        ''' intfoliocorte here, FolioCorte in clsColecta_turno, intFoliocorte in
        ''' clscolectas_Despachador and intFolioCorte in clsConsultaDenominaciones are all Integer.
        ''' Values copy among them without conversion, but their element names differ in case, so
        ''' each class must read XML written for its own type.
        ''' </summary>
        Private intfoliocorteField As Integer
        
        ''' <summary>
        ''' strnobolsa is a String here and in clsConsultaDenominaciones. Leading zeros and letters
        ''' are kept exactly, so values match between the two only when their text is identical.
        ''' </summary>
        Private strnobolsaField As String
        
        Private dblmontoField As Decimal
        
        ''' <summary>
        ''' intactivo is an Integer, not a Boolean, so any whole number is accepted. The class gives
        ''' no meaning to particular values and does not limit them to 0 and 1.
        ''' </summary>
        Private intactivoField As Integer
        
        Private datfechaaltaField As Date
        
        Private usuarioField As String
        
        Private maquinaField As String
        
        ''' <summary>
        ''' denominacion, cantidad and total are independent. With denominacion 200 and cantidad 3,
        ''' total reads 0 until 600 is assigned, and suma_billetes and suma_monedas are likewise
        ''' never summed here from those values.
        ''' </summary>
        Private denominacionField As Decimal
        
        Private cantidadField As Decimal
        
        Private totalField As Decimal
        
        ''' <summary>
        ''' strTipo is free text with no allowed set enforced. Code that splits suma_billetes from
        ''' suma_monedas by its value must supply that rule itself.
        ''' </summary>
        Private strTipoField As String
        
        Private suma_billetesField As Decimal
        
        Private suma_monedasField As Decimal
        
        Public Property intId() As Integer
            Get
                Return Me.intIdField
            End Get
            Set
                Me.intIdField = value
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
        
        Public Property strEmpresa() As String
            Get
                Return Me.strEmpresaField
            End Get
            Set
                Me.strEmpresaField = value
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
        
        Public Property intturno() As Integer
            Get
                Return Me.intturnoField
            End Get
            Set
                Me.intturnoField = value
            End Set
        End Property
        
        Public Property strturno() As String
            Get
                Return Me.strturnoField
            End Get
            Set
                Me.strturnoField = value
            End Set
        End Property
        
        Public Property intnocolecta() As Integer
            Get
                Return Me.intnocolectaField
            End Get
            Set
                Me.intnocolectaField = value
            End Set
        End Property
        
        Public Property intfoliocorte() As Integer
            Get
                Return Me.intfoliocorteField
            End Get
            Set
                Me.intfoliocorteField = value
            End Set
        End Property
        
        Public Property strnobolsa() As String
            Get
                Return Me.strnobolsaField
            End Get
            Set
                Me.strnobolsaField = value
            End Set
        End Property
        
        Public Property dblmonto() As Decimal
            Get
                Return Me.dblmontoField
            End Get
            Set
                Me.dblmontoField = value
            End Set
        End Property
        
        Public Property intactivo() As Integer
            Get
                Return Me.intactivoField
            End Get
            Set
                Me.intactivoField = value
            End Set
        End Property
        
        Public Property datfechaalta() As Date
            Get
                Return Me.datfechaaltaField
            End Get
            Set
                Me.datfechaaltaField = value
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
        
        Public Property denominacion() As Decimal
            Get
                Return Me.denominacionField
            End Get
            Set
                Me.denominacionField = value
            End Set
        End Property
        
        Public Property cantidad() As Decimal
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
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
        
        Public Property strTipo() As String
            Get
                Return Me.strTipoField
            End Get
            Set
                Me.strTipoField = value
            End Set
        End Property
        
        Public Property suma_billetes() As Decimal
            Get
                Return Me.suma_billetesField
            End Get
            Set
                Me.suma_billetesField = value
            End Set
        End Property
        
        Public Property suma_monedas() As Decimal
            Get
                Return Me.suma_monedasField
            End Get
            Set
                Me.suma_monedasField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsReportePoliza
        
        Private intPeriodoField As Integer
        
        Private strPolizaField As String
        
        Private dtmFechaField As Date
        
        Private intPartidaField As Integer
        
        Private strCuentaField As String
        
        ''' <summary>
        ''' intTipoCuenta is a plain Integer with no range limit, so any value from the Integer
        ''' range is stored and serialized.
        ''' </summary>
        Private intTipoCuentaField As Integer
        
        Private strDescripcionField As String
        
        Private strReferenciaField As String
        
        ''' <summary>
        ''' dblCargo and dblAbono are Double, unlike the Decimal money members of most other
        ''' classes, so adding many of them can leave a tiny remainder. Summing 0.1 and 0.2 gives
        ''' 0.30000000000000004, so a check that total charges equal total credits using = may fail
        ''' where Decimal would not.
        ''' </summary>
        Private dblCargoField As Double
        
        Private dblAbonoField As Double
        
        ''' <summary>
        ''' NombreReporte and Estacion are plain Strings held on each instance. Nothing shares them
        ''' across objects, so every object carries its own value or Nothing.
        ''' </summary>
        Private nombreReporteField As String
        
        Private estacionField As String
        
        Public Property intPeriodo() As Integer
            Get
                Return Me.intPeriodoField
            End Get
            Set
                Me.intPeriodoField = value
            End Set
        End Property
        
        Public Property strPoliza() As String
            Get
                Return Me.strPolizaField
            End Get
            Set
                Me.strPolizaField = value
            End Set
        End Property
        
        Public Property dtmFecha() As Date
            Get
                Return Me.dtmFechaField
            End Get
            Set
                Me.dtmFechaField = value
            End Set
        End Property
        
        Public Property intPartida() As Integer
            Get
                Return Me.intPartidaField
            End Get
            Set
                Me.intPartidaField = value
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
        
        Public Property intTipoCuenta() As Integer
            Get
                Return Me.intTipoCuentaField
            End Get
            Set
                Me.intTipoCuentaField = value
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
        
        Public Property strReferencia() As String
            Get
                Return Me.strReferenciaField
            End Get
            Set
                Me.strReferenciaField = value
            End Set
        End Property
        
        Public Property dblCargo() As Double
            Get
                Return Me.dblCargoField
            End Get
            Set
                Me.dblCargoField = value
            End Set
        End Property
        
        Public Property dblAbono() As Double
            Get
                Return Me.dblAbonoField
            End Get
            Set
                Me.dblAbonoField = value
            End Set
        End Property
        
        Public Property NombreReporte() As String
            Get
                Return Me.nombreReporteField
            End Get
            Set
                Me.nombreReporteField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsColecta_turno
        
        ''' <summary>
        ''' The members of clsColecta_turno are all value types, so a freshly built object reads 0
        ''' everywhere and never Nothing. An absent element cannot be told apart from a real 0.
        ''' </summary>
        Private folioCorteField As Integer
        
        Private turnoField As Integer
        
        Private noColectaField As Integer
        
        Private montoField As Decimal
        
        ''' <summary>
        ''' Monto and Montocolectas are separate Decimals. Nothing sets Montocolectas from NoColecta
        ''' or Monto, so with Monto 500 and NoColecta 2 it still reads 0 until it is assigned.
        ''' </summary>
        Private montocolectasField As Decimal
        
        Public Property FolioCorte() As Integer
            Get
                Return Me.folioCorteField
            End Get
            Set
                Me.folioCorteField = value
            End Set
        End Property
        
        Public Property Turno() As Integer
            Get
                Return Me.turnoField
            End Get
            Set
                Me.turnoField = value
            End Set
        End Property
        
        Public Property NoColecta() As Integer
            Get
                Return Me.noColectaField
            End Get
            Set
                Me.noColectaField = value
            End Set
        End Property
        
        Public Property Monto() As Decimal
            Get
                Return Me.montoField
            End Get
            Set
                Me.montoField = value
            End Set
        End Property
        
        Public Property Montocolectas() As Decimal
            Get
                Return Me.montocolectasField
            End Get
            Set
                Me.montocolectasField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clscolectas_Despachador
        
        Private idcolectaField As Integer
        
        Private strestacionField As String
        
        Private datfechaField As Date
        
        ''' <summary>
        ''' intTPV is a plain Integer with no range check. Negative values and 0 are stored as
        ''' given.
        ''' </summary>
        Private intTPVField As Integer
        
        Private intFoliocorteField As Integer
        
        Private dblMontocorteField As Decimal
        
        ''' <summary>
        ''' intActivo here is an Integer, like intactivo in clsReporteDesgloce, but the two names
        ''' differ in case. Each serializes under its own element name and only matches XML using
        ''' that exact spelling.
        ''' </summary>
        Private intActivoField As Integer
        
        Private strcomentarioField As String
        
        Private dblPropiosField As Decimal
        
        ''' <summary>
        ''' dblPropios and dblFiliales are not checked against dblMontocorte. For example, 700 and
        ''' 300 can sit beside a dblMontocorte of 900, because the class only stores what it is
        ''' given.
        ''' </summary>
        Private dblFilialesField As Decimal
        
        Public Property idcolecta() As Integer
            Get
                Return Me.idcolectaField
            End Get
            Set
                Me.idcolectaField = value
            End Set
        End Property
        
        Public Property strestacion() As String
            Get
                Return Me.strestacionField
            End Get
            Set
                Me.strestacionField = value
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
        
        Public Property intTPV() As Integer
            Get
                Return Me.intTPVField
            End Get
            Set
                Me.intTPVField = value
            End Set
        End Property
        
        Public Property intFoliocorte() As Integer
            Get
                Return Me.intFoliocorteField
            End Get
            Set
                Me.intFoliocorteField = value
            End Set
        End Property
        
        Public Property dblMontocorte() As Decimal
            Get
                Return Me.dblMontocorteField
            End Get
            Set
                Me.dblMontocorteField = value
            End Set
        End Property
        
        Public Property intActivo() As Integer
            Get
                Return Me.intActivoField
            End Get
            Set
                Me.intActivoField = value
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
        
        Public Property dblPropios() As Decimal
            Get
                Return Me.dblPropiosField
            End Get
            Set
                Me.dblPropiosField = value
            End Set
        End Property
        
        Public Property dblFiliales() As Decimal
            Get
                Return Me.dblFilialesField
            End Get
            Set
                Me.dblFilialesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsConsultaDenominaciones
        
        Private intFolioCorteField As Integer
        
        Private strnobolsaField As String
        
        ''' <summary>
        ''' intID is a plain Integer with no uniqueness check, so two objects may carry the same
        ''' value, and an object built without it carries 0.
        ''' </summary>
        Private intIDField As Integer
        
        ''' <summary>
        ''' dblDenominacion is a Decimal despite the dbl prefix, so values such as 0.5 are held
        ''' exactly. dblTotal is not derived from dblDenominacion times dblCantidad, so 0.5 and 20
        ''' leave dblTotal at 0 until 10 is assigned.
        ''' </summary>
        Private dblDenominacionField As Decimal
        
        Private dblCantidadField As Decimal
        
        Private dblTotalField As Decimal
        
        Private strTipoField As String
        
        Public Property intFolioCorte() As Integer
            Get
                Return Me.intFolioCorteField
            End Get
            Set
                Me.intFolioCorteField = value
            End Set
        End Property
        
        Public Property strnobolsa() As String
            Get
                Return Me.strnobolsaField
            End Get
            Set
                Me.strnobolsaField = value
            End Set
        End Property
        
        Public Property intID() As Integer
            Get
                Return Me.intIDField
            End Get
            Set
                Me.intIDField = value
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
        
        Public Property dblTotal() As Decimal
            Get
                Return Me.dblTotalField
            End Get
            Set
                Me.dblTotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strTipo here and strTipo in clsReporteDesgloce share a name and a type but are separate
        ''' classes. Copying between them means reading one property and assigning the other, and no
        ''' conversion is involved.
        ''' </summary>
        Public Property strTipo() As String
            Get
                Return Me.strTipoField
            End Get
            Set
                Me.strTipoField = value
            End Set
        End Property
    End Class
    
End Namespace
