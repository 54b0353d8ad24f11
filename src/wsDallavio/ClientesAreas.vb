' Describes one area of a client as plain serializable values. These cover address and contact
' text, tax data, freight and handling charges, bank and payment data, discounts and margins,
' credit and balance totals, product flags and coordinates. Each property only gets or sets its
' own private field, and none is derived from another, so nombre_ciudad or nombre_banco sit beside
' intciudad and intbanco without being looked up from them. XmlSerializer maps each public
' property to an element of the same name, in declaration order. Missing value-type elements fall
' back to 0 or False, and missing strings fall back to Nothing.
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
    Partial Public Class ClientesAreas
        
        ''' <summary>
        ''' intcliente, intArea and intDepto are stored side by side. The class does not check that
        ''' they belong together or exist anywhere else, and each defaults to 0 when absent.
        ''' </summary>
        Private intclienteField As Integer
        
        Private intAreaField As Integer
        
        Private intDeptoField As Integer
        
        Private strnomareaField As String
        
        Private strDireccionField As String
        
        Private strColoniaField As String
        
        Private strCPField As String
        
        Private strTelefonoField As String
        
        Private strrfcField As String
        
        Private fleteField As Double
        
        Private maniobraField As Double
        
        Private strnomdeptoField As String
        
        Private strnombrefiscalField As String
        
        Private entrecalleField As String
        
        Private ycalleField As String
        
        Private intciudadField As Integer
        
        Private strfaxField As String
        
        Private intbancoField As Integer
        
        Private strcuentaField As String
        
        Private intvendedorField As Integer
        
        Private intZonaCobField As Integer
        
        Private strContactoField As String
        
        Private strEmailField As String
        
        Private centrifugadoField As Double
        
        Private comisionField As Double
        
        Private nombre_ciudadField As String
        
        Private nombre_bancoField As String
        
        Private nombre_vendedorField As String
        
        Private nombre_zonacobranzaField As String
        
        ''' <summary>
        ''' These private fields also define the layout that Serializable-based formatters store,
        ''' keyed by field name. Renaming or retyping one breaks data saved that way, even though
        ''' the XML is keyed by property name.
        ''' </summary>
        Private fleteFijoField As Integer
        
        Private dblManiobraFijaField As Integer
        
        Private dblManiobraAparteField As Integer
        
        Private dblAvisoCancelacionField As Integer
        
        Private dblFacGalonesField As Integer
        
        Private cuenta_pagoField As String
        
        Private forma_pagoField As String
        
        Private interiorField As String
        
        Private exteriorField As String
        
        Private strnumerocuentaField As String
        
        Private strclabeField As String
        
        Private streessField As String
        
        Private dblDescuentoPorcentualFleteField As Decimal
        
        Private dblDescuentoPorcentualProductoField As Decimal
        
        Private dblDescuentoPorcentualProductoGasolinaField As Decimal
        
        Private dblMargenComercialField As Decimal
        
        Private dblVariableCalidadField As Decimal
        
        Private dblMargenFijoField As Decimal
        
        Private strSIICField As String
        
        Private credito_sucursalField As Decimal
        
        Private suma_facturasField As Decimal
        
        Private suma_remisionesField As Decimal
        
        Private premiumField As Boolean
        
        Private magnaField As Boolean
        
        Private dieselField As Boolean
        
        Private marinoField As Boolean
        
        Private latitudField As String
        
        Private longitudField As String
        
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
        
        Public Property intDepto() As Integer
            Get
                Return Me.intDeptoField
            End Get
            Set
                Me.intDeptoField = value
            End Set
        End Property
        
        Public Property strnomarea() As String
            Get
                Return Me.strnomareaField
            End Get
            Set
                Me.strnomareaField = value
            End Set
        End Property
        
        Public Property strDireccion() As String
            Get
                Return Me.strDireccionField
            End Get
            Set
                Me.strDireccionField = value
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
        ''' Kept as a String, so leading zeros survive. As an Integer, a code such as 01234 would
        ''' come back as 1234.
        ''' </summary>
        Public Property strCP() As String
            Get
                Return Me.strCPField
            End Get
            Set
                Me.strCPField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strTelefono and strfax are free text with no format check. Spaces, dashes and leading
        ''' zeros are kept exactly as sent.
        ''' </summary>
        Public Property strTelefono() As String
            Get
                Return Me.strTelefonoField
            End Get
            Set
                Me.strTelefonoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held separately from Clientes.rfc. No code here keeps the two values equal.
        ''' </summary>
        Public Property strrfc() As String
            Get
                Return Me.strrfcField
            End Get
            Set
                Me.strrfcField = value
            End Set
        End Property
        
        ''' <summary>
        ''' flete and maniobra are Double amounts that this class stores without applying them to
        ''' anything. FleteFijo and dblManiobraFija further down are separate Integer values, not
        ''' linked to these.
        ''' </summary>
        Public Property flete() As Double
            Get
                Return Me.fleteField
            End Get
            Set
                Me.fleteField = value
            End Set
        End Property
        
        Public Property maniobra() As Double
            Get
                Return Me.maniobraField
            End Get
            Set
                Me.maniobraField = value
            End Set
        End Property
        
        Public Property strnomdepto() As String
            Get
                Return Me.strnomdeptoField
            End Get
            Set
                Me.strnomdeptoField = value
            End Set
        End Property
        
        Public Property strnombrefiscal() As String
            Get
                Return Me.strnombrefiscalField
            End Get
            Set
                Me.strnombrefiscalField = value
            End Set
        End Property
        
        Public Property entrecalle() As String
            Get
                Return Me.entrecalleField
            End Get
            Set
                Me.entrecalleField = value
            End Set
        End Property
        
        Public Property ycalle() As String
            Get
                Return Me.ycalleField
            End Get
            Set
                Me.ycalleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A code only. nombre_ciudad is set independently, so the two can disagree if a caller
        ''' changes one without the other.
        ''' </summary>
        Public Property intciudad() As Integer
            Get
                Return Me.intciudadField
            End Get
            Set
                Me.intciudadField = value
            End Set
        End Property
        
        Public Property strfax() As String
            Get
                Return Me.strfaxField
            End Get
            Set
                Me.strfaxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' intbanco is a code. The account text lives in strcuenta, strnumerocuenta, strclabe and
        ''' cuenta_pago, which are separate strings with no length or character check.
        ''' </summary>
        Public Property intbanco() As Integer
            Get
                Return Me.intbancoField
            End Get
            Set
                Me.intbancoField = value
            End Set
        End Property
        
        Public Property strcuenta() As String
            Get
                Return Me.strcuentaField
            End Get
            Set
                Me.strcuentaField = value
            End Set
        End Property
        
        Public Property intvendedor() As Integer
            Get
                Return Me.intvendedorField
            End Get
            Set
                Me.intvendedorField = value
            End Set
        End Property
        
        Public Property intZonaCob() As Integer
            Get
                Return Me.intZonaCobField
            End Get
            Set
                Me.intZonaCobField = value
            End Set
        End Property
        
        Public Property strContacto() As String
            Get
                Return Me.strContactoField
            End Get
            Set
                Me.strContactoField = value
            End Set
        End Property
        
        Public Property strEmail() As String
            Get
                Return Me.strEmailField
            End Get
            Set
                Me.strEmailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' centrifugado and comision are Double, with no bounds. Negative values or values above
        ''' 100 are kept as given.
        ''' </summary>
        Public Property centrifugado() As Double
            Get
                Return Me.centrifugadoField
            End Get
            Set
                Me.centrifugadoField = value
            End Set
        End Property
        
        Public Property comision() As Double
            Get
                Return Me.comisionField
            End Get
            Set
                Me.comisionField = value
            End Set
        End Property
        
        Public Property nombre_ciudad() As String
            Get
                Return Me.nombre_ciudadField
            End Get
            Set
                Me.nombre_ciudadField = value
            End Set
        End Property
        
        Public Property nombre_banco() As String
            Get
                Return Me.nombre_bancoField
            End Get
            Set
                Me.nombre_bancoField = value
            End Set
        End Property
        
        Public Property nombre_vendedor() As String
            Get
                Return Me.nombre_vendedorField
            End Get
            Set
                Me.nombre_vendedorField = value
            End Set
        End Property
        
        Public Property nombre_zonacobranza() As String
            Get
                Return Me.nombre_zonacobranzaField
            End Get
            Set
                Me.nombre_zonacobranzaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The capital F in the property name makes the element FleteFijo. Because it is an
        ''' Integer, element text such as 12.5 makes deserialization throw.
        ''' </summary>
        Public Property FleteFijo() As Integer
            Get
                Return Me.fleteFijoField
            End Get
            Set
                Me.fleteFijoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Integer despite the dbl prefix, like dblManiobraAparte, dblAvisoCancelacion and
        ''' dblFacGalones below. Only whole numbers fit. Assigning a Double such as 2.7 is a compile
        ''' error under Option Strict On, and it rounds to 3 under Option Strict Off.
        ''' </summary>
        Public Property dblManiobraFija() As Integer
            Get
                Return Me.dblManiobraFijaField
            End Get
            Set
                Me.dblManiobraFijaField = value
            End Set
        End Property
        
        Public Property dblManiobraAparte() As Integer
            Get
                Return Me.dblManiobraAparteField
            End Get
            Set
                Me.dblManiobraAparteField = value
            End Set
        End Property
        
        Public Property dblAvisoCancelacion() As Integer
            Get
                Return Me.dblAvisoCancelacionField
            End Get
            Set
                Me.dblAvisoCancelacionField = value
            End Set
        End Property
        
        Public Property dblFacGalones() As Integer
            Get
                Return Me.dblFacGalonesField
            End Get
            Set
                Me.dblFacGalonesField = value
            End Set
        End Property
        
        Public Property cuenta_pago() As String
            Get
                Return Me.cuenta_pagoField
            End Get
            Set
                Me.cuenta_pagoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' forma_pago is a String, not a code, so the class accepts any text and does not check it
        ''' against TiposPagos or any other list.
        ''' </summary>
        Public Property forma_pago() As String
            Get
                Return Me.forma_pagoField
            End Get
            Set
                Me.forma_pagoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' interior and exterior are independent strings. Either may be Nothing or empty without
        ''' affecting the other address fields.
        ''' </summary>
        Public Property interior() As String
            Get
                Return Me.interiorField
            End Get
            Set
                Me.interiorField = value
            End Set
        End Property
        
        Public Property exterior() As String
            Get
                Return Me.exteriorField
            End Get
            Set
                Me.exteriorField = value
            End Set
        End Property
        
        Public Property strnumerocuenta() As String
            Get
                Return Me.strnumerocuentaField
            End Get
            Set
                Me.strnumerocuentaField = value
            End Set
        End Property
        
        Public Property strclabe() As String
            Get
                Return Me.strclabeField
            End Get
            Set
                Me.strclabeField = value
            End Set
        End Property
        
        Public Property streess() As String
            Get
                Return Me.streessField
            End Get
            Set
                Me.streessField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three dblDescuentoPorcentual values are Decimal and stored as given. The class
        ''' applies none of them and places no bounds, so negative values or values above 100 pass
        ''' through unchanged.
        ''' </summary>
        Public Property dblDescuentoPorcentualFlete() As Decimal
            Get
                Return Me.dblDescuentoPorcentualFleteField
            End Get
            Set
                Me.dblDescuentoPorcentualFleteField = value
            End Set
        End Property
        
        Public Property dblDescuentoPorcentualProducto() As Decimal
            Get
                Return Me.dblDescuentoPorcentualProductoField
            End Get
            Set
                Me.dblDescuentoPorcentualProductoField = value
            End Set
        End Property
        
        Public Property dblDescuentoPorcentualProductoGasolina() As Decimal
            Get
                Return Me.dblDescuentoPorcentualProductoGasolinaField
            End Get
            Set
                Me.dblDescuentoPorcentualProductoGasolinaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' dblMargenComercial, dblVariableCalidad and dblMargenFijo are Decimal like the discounts,
        ''' despite the dbl prefix. Mixing them with the Double freight fields yields Double
        ''' results.
        ''' </summary>
        Public Property dblMargenComercial() As Decimal
            Get
                Return Me.dblMargenComercialField
            End Get
            Set
                Me.dblMargenComercialField = value
            End Set
        End Property
        
        Public Property dblVariableCalidad() As Decimal
            Get
                Return Me.dblVariableCalidadField
            End Get
            Set
                Me.dblVariableCalidadField = value
            End Set
        End Property
        
        Public Property dblMargenFijo() As Decimal
            Get
                Return Me.dblMargenFijoField
            End Get
            Set
                Me.dblMargenFijoField = value
            End Set
        End Property
        
        Public Property strSIIC() As String
            Get
                Return Me.strSIICField
            End Get
            Set
                Me.strSIICField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The capital C in the property name makes the element Credito_sucursal, while the field
        ''' is lowercase.
        ''' </summary>
        Public Property Credito_sucursal() As Decimal
            Get
                Return Me.credito_sucursalField
            End Get
            Set
                Me.credito_sucursalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Credito_sucursal, suma_facturas and suma_remisiones are held apart. No relation among
        ''' them is enforced here, so any comparison between credit and sums is done by the caller.
        ''' </summary>
        Public Property suma_facturas() As Decimal
            Get
                Return Me.suma_facturasField
            End Get
            Set
                Me.suma_facturasField = value
            End Set
        End Property
        
        Public Property suma_remisiones() As Decimal
            Get
                Return Me.suma_remisionesField
            End Get
            Set
                Me.suma_remisionesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' premium, magna, diesel and marino are independent Booleans, and any combination,
        ''' including all False, is allowed. An absent element reads as False, so "not sent" and
        ''' "False" look alike. XML text must be true, false, 1 or 0, and "True" with a capital
        ''' fails to parse.
        ''' </summary>
        Public Property premium() As Boolean
            Get
                Return Me.premiumField
            End Get
            Set
                Me.premiumField = value
            End Set
        End Property
        
        Public Property magna() As Boolean
            Get
                Return Me.magnaField
            End Get
            Set
                Me.magnaField = value
            End Set
        End Property
        
        Public Property diesel() As Boolean
            Get
                Return Me.dieselField
            End Get
            Set
                Me.dieselField = value
            End Set
        End Property
        
        Public Property marino() As Boolean
            Get
                Return Me.marinoField
            End Get
            Set
                Me.marinoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Latitud and Longitud are kept as strings, so there is no numeric parsing or range check.
        ''' A caller converting them with Double.Parse should pass CultureInfo.InvariantCulture, or
        ''' 19.43 can fail or misread under a culture that uses a comma as the decimal separator.
        ''' </summary>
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
    End Class
End Namespace
