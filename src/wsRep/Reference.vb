Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsRep
    
    ''' <summary>
    ''' Report row for voucher commissions, exchanged with the wsRep service through XmlSerializer.
    ''' Each public property maps to an XML element with the same name. If a property is renamed or
    ''' its case changes, the incoming element no longer matches. The serializer then skips that
    ''' element and leaves the property at Nothing, 0 or False, and raises no error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsqrySIO_Rep_ComisionVales
        
        ''' <summary>
        ''' Under Serializable these private fields, by name, form the binary serialization shape.
        ''' XmlSerializer works only through the public properties below.
        ''' </summary>
        Private strRFCField As String
        
        ''' <summary>
        ''' intClienteContado must arrive as xs:int text. A missing element leaves 0, but an empty
        ''' element such as &lt;intClienteContado/&gt; cannot be parsed as a number and makes
        ''' deserialization of the response fail.
        ''' </summary>
        Private intClienteContadoField As Integer
        
        ''' <summary>
        ''' A missing NomCliente element leaves Nothing, while an empty element gives an empty
        ''' string. Code that reads this value must handle both cases, because they arrive
        ''' differently.
        ''' </summary>
        Private nomClienteField As String
        
        ''' <summary>
        ''' The folio letter is kept as text next to the numeric dblFactura. Nothing here joins the
        ''' two into one identifier; any combined folio is built by the caller.
        ''' </summary>
        Private strLetraFolioField As String
        
        ''' <summary>
        ''' dblFactura is declared Integer. A fractional value or one outside the Int32 range in the
        ''' response makes deserialization of the whole response throw, rather than rounding it.
        ''' </summary>
        Private dblFacturaField As Integer
        
        ''' <summary>
        ''' Date maps to xs:dateTime. A value that carries an offset is converted to local time when
        ''' read. A missing element leaves Date.MinValue.
        ''' </summary>
        Private datFechaField As Date
        
        ''' <summary>
        ''' Decimal maps to xs:decimal, so the amounts arrive exactly, without binary floating-point
        ''' rounding.
        ''' </summary>
        Private valesField As Decimal
        
        ''' <summary>
        ''' Decimal amounts are written and read with the invariant culture: a period as the decimal
        ''' separator and no digit grouping, whatever the machine's regional settings. A response
        ''' value such as "1,234.50" cannot be parsed and makes the read fail.
        ''' </summary>
        Private comisionField As Decimal
        
        ''' <summary>
        ''' ComisionTarjeta is a separate element. It is not added to or taken from Comision
        ''' anywhere in this class.
        ''' </summary>
        Private comisionTarjetaField As Decimal
        
        ''' <summary>
        ''' dblTotal is whatever the service sent, and changing Vales or either commission does not
        ''' update it. If a caller sums the amounts itself, Decimal keeps the sum exact: 0.10 plus
        ''' 0.20 gives 0.30, where Double gives 0.30000000000000004.
        ''' </summary>
        Private dblTotalField As Decimal
        
        ''' <summary>
        ''' There is no DetalladoSpecified member, so this Boolean is always written. False cannot
        ''' be told apart from "not set".
        ''' </summary>
        Private detalladoField As Boolean
        
        ''' <summary>
        ''' The dates are kept as text and are not parsed here. Their format is whatever the service
        ''' sends, so any parsing or comparison is up to the caller.
        ''' </summary>
        Private fechaIniField As String
        
        ''' <summary>
        ''' FechaFin is not compared with FechaIni here, so a range whose end text comes before its
        ''' start is carried as it is.
        ''' </summary>
        Private fechaFinField As String
        
        ''' <summary>
        ''' NomEstacion is plain text and is not matched against any station number in this class.
        ''' </summary>
        Private nomEstacionField As String
        
        ''' <summary>
        ''' The getter returns the backing field and the setter stores the value with no trimming,
        ''' check or change notification. Every property in this class follows that pattern, so
        ''' XmlSerializer's assignments during deserialization go straight into the fields.
        ''' </summary>
        Public Property strRFC() As String
            Get
                Return Me.strRFCField
            End Get
            Set
                Me.strRFCField = value
            End Set
        End Property
        
        Public Property intClienteContado() As Integer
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
        
        ''' <summary>
        ''' The property type is Integer, matching its field. A caller that stores the result in a
        ''' Decimal or Double widens it without loss, but there is never a fractional part to keep.
        ''' </summary>
        Public Property dblFactura() As Integer
            Get
                Return Me.dblFacturaField
            End Get
            Set
                Me.dblFacturaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With the serializer's round-trip handling, a value ending in "Z" is read with Kind Utc
        ''' and is not shifted, and a value without any suffix is read with Kind Unspecified. When
        ''' the object is serialized again, each kind is written back in the same style.
        ''' </summary>
        Public Property datFecha() As Date
            Get
                Return Me.datFechaField
            End Get
            Set
                Me.datFechaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Vales, Comision, ComisionTarjeta and dblTotal are set one by one and never validated
        ''' against each other, so any mix of signs or sizes is accepted.
        ''' </summary>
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
        
        Public Property Detallado() As Boolean
            Get
                Return Me.detalladoField
            End Get
            Set
                Me.detalladoField = value
            End Set
        End Property
        
        Public Property FechaIni() As String
            Get
                Return Me.fechaIniField
            End Get
            Set
                Me.fechaIniField = value
            End Set
        End Property
        
        Public Property FechaFin() As String
            Get
                Return Me.fechaFinField
            End Get
            Set
                Me.fechaFinField = value
            End Set
        End Property
        
        Public Property NomEstacion() As String
            Get
                Return Me.nomEstacionField
            End Get
            Set
                Me.nomEstacionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Vehicle card record with its limits, schedule and station rules. None of the value-type
    ''' members has a matching Specified member. So when an instance is serialized, every unset
    ''' Integer, Decimal and Boolean is sent as 0 or false, never left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Vehiculos
        
        ''' <summary>
        ''' NomCompleto is plain text. A missing element leaves Nothing, and an unset value is left
        ''' out when the object is serialized.
        ''' </summary>
        Private nomCompletoField As String
        
        ''' <summary>
        ''' Calle and Colonia are free text. No length limit or format is enforced in this class.
        ''' </summary>
        Private calleField As String
        
        Private coloniaField As String
        
        ''' <summary>
        ''' NoCliente, Clave and NoTarjeta are Int32. A response value above 2147483647 fails
        ''' deserialization.
        ''' </summary>
        Private noClienteField As Integer
        
        ''' <summary>
        ''' Clave and NoCliente are separate Int32 elements. Nothing in this class ties one to the
        ''' other or checks that they refer to the same record.
        ''' </summary>
        Private claveField As Integer
        
        ''' <summary>
        ''' Because NoTarjeta is an Integer, leading zeros in the response are lost: "000123" is
        ''' read as 123 and is written back as "123". A caller that needs the exact card text cannot
        ''' recover it from this field.
        ''' </summary>
        Private noTarjetaField As Integer
        
        ''' <summary>
        ''' TpTarjeta is text with no allowed values checked here.
        ''' </summary>
        Private tpTarjetaField As String
        
        ''' <summary>
        ''' Modelo is text while Axo is numeric. The two are separate elements and are not checked
        ''' against each other.
        ''' </summary>
        Private modeloField As String
        
        ''' <summary>
        ''' Axo is read as xs:int. "2015" becomes 2015, while an empty element makes deserialization
        ''' fail. No range of years is checked.
        ''' </summary>
        Private axoField As Integer
        
        ''' <summary>
        ''' Placas is kept as text, so letters, dashes and leading zeros survive unchanged.
        ''' </summary>
        Private placasField As String
        
        Private informacionAdicionalField As String
        
        ''' <summary>
        ''' Expiracion is a plain Integer. No date format or range is checked here.
        ''' </summary>
        Private expiracionField As Integer
        
        ''' <summary>
        ''' CodDeAutorizacion and CodDeRestriccion are bare Integers with no list of codes defined
        ''' here. An unset code is sent as 0, which the service cannot tell apart from a code
        ''' deliberately set to 0.
        ''' </summary>
        Private codDeAutorizacionField As Integer
        
        Private codDeRestriccionField As Integer
        
        ''' <summary>
        ''' SiteAutorizado is a single Integer, separate from the Estaciones text and from
        ''' AutorizadoEnTodas. Setting one does not change the others.
        ''' </summary>
        Private siteAutorizadoField As Integer
        
        ''' <summary>
        ''' NoDepartamento is a number only. No department name travels with it in this class.
        ''' </summary>
        Private noDepartamentoField As Integer
        
        ''' <summary>
        ''' TipoSaldo and Periodo are free text. No allowed values are enforced in this class.
        ''' </summary>
        Private tipoSaldoField As String
        
        ''' <summary>
        ''' The litre and amount limits and balances are independent Decimal values. The class does
        ''' not check or keep any relation between a limit and its balance.
        ''' </summary>
        Private limiteLitrosField As Decimal
        
        ''' <summary>
        ''' Nothing here keeps a balance below its limit. For example, LimiteLitros 500.000 together
        ''' with SaldoLitros 620.000 is stored and sent without complaint.
        ''' </summary>
        Private saldoLitrosField As Decimal
        
        ''' <summary>
        ''' LimiteCarga, LimiteDiario and LimitePeriodo are three unrelated Decimals. A per-load
        ''' limit above the daily limit is accepted.
        ''' </summary>
        Private limiteCargaField As Decimal
        
        Private periodoField As String
        
        ''' <summary>
        ''' LimiteDiario is not linked to FrecuenciaDiaria or to any balance field in this class.
        ''' </summary>
        Private limiteDiarioField As Decimal
        
        ''' <summary>
        ''' FechaUltimaCarga is a String, unlike the Date fields elsewhere. It holds the text
        ''' exactly as received.
        ''' </summary>
        Private fechaUltimaCargaField As String
        
        ''' <summary>
        ''' LimitePeriodo and SaldoPeriodo are carried with no link to the Periodo text. The class
        ''' does not interpret the period to reset or check the balance.
        ''' </summary>
        Private limitePeriodoField As Decimal
        
        Private saldoPeriodoField As Decimal
        
        ''' <summary>
        ''' NIP and NIPS are separate elements, Integer and String. Setting one does not change the
        ''' other.
        ''' </summary>
        Private nIPField As Integer
        
        ''' <summary>
        ''' NIPS keeps text exactly, so "0123" stays "0123". NIP, being an Integer, would hold 123
        ''' for the same text and write it back without the leading zero.
        ''' </summary>
        Private nIPSField As String
        
        ''' <summary>
        ''' IDBoton is text and is kept exactly as received.
        ''' </summary>
        Private iDBotonField As String
        
        ''' <summary>
        ''' Booleans are read as xs:boolean, which accepts only "true", "false", "1" and "0" in that
        ''' exact lower case. "True" or "yes" makes deserialization fail, and on write the value is
        ''' always "true" or "false".
        ''' </summary>
        Private validarKilometrajeField As Boolean
        
        ''' <summary>
        ''' ValidarKilometraje, Kilometraje and LimiteKM are stored side by side. Nothing here ties
        ''' them together or checks them.
        ''' </summary>
        Private kilometrajeField As Integer
        
        ''' <summary>
        ''' Autorizado is independent of AutorizadoEnTodas and of the day and hour fields. No
        ''' combined authorization is computed here.
        ''' </summary>
        Private autorizadoField As Boolean
        
        ''' <summary>
        ''' The seven day flags are independent Booleans. A new instance has every day False.
        ''' </summary>
        Private lunesField As Boolean
        
        Private martesField As Boolean
        
        Private miercolesField As Boolean
        
        Private juevesField As Boolean
        
        Private viernesField As Boolean
        
        Private sabadoField As Boolean
        
        Private domingoField As Boolean
        
        ''' <summary>
        ''' HoraIni, HoraFin, HoraIni2 and HoraFin2 are plain Integers. The class checks neither
        ''' their range nor their order.
        ''' </summary>
        Private horaIniField As Integer
        
        ''' <summary>
        ''' A HoraFin smaller than HoraIni is stored and sent unchanged. Any wrap-around meaning is
        ''' left to the service.
        ''' </summary>
        Private horaFinField As Integer
        
        Private horaIni2Field As Integer
        
        ''' <summary>
        ''' The second window, HoraIni2 to HoraFin2, is not checked for overlap with the first one.
        ''' </summary>
        Private horaFin2Field As Integer
        
        ''' <summary>
        ''' FrecuenciaDiaria is a count held as Int32, with no relation to LimiteDiario kept here.
        ''' </summary>
        Private frecuenciaDiariaField As Integer
        
        ''' <summary>
        ''' AutorizadoEnTodas and the Estaciones text are separate elements. Nothing here keeps them
        ''' consistent.
        ''' </summary>
        Private autorizadoEnTodasField As Boolean
        
        ''' <summary>
        ''' Estaciones is a single string. No list inside it is split or parsed in this class, so
        ''' its inner format is whatever the service uses.
        ''' </summary>
        Private estacionesField As String
        
        ''' <summary>
        ''' Modificado is text, not a Date, so no date parsing or time-zone shift happens on it.
        ''' </summary>
        Private modificadoField As String
        
        ''' <summary>
        ''' ValidaEmpleado is a plain flag with no link to any employee field in this class.
        ''' </summary>
        Private validaEmpleadoField As Boolean
        
        ''' <summary>
        ''' Despite its name, bitUniversal is an xs:boolean. "1" in a response reads as True, but it
        ''' is written back as "true", not "1".
        ''' </summary>
        Private bitUniversalField As Boolean
        
        ''' <summary>
        ''' TipoDespacho is an Integer with no set of allowed values defined here.
        ''' </summary>
        Private tipoDespachoField As Integer
        
        ''' <summary>
        ''' LimiteKM and Kilometraje are both Int32. A caller comparing them works in Integer
        ''' arithmetic, and nothing here performs that comparison.
        ''' </summary>
        Private limiteKMField As Integer
        
        ''' <summary>
        ''' NomRes and NomAut are separate text elements and are not checked against NomCompleto.
        ''' </summary>
        Private nomResField As String
        
        Private nomAutField As String
        
        Public Property NomCompleto() As String
            Get
                Return Me.nomCompletoField
            End Get
            Set
                Me.nomCompletoField = value
            End Set
        End Property
        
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
        ''' NoCliente, Clave and NoTarjeta are set independently. Assigning one through this
        ''' property leaves the other two as they were.
        ''' </summary>
        Public Property NoCliente() As Integer
            Get
                Return Me.noClienteField
            End Get
            Set
                Me.noClienteField = value
            End Set
        End Property
        
        Public Property Clave() As Integer
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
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
        
        Public Property TpTarjeta() As String
            Get
                Return Me.tpTarjetaField
            End Get
            Set
                Me.tpTarjetaField = value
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
        
        Public Property Expiracion() As Integer
            Get
                Return Me.expiracionField
            End Get
            Set
                Me.expiracionField = value
            End Set
        End Property
        
        Public Property CodDeAutorizacion() As Integer
            Get
                Return Me.codDeAutorizacionField
            End Get
            Set
                Me.codDeAutorizacionField = value
            End Set
        End Property
        
        Public Property CodDeRestriccion() As Integer
            Get
                Return Me.codDeRestriccionField
            End Get
            Set
                Me.codDeRestriccionField = value
            End Set
        End Property
        
        Public Property SiteAutorizado() As Integer
            Get
                Return Me.siteAutorizadoField
            End Get
            Set
                Me.siteAutorizadoField = value
            End Set
        End Property
        
        Public Property NoDepartamento() As Integer
            Get
                Return Me.noDepartamentoField
            End Get
            Set
                Me.noDepartamentoField = value
            End Set
        End Property
        
        Public Property TipoSaldo() As String
            Get
                Return Me.tipoSaldoField
            End Get
            Set
                Me.tipoSaldoField = value
            End Set
        End Property
        
        Public Property LimiteLitros() As Decimal
            Get
                Return Me.limiteLitrosField
            End Get
            Set
                Me.limiteLitrosField = value
            End Set
        End Property
        
        Public Property SaldoLitros() As Decimal
            Get
                Return Me.saldoLitrosField
            End Get
            Set
                Me.saldoLitrosField = value
            End Set
        End Property
        
        Public Property LimiteCarga() As Decimal
            Get
                Return Me.limiteCargaField
            End Get
            Set
                Me.limiteCargaField = value
            End Set
        End Property
        
        Public Property Periodo() As String
            Get
                Return Me.periodoField
            End Get
            Set
                Me.periodoField = value
            End Set
        End Property
        
        Public Property LimiteDiario() As Decimal
            Get
                Return Me.limiteDiarioField
            End Get
            Set
                Me.limiteDiarioField = value
            End Set
        End Property
        
        Public Property FechaUltimaCarga() As String
            Get
                Return Me.fechaUltimaCargaField
            End Get
            Set
                Me.fechaUltimaCargaField = value
            End Set
        End Property
        
        Public Property LimitePeriodo() As Decimal
            Get
                Return Me.limitePeriodoField
            End Get
            Set
                Me.limitePeriodoField = value
            End Set
        End Property
        
        Public Property SaldoPeriodo() As Decimal
            Get
                Return Me.saldoPeriodoField
            End Get
            Set
                Me.saldoPeriodoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting NIP stores only the number. NIPS is not updated, so the two can hold different
        ''' values at the same time.
        ''' </summary>
        Public Property NIP() As Integer
            Get
                Return Me.nIPField
            End Get
            Set
                Me.nIPField = value
            End Set
        End Property
        
        Public Property NIPS() As String
            Get
                Return Me.nIPSField
            End Get
            Set
                Me.nIPSField = value
            End Set
        End Property
        
        Public Property IDBoton() As String
            Get
                Return Me.iDBotonField
            End Get
            Set
                Me.iDBotonField = value
            End Set
        End Property
        
        Public Property ValidarKilometraje() As Boolean
            Get
                Return Me.validarKilometrajeField
            End Get
            Set
                Me.validarKilometrajeField = value
            End Set
        End Property
        
        Public Property Kilometraje() As Integer
            Get
                Return Me.kilometrajeField
            End Get
            Set
                Me.kilometrajeField = value
            End Set
        End Property
        
        Public Property Autorizado() As Boolean
            Get
                Return Me.autorizadoField
            End Get
            Set
                Me.autorizadoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each day property writes only its own flag. To allow every day, a caller must set all
        ''' seven, because a new instance starts with every day False.
        ''' </summary>
        Public Property Lunes() As Boolean
            Get
                Return Me.lunesField
            End Get
            Set
                Me.lunesField = value
            End Set
        End Property
        
        Public Property Martes() As Boolean
            Get
                Return Me.martesField
            End Get
            Set
                Me.martesField = value
            End Set
        End Property
        
        Public Property Miercoles() As Boolean
            Get
                Return Me.miercolesField
            End Get
            Set
                Me.miercolesField = value
            End Set
        End Property
        
        Public Property Jueves() As Boolean
            Get
                Return Me.juevesField
            End Get
            Set
                Me.juevesField = value
            End Set
        End Property
        
        Public Property Viernes() As Boolean
            Get
                Return Me.viernesField
            End Get
            Set
                Me.viernesField = value
            End Set
        End Property
        
        Public Property Sabado() As Boolean
            Get
                Return Me.sabadoField
            End Get
            Set
                Me.sabadoField = value
            End Set
        End Property
        
        Public Property Domingo() As Boolean
            Get
                Return Me.domingoField
            End Get
            Set
                Me.domingoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The hour properties store the Integer exactly as given. No conversion to or from a time
        ''' of day takes place in this class.
        ''' </summary>
        Public Property HoraIni() As Integer
            Get
                Return Me.horaIniField
            End Get
            Set
                Me.horaIniField = value
            End Set
        End Property
        
        Public Property HoraFin() As Integer
            Get
                Return Me.horaFinField
            End Get
            Set
                Me.horaFinField = value
            End Set
        End Property
        
        Public Property HoraIni2() As Integer
            Get
                Return Me.horaIni2Field
            End Get
            Set
                Me.horaIni2Field = value
            End Set
        End Property
        
        Public Property HoraFin2() As Integer
            Get
                Return Me.horaFin2Field
            End Get
            Set
                Me.horaFin2Field = value
            End Set
        End Property
        
        Public Property FrecuenciaDiaria() As Integer
            Get
                Return Me.frecuenciaDiariaField
            End Get
            Set
                Me.frecuenciaDiariaField = value
            End Set
        End Property
        
        Public Property AutorizadoEnTodas() As Boolean
            Get
                Return Me.autorizadoEnTodasField
            End Get
            Set
                Me.autorizadoEnTodasField = value
            End Set
        End Property
        
        Public Property Estaciones() As String
            Get
                Return Me.estacionesField
            End Get
            Set
                Me.estacionesField = value
            End Set
        End Property
        
        Public Property Modificado() As String
            Get
                Return Me.modificadoField
            End Get
            Set
                Me.modificadoField = value
            End Set
        End Property
        
        Public Property ValidaEmpleado() As Boolean
            Get
                Return Me.validaEmpleadoField
            End Get
            Set
                Me.validaEmpleadoField = value
            End Set
        End Property
        
        Public Property bitUniversal() As Boolean
            Get
                Return Me.bitUniversalField
            End Get
            Set
                Me.bitUniversalField = value
            End Set
        End Property
        
        Public Property TipoDespacho() As Integer
            Get
                Return Me.tipoDespachoField
            End Get
            Set
                Me.tipoDespachoField = value
            End Set
        End Property
        
        Public Property LimiteKM() As Integer
            Get
                Return Me.limiteKMField
            End Get
            Set
                Me.limiteKMField = value
            End Set
        End Property
        
        Public Property NomRes() As String
            Get
                Return Me.nomResField
            End Get
            Set
                Me.nomResField = value
            End Set
        End Property
        
        Public Property NomAut() As String
            Get
                Return Me.nomAutField
            End Get
            Set
                Me.nomAutField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Summary row of the debit report. SaldoI, Consumos and Pagos are only carried here; the class
    ''' computes no balance from them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class pa_ResumenDebito
        
        ''' <summary>
        ''' Clave here is Int32 like Clave in Vehiculos. Nothing in this class links a summary row
        ''' to a vehicle record.
        ''' </summary>
        Private claveField As Integer
        
        Private nomCompletoField As String
        
        ''' <summary>
        ''' Decimal keeps the scale of the response text. "250.50" is held with two decimals and
        ''' prints as 250.50, while "250.5" prints as 250.5.
        ''' </summary>
        Private saldoIField As Decimal
        
        ''' <summary>
        ''' Consumos and Pagos are read as they stand. Their signs are not normalized, so a negative
        ''' value in the response stays negative.
        ''' </summary>
        Private consumosField As Decimal
        
        Private pagosField As Decimal
        
        ''' <summary>
        ''' The getter and setter only read and write the field. The summary has no constructor or
        ''' method that fills it, so its values come from deserialization or from the caller.
        ''' </summary>
        Public Property Clave() As Integer
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        Public Property NomCompleto() As String
            Get
                Return Me.nomCompletoField
            End Get
            Set
                Me.nomCompletoField = value
            End Set
        End Property
        
        Public Property SaldoI() As Decimal
            Get
                Return Me.saldoIField
            End Get
            Set
                Me.saldoIField = value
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
        
        Public Property Pagos() As Decimal
            Get
                Return Me.pagosField
            End Get
            Set
                Me.pagosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Query parameters for the debit summary. Mes, Anio and Zona are always sent, 0 included, and
    ''' no range is checked here. A month of 0 or 13 reaches the service as it is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class pa_ResumenDebito_Param
        
        Private mesField As Integer
        
        ''' <summary>
        ''' Anio is stored exactly as set. A two-digit year such as 24 is sent as 24 and is not
        ''' widened to a four-digit year.
        ''' </summary>
        Private anioField As Integer
        
        ''' <summary>
        ''' Zona is a bare Integer with no list of zones defined in this class.
        ''' </summary>
        Private zonaField As Integer
        
        Public Property Mes() As Integer
            Get
                Return Me.mesField
            End Get
            Set
                Me.mesField = value
            End Set
        End Property
        
        Public Property Anio() As Integer
            Get
                Return Me.anioField
            End Get
            Set
                Me.anioField = value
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
    
    ''' <summary>
    ''' Account statement row. It holds both the per-client totals (SaldoI, Consumos, Pagos, SaldoF)
    ''' and the movement details (fecha, movimiento, litros, cargo, abono). The class does not
    ''' compute SaldoF from the other totals.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class pa_ObtenECuenta
        
        ''' <summary>
        ''' Clave and nocliente are two separate Int32 elements in each row. This class never sets
        ''' one from the other.
        ''' </summary>
        Private claveField As Integer
        
        Private nomCompletoField As String
        
        ''' <summary>
        ''' SaldoDebito is separate from SaldoI and SaldoF. Each of the three holds whatever the
        ''' service sent.
        ''' </summary>
        Private saldoDebitoField As Decimal
        
        Private saldoIField As Decimal
        
        Private consumosField As Decimal
        
        Private pagosField As Decimal
        
        ''' <summary>
        ''' SaldoF is not refreshed when SaldoI, Consumos or Pagos are set, so editing a total
        ''' leaves the others stale.
        ''' </summary>
        Private saldoFField As Decimal
        
        ''' <summary>
        ''' This row uses the element nocliente, while pa_ObtenECuenta_Param uses NoCliente. These
        ''' are different element names, so copying a value between the two classes must be done by
        ''' code.
        ''' </summary>
        Private noclienteField As Integer
        
        Private fechaField As Date
        
        ''' <summary>
        ''' estacion is text here, whereas pa_RPagos carries its station as an Integer named
        ''' Estación. The two are separate shapes.
        ''' </summary>
        Private estacionField As String
        
        Private movimientoField As String
        
        ''' <summary>
        ''' litros is Decimal, so fractional litres from the response are kept exactly to the digits
        ''' that were sent.
        ''' </summary>
        Private litrosField As Decimal
        
        ''' <summary>
        ''' cargo and abono are independent. A row may carry both as nonzero, and neither sign is
        ''' restricted.
        ''' </summary>
        Private cargoField As Decimal
        
        Private abonoField As Decimal
        
        Public Property Clave() As Integer
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        Public Property NomCompleto() As String
            Get
                Return Me.nomCompletoField
            End Get
            Set
                Me.nomCompletoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SaldoDebito is passed through unchanged, just like the other totals in this row.
        ''' </summary>
        Public Property SaldoDebito() As Decimal
            Get
                Return Me.saldoDebitoField
            End Get
            Set
                Me.saldoDebitoField = value
            End Set
        End Property
        
        Public Property SaldoI() As Decimal
            Get
                Return Me.saldoIField
            End Get
            Set
                Me.saldoIField = value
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
        
        Public Property Pagos() As Decimal
            Get
                Return Me.pagosField
            End Get
            Set
                Me.pagosField = value
            End Set
        End Property
        
        Public Property SaldoF() As Decimal
            Get
                Return Me.saldoFField
            End Get
            Set
                Me.saldoFField = value
            End Set
        End Property
        
        ''' <summary>
        ''' These lower-case property names are the exact element names. XML names are
        ''' case-sensitive, so changing the case breaks the mapping and the value comes back at its
        ''' default.
        ''' </summary>
        Public Property nocliente() As Integer
            Get
                Return Me.noclienteField
            End Get
            Set
                Me.noclienteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' fecha is xs:dateTime. An offset in the response shifts it to local time, and a missing
        ''' element leaves Date.MinValue.
        ''' </summary>
        Public Property fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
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
        
        Public Property movimiento() As String
            Get
                Return Me.movimientoField
            End Get
            Set
                Me.movimientoField = value
            End Set
        End Property
        
        Public Property litros() As Decimal
            Get
                Return Me.litrosField
            End Get
            Set
                Me.litrosField = value
            End Set
        End Property
        
        Public Property cargo() As Decimal
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
            End Set
        End Property
        
        Public Property abono() As Decimal
            Get
                Return Me.abonoField
            End Get
            Set
                Me.abonoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Query parameters for the account statement. All three Integers are always sent, 0 included,
    ''' and no range is checked here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class pa_ObtenECuenta_Param
        
        ''' <summary>
        ''' Mes and Anio here are Int32 like those in pa_ResumenDebito_Param. Neither class checks
        ''' that the month and year form a real period.
        ''' </summary>
        Private mesField As Integer
        
        Private anioField As Integer
        
        ''' <summary>
        ''' NoCliente is Int32, so a client number above 2147483647 cannot be set here at all.
        ''' </summary>
        Private noClienteField As Integer
        
        Public Property Mes() As Integer
            Get
                Return Me.mesField
            End Get
            Set
                Me.mesField = value
            End Set
        End Property
        
        Public Property Anio() As Integer
            Get
                Return Me.anioField
            End Get
            Set
                Me.anioField = value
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
    
    ''' <summary>
    ''' Payment report row. It also carries Zona, FechaIni and FechaFin alongside the payment
    ''' fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class pa_RPagos
        
        ''' <summary>
        ''' The private field name also carries the accent. Under binary serialization that field
        ''' name is part of the stored shape.
        ''' </summary>
        Private estaciónField As Integer
        
        Private letraFolioField As String
        
        ''' <summary>
        ''' Factura is an Int32 without the dbl prefix used elsewhere. A fractional value in the
        ''' response makes deserialization fail.
        ''' </summary>
        Private facturaField As Integer
        
        Private noClienteField As Integer
        
        ''' <summary>
        ''' Tipo is text with no allowed values enforced here.
        ''' </summary>
        Private tipoField As String
        
        ''' <summary>
        ''' Fecha, FechaAlta, FechaIni and FechaFin are Date here, while the clsqry report classes
        ''' keep their range dates as String.
        ''' </summary>
        Private fechaField As Date
        
        ''' <summary>
        ''' Referencia and Banco are text, so leading zeros and mixed case in a reference are kept
        ''' exactly.
        ''' </summary>
        Private referenciaField As String
        
        Private bancoField As String
        
        ''' <summary>
        ''' Importe is Decimal with no sign rule. A negative amount is stored and sent unchanged.
        ''' </summary>
        Private importeField As Decimal
        
        Private usuarioAltaField As String
        
        ''' <summary>
        ''' FechaAlta is a separate Date from Fecha. Nothing checks that one comes before the other.
        ''' </summary>
        Private fechaAltaField As Date
        
        ''' <summary>
        ''' UsuarioAlta and MaquinaAlta are text exactly as received, with no lookup of the user or
        ''' machine here.
        ''' </summary>
        Private maquinaAltaField As String
        
        ''' <summary>
        ''' EsCargo is text, not Boolean. Any value the service sends is kept unchanged.
        ''' </summary>
        Private esCargoField As String
        
        ''' <summary>
        ''' Clave and NoCliente are both present in each payment row, as two separate Int32
        ''' elements.
        ''' </summary>
        Private claveField As Integer
        
        Private nomCompletoField As String
        
        ''' <summary>
        ''' Zona in the row is not compared with the Zona sent in pa_RPagos_Param. The row simply
        ''' carries whatever the service returned.
        ''' </summary>
        Private zonaField As Integer
        
        ''' <summary>
        ''' The range FechaIni to FechaFin is repeated in each row, and Fecha is not checked to fall
        ''' inside it.
        ''' </summary>
        Private fechaIniField As Date
        
        Private fechaFinField As Date
        
        ''' <summary>
        ''' The element name includes the accented letter. The service must send exactly "Estación"
        ''' for this to map; an unaccented "Estacion" is ignored and leaves 0.
        ''' </summary>
        Public Property Estación() As Integer
            Get
                Return Me.estaciónField
            End Get
            Set
                Me.estaciónField = value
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
        
        Public Property Factura() As Integer
            Get
                Return Me.facturaField
            End Get
            Set
                Me.facturaField = value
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
        
        Public Property Tipo() As String
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date cannot be Nothing. A missing element therefore shows as Date.MinValue, and a
        ''' caller can test for that value to find rows that lacked a date.
        ''' </summary>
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
        
        Public Property Banco() As String
            Get
                Return Me.bancoField
            End Get
            Set
                Me.bancoField = value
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
        
        Public Property UsuarioAlta() As String
            Get
                Return Me.usuarioAltaField
            End Get
            Set
                Me.usuarioAltaField = value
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
        
        Public Property MaquinaAlta() As String
            Get
                Return Me.maquinaAltaField
            End Get
            Set
                Me.maquinaAltaField = value
            End Set
        End Property
        
        Public Property EsCargo() As String
            Get
                Return Me.esCargoField
            End Get
            Set
                Me.esCargoField = value
            End Set
        End Property
        
        Public Property Clave() As Integer
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        Public Property NomCompleto() As String
            Get
                Return Me.nomCompletoField
            End Get
            Set
                Me.nomCompletoField = value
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
        
        Public Property FechaIni() As Date
            Get
                Return Me.fechaIniField
            End Get
            Set
                Me.fechaIniField = value
            End Set
        End Property
        
        Public Property FechaFin() As Date
            Get
                Return Me.fechaFinField
            End Get
            Set
                Me.fechaFinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Query parameters for the payment report. FechaIni and FechaFin are always written as
    ''' xs:dateTime. If they are unset, Date.MinValue is sent. A Local-kind Date is sent with the
    ''' machine's offset, and an Unspecified-kind one without any offset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class pa_RPagos_Param
        
        ''' <summary>
        ''' NoCliente and NoEs are sent even when unset, as 0. The class has no way to leave either
        ''' filter out of the request.
        ''' </summary>
        Private noClienteField As Integer
        
        ''' <summary>
        ''' The element here is NoEs, while the row class pa_RTransacciones uses NoES. XML names are
        ''' case-sensitive, so these are two different elements.
        ''' </summary>
        Private noEsField As Integer
        
        ''' <summary>
        ''' The full Date is sent, time part included. A value taken from Now carries its hours and
        ''' minutes into the request, so a range end set this way is not the end of the day.
        ''' </summary>
        Private fechaIniField As Date
        
        ''' <summary>
        ''' FechaFin is not compared with FechaIni. A reversed range reaches the service as it is.
        ''' </summary>
        Private fechaFinField As Date
        
        ''' <summary>
        ''' Orden and Zona are Integers with no range checked here. Zero is sent like any other
        ''' value.
        ''' </summary>
        Private ordenField As Integer
        
        ''' <summary>
        ''' Zona is sent as 0 when it has not been set, like every other Integer in this class.
        ''' </summary>
        Private zonaField As Integer
        
        Public Property NoCliente() As Integer
            Get
                Return Me.noClienteField
            End Get
            Set
                Me.noClienteField = value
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
        
        Public Property FechaIni() As Date
            Get
                Return Me.fechaIniField
            End Get
            Set
                Me.fechaIniField = value
            End Set
        End Property
        
        Public Property FechaFin() As Date
            Get
                Return Me.fechaFinField
            End Get
            Set
                Me.fechaFinField = value
            End Set
        End Property
        
        Public Property Orden() As Integer
            Get
                Return Me.ordenField
            End Get
            Set
                Me.ordenField = value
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
    
    ''' <summary>
    ''' Fuel transaction row. It combines transaction data with client, vehicle, department and
    ''' date-range fields in one flat record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class pa_RTransacciones
        
        ''' <summary>
        ''' NoES and NoSite are separate Int32 elements. Nothing in this class maps one to the
        ''' other.
        ''' </summary>
        Private noESField As Integer
        
        Private noSiteField As Integer
        
        Private fechaField As Date
        
        ''' <summary>
        ''' NoTransacc is Int32. A transaction number above 2147483647 in the response makes
        ''' deserialization fail.
        ''' </summary>
        Private noTransaccField As Integer
        
        ''' <summary>
        ''' NoDispensario and NoProducto are bare numbers with no lookup of names here.
        ''' </summary>
        Private noDispensarioField As Integer
        
        Private noProductoField As Integer
        
        ''' <summary>
        ''' Precio, Pesos and Litros are independent Decimals. The class neither computes nor checks
        ''' Pesos against Precio and Litros.
        ''' </summary>
        Private precioField As Decimal
        
        ''' <summary>
        ''' A caller that checks Pesos must compute the product itself. Decimal keeps it exact:
        ''' Precio 22.50 times Litros 40.000 gives 900.00000, with a scale of five decimals, which
        ''' then compares equal to a Pesos value of 900.00.
        ''' </summary>
        Private pesosField As Decimal
        
        Private litrosField As Decimal
        
        ''' <summary>
        ''' NoCliente, NoVehiculo and NoChofer are independent Int32 elements and are not checked
        ''' against each other.
        ''' </summary>
        Private noClienteField As Integer
        
        Private noVehiculoField As Integer
        
        Private noChoferField As Integer
        
        ''' <summary>
        ''' Odometro is Long (xs:long), unlike the other numeric fields, which are Int32. Option
        ''' Strict Off allows it to be assigned to an Integer without a cast. That conversion throws
        ''' OverflowException when the value is above the Int32 range.
        ''' </summary>
        Private odometroField As Long
        
        ''' <summary>
        ''' Impreso is always serialized, because there is no Specified companion.
        ''' </summary>
        Private impresoField As Boolean
        
        ''' <summary>
        ''' FechaAlta is carried next to Fecha. No order between the two is checked.
        ''' </summary>
        Private fechaAltaField As Date
        
        ''' <summary>
        ''' NoEmprFact and NoEmpr are separate elements and may differ. Neither is derived from the
        ''' other in this class.
        ''' </summary>
        Private noEmprFactField As Integer
        
        ''' <summary>
        ''' strIDTransaccion, FolioVE and Referencia are text identifiers. Leading zeros and their
        ''' format are kept as received.
        ''' </summary>
        Private strIDTransaccionField As String
        
        Private folioVEField As String
        
        Private referenciaField As String
        
        ''' <summary>
        ''' EsCargo is text, as in pa_RPagos, so its values pass through unchanged.
        ''' </summary>
        Private esCargoField As String
        
        Private claveField As Integer
        
        Private nomCompletoField As String
        
        Private noEmprField As Integer
        
        ''' <summary>
        ''' TipoCliente and EsPertenece are free text with no allowed values checked here.
        ''' </summary>
        Private tipoClienteField As String
        
        Private esPerteneceField As String
        
        ''' <summary>
        ''' Nombre is a separate element from NomCompleto. The two are not compared and may hold
        ''' different text.
        ''' </summary>
        Private nombreField As String
        
        Private modeloField As String
        
        ''' <summary>
        ''' Axo is an Int32 year field like the one in Vehiculos. An empty element makes
        ''' deserialization fail.
        ''' </summary>
        Private axoField As Integer
        
        Private placasField As String
        
        ''' <summary>
        ''' InformacionAdicional and Placas are free text. A missing element leaves Nothing, not an
        ''' empty string.
        ''' </summary>
        Private informacionAdicionalField As String
        
        ''' <summary>
        ''' NoDepartamento and NomDep arrive together but are not validated against each other. The
        ''' name is not looked up from the number.
        ''' </summary>
        Private noDepartamentoField As Integer
        
        Private nomDepField As String
        
        ''' <summary>
        ''' FechaSola is a full Date like the others. Nothing here removes its time part.
        ''' </summary>
        Private fechaSolaField As Date
        
        ''' <summary>
        ''' FechaIni and FechaFin repeat the query range in each row, and Fecha is not checked to
        ''' fall inside it.
        ''' </summary>
        Private fechaIniField As Date
        
        Private fechaFinField As Date
        
        Public Property NoES() As Integer
            Get
                Return Me.noESField
            End Get
            Set
                Me.noESField = value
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
        
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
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
        
        Public Property NoProducto() As Integer
            Get
                Return Me.noProductoField
            End Get
            Set
                Me.noProductoField = value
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
        
        Public Property Litros() As Decimal
            Get
                Return Me.litrosField
            End Get
            Set
                Me.litrosField = value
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
        
        Public Property NoChofer() As Integer
            Get
                Return Me.noChoferField
            End Get
            Set
                Me.noChoferField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is Long, so an odometer value such as 3000000000, above the Int32 maximum,
        ''' is held here without error.
        ''' </summary>
        Public Property Odometro() As Long
            Get
                Return Me.odometroField
            End Get
            Set
                Me.odometroField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Impreso is written as "true" or "false" and read only from "true", "false", "1" or "0".
        ''' </summary>
        Public Property Impreso() As Boolean
            Get
                Return Me.impresoField
            End Get
            Set
                Me.impresoField = value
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
        
        Public Property NoEmprFact() As Integer
            Get
                Return Me.noEmprFactField
            End Get
            Set
                Me.noEmprFactField = value
            End Set
        End Property
        
        Public Property strIDTransaccion() As String
            Get
                Return Me.strIDTransaccionField
            End Get
            Set
                Me.strIDTransaccionField = value
            End Set
        End Property
        
        Public Property FolioVE() As String
            Get
                Return Me.folioVEField
            End Get
            Set
                Me.folioVEField = value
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
        
        Public Property EsCargo() As String
            Get
                Return Me.esCargoField
            End Get
            Set
                Me.esCargoField = value
            End Set
        End Property
        
        Public Property Clave() As Integer
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        Public Property NomCompleto() As String
            Get
                Return Me.nomCompletoField
            End Get
            Set
                Me.nomCompletoField = value
            End Set
        End Property
        
        Public Property NoEmpr() As Integer
            Get
                Return Me.noEmprField
            End Get
            Set
                Me.noEmprField = value
            End Set
        End Property
        
        Public Property TipoCliente() As String
            Get
                Return Me.tipoClienteField
            End Get
            Set
                Me.tipoClienteField = value
            End Set
        End Property
        
        Public Property EsPertenece() As String
            Get
                Return Me.esPerteneceField
            End Get
            Set
                Me.esPerteneceField = value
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
        
        Public Property NoDepartamento() As Integer
            Get
                Return Me.noDepartamentoField
            End Get
            Set
                Me.noDepartamentoField = value
            End Set
        End Property
        
        Public Property NomDep() As String
            Get
                Return Me.nomDepField
            End Get
            Set
                Me.nomDepField = value
            End Set
        End Property
        
        Public Property FechaSola() As Date
            Get
                Return Me.fechaSolaField
            End Get
            Set
                Me.fechaSolaField = value
            End Set
        End Property
        
        Public Property FechaIni() As Date
            Get
                Return Me.fechaIniField
            End Get
            Set
                Me.fechaIniField = value
            End Set
        End Property
        
        Public Property FechaFin() As Date
            Get
                Return Me.fechaFinField
            End Get
            Set
                Me.fechaFinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Query parameters for the transaction report. Every Integer and Date member is always sent. A
    ''' Nothing string is left out of the request, while an empty string is sent as an empty
    ''' element. The service receives these two cases differently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class pa_RTransacciones_Param
        
        ''' <summary>
        ''' Every filter below is sent even when unset, so an unset NoCliente reaches the service as
        ''' 0. The class cannot express "no filter" other than by that value.
        ''' </summary>
        Private noClienteField As Integer
        
        Private noVehiculoField As Integer
        
        ''' <summary>
        ''' The element name NoEs matches pa_RPagos_Param, not the NoES used by the row class.
        ''' </summary>
        Private noEsField As Integer
        
        Private noProductoField As Integer
        
        ''' <summary>
        ''' FechaIni and FechaFin are sent with their time part and DateTimeKind, and no order check
        ''' is made between them.
        ''' </summary>
        Private fechaIniField As Date
        
        Private fechaFinField As Date
        
        ''' <summary>
        ''' Credito and Debito are Strings, not Booleans. Whatever text is set is passed through
        ''' without a check.
        ''' </summary>
        Private creditoField As String
        
        ''' <summary>
        ''' Debito is independent of Credito. Both may be set, both may be Nothing, and nothing here
        ''' makes them exclusive.
        ''' </summary>
        Private debitoField As String
        
        ''' <summary>
        ''' Orden is sent as it is, and no allowed values are checked here.
        ''' </summary>
        Private ordenField As Integer
        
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
        
        Public Property FechaIni() As Date
            Get
                Return Me.fechaIniField
            End Get
            Set
                Me.fechaIniField = value
            End Set
        End Property
        
        Public Property FechaFin() As Date
            Get
                Return Me.fechaFinField
            End Get
            Set
                Me.fechaFinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Credito to Nothing leaves the element out of the request, while setting it to an
        ''' empty string sends an empty element.
        ''' </summary>
        Public Property Credito() As String
            Get
                Return Me.creditoField
            End Get
            Set
                Me.creditoField = value
            End Set
        End Property
        
        Public Property Debito() As String
            Get
                Return Me.debitoField
            End Get
            Set
                Me.debitoField = value
            End Set
        End Property
        
        Public Property Orden() As Integer
            Get
                Return Me.ordenField
            End Get
            Set
                Me.ordenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Report row for collected notes. Its range dates and month are text, and the year is numeric.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsqrySIO_Rep_NotasCobradas
        
        ''' <summary>
        ''' intEstatus is declared String. The status is carried as text, and no numeric conversion
        ''' happens here.
        ''' </summary>
        Private intEstatusField As String
        
        ''' <summary>
        ''' The accented name is the element name. The service must send exactly "intAño" for the
        ''' year to map; otherwise it stays 0.
        ''' </summary>
        Private intAñoField As Integer
        
        ''' <summary>
        ''' Mes is a String. Sorting by it sorts text, not month order.
        ''' </summary>
        Private mesField As String
        
        ''' <summary>
        ''' strNombre is plain text, and a missing element leaves Nothing.
        ''' </summary>
        Private strNombreField As String
        
        ''' <summary>
        ''' dblCantidad is Decimal and maps to xs:decimal. The amount is exact, even though the name
        ''' suggests a Double.
        ''' </summary>
        Private dblCantidadField As Decimal
        
        ''' <summary>
        ''' The range dates are text, as in clsqrySIO_Rep_ComisionVales. They are not parsed and not
        ''' compared with Mes or intAño.
        ''' </summary>
        Private fechaIniField As String
        
        Private fechaFinField As String
        
        ''' <summary>
        ''' NomEstacion is text with no station number carried alongside it in this class.
        ''' </summary>
        Private nomEstacionField As String
        
        Public Property intEstatus() As String
            Get
                Return Me.intEstatusField
            End Get
            Set
                Me.intEstatusField = value
            End Set
        End Property
        
        Public Property intAño() As Integer
            Get
                Return Me.intAñoField
            End Get
            Set
                Me.intAñoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As text, "10" sorts before "2" because the first characters "1" and "2" are compared. A
        ''' caller that needs month order must convert Mes to a number first.
        ''' </summary>
        Public Property Mes() As String
            Get
                Return Me.mesField
            End Get
            Set
                Me.mesField = value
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
        ''' dblCantidad keeps the digits of the response exactly. Summing several rows in Decimal
        ''' gives no floating-point drift.
        ''' </summary>
        Public Property dblCantidad() As Decimal
            Get
                Return Me.dblCantidadField
            End Get
            Set
                Me.dblCantidadField = value
            End Set
        End Property
        
        Public Property FechaIni() As String
            Get
                Return Me.fechaIniField
            End Get
            Set
                Me.fechaIniField = value
            End Set
        End Property
        
        Public Property FechaFin() As String
            Get
                Return Me.fechaFinField
            End Get
            Set
                Me.fechaFinField = value
            End Set
        End Property
        
        Public Property NomEstacion() As String
            Get
                Return Me.nomEstacionField
            End Get
            Set
                Me.nomEstacionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Row of the reconciliation differences report. It holds the Telvarex amount and the Consumos
    ''' amount for the same transaction, but no difference between them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsqrySio_Rep_CuadreTelvarexDiferencias
        
        ''' <summary>
        ''' intEstacion is Int32 here, while other rows carry station data as text or as Estación.
        ''' </summary>
        Private intEstacionField As Integer
        
        ''' <summary>
        ''' NoTransacc has the same element name as in pa_RTransacciones, but nothing in these
        ''' classes links a difference row to a transaction row.
        ''' </summary>
        Private noTransaccField As Integer
        
        ''' <summary>
        ''' Both amounts are Decimal, so a difference computed from them is exact. For example,
        ''' 1500.25 minus 1499.75 gives 0.50.
        ''' </summary>
        Private telvarexField As Decimal
        
        ''' <summary>
        ''' Consumos is compared with Telvarex only by a caller. Neither amount is adjusted here.
        ''' </summary>
        Private consumosField As Decimal
        
        ''' <summary>
        ''' FechaIni and FechaFin are text and are not checked against Dia.
        ''' </summary>
        Private fechaIniField As String
        
        Private fechaFinField As String
        
        Private nomEstacionField As String
        
        ''' <summary>
        ''' TipoNotas is free text with no allowed values enforced here.
        ''' </summary>
        Private tipoNotasField As String
        
        ''' <summary>
        ''' Dia is a plain Integer. No range from 1 to 31 is checked here.
        ''' </summary>
        Private diaField As Integer
        
        ''' <summary>
        ''' The property only stores the number. No station name is looked up to fill NomEstacion.
        ''' </summary>
        Public Property intEstacion() As Integer
            Get
                Return Me.intEstacionField
            End Get
            Set
                Me.intEstacionField = value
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
        
        Public Property Telvarex() As Decimal
            Get
                Return Me.telvarexField
            End Get
            Set
                Me.telvarexField = value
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
        
        Public Property FechaIni() As String
            Get
                Return Me.fechaIniField
            End Get
            Set
                Me.fechaIniField = value
            End Set
        End Property
        
        Public Property FechaFin() As String
            Get
                Return Me.fechaFinField
            End Get
            Set
                Me.fechaFinField = value
            End Set
        End Property
        
        Public Property NomEstacion() As String
            Get
                Return Me.nomEstacionField
            End Get
            Set
                Me.nomEstacionField = value
            End Set
        End Property
        
        Public Property TipoNotas() As String
            Get
                Return Me.tipoNotasField
            End Get
            Set
                Me.tipoNotasField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Dia comes back exactly as sent. A value of 0 can mean an unset element or a day actually
        ''' sent as 0, and the class cannot tell them apart.
        ''' </summary>
        Public Property Dia() As Integer
            Get
                Return Me.diaField
            End Get
            Set
                Me.diaField = value
            End Set
        End Property
    End Class
End Namespace
