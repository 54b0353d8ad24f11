' Holds the data shapes exchanged with an XML web service and the event arguments that hand back
' results of its asynchronous calls. SD_Vehiculos, Parametros and SD_Clientes are plain property
' bags: every property reads or writes one private field with no checks, and XmlSerializer maps
' each public property to an XML element of the same name. The completed-event-argument classes
' all work the same way: a finished call builds one with the raw results array, any exception, the
' cancel flag and the caller's state object, and a handler reads Result. Result rethrows a failure
' or cancellation before casting the first array element. The types share no state, so each
' instance carries only its own values.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSSD1
    
    ''' <summary>
    ''' The attributes affect tooling and serialization, not behaviour: XmlType puts the type in the
    ''' XML namespace given here, Serializable allows runtime serialization of the private fields,
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") opens the class in code view. With no constructor, a new instance
    ''' starts with every Integer, Decimal and Boolean at 0/False and every String at Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SD_Vehiculos
        
        ''' <summary>
        ''' The backing fields hold exactly what the setters receive, because no property checks
        ''' range, sign or consistency. A negative number or a contradictory pair of values is
        ''' stored and sent as given, so any validation must happen in the calling code.
        ''' </summary>
        Private noClienteField As Integer
        
        Private claveField As Integer
        
        Private noTarjetaField As Integer
        
        ''' <summary>
        ''' A String field left at Nothing is normally left out of the XML that XmlSerializer
        ''' writes, while an empty string is written as an empty element. Nothing and "" therefore
        ''' reach the service differently, and on reading an empty element comes back as "" rather
        ''' than Nothing.
        ''' </summary>
        Private tpTarjetaField As String
        
        Private modeloField As String
        
        ''' <summary>
        ''' Value-type fields such as this Integer are always written, even when never set, so an
        ''' untouched instance sends 0. When reading, a missing element leaves the field at 0, which
        ''' looks the same as a real 0 sent by the service.
        ''' </summary>
        Private axoField As Integer
        
        Private placasField As String
        
        Private informacionAdicionalField As String
        
        Private expiracionField As Integer
        
        Private codDeAutorizacionField As Integer
        
        Private codDeRestriccionField As Integer
        
        Private siteAutorizadoField As Integer
        
        Private noDepartamentoField As Integer
        
        Private tipoSaldoField As String
        
        ''' <summary>
        ''' Decimal values are written and read with invariant formatting, so 12.5D always appears
        ''' as "12.5" in the XML whatever decimal separator the machine's culture uses. The Decimal
        ''' type keeps the value exact, with no binary rounding.
        ''' </summary>
        Private limiteLitrosField As Decimal
        
        Private saldoLitrosField As Decimal
        
        Private limiteCargaField As Decimal
        
        Private periodoField As String
        
        Private limiteDiarioField As Decimal
        
        ''' <summary>
        ''' Kept as a String rather than a Date, so whatever text the service sends is stored
        ''' unparsed and no date format is checked on read. Any comparison or arithmetic needs the
        ''' caller to parse it first, unlike the Date-typed FechaAlta in SD_Clientes.
        ''' </summary>
        Private fechaUltimaCargaField As String
        
        Private limitePeriodoField As Decimal
        
        Private saldoPeriodoField As Decimal
        
        ''' <summary>
        ''' NIP is an Integer while NIPS beside it is a String. They travel as two separate
        ''' elements, and nothing in this class keeps one consistent with the other.
        ''' </summary>
        Private nIPField As Integer
        
        Private nIPSField As String
        
        Private iDBotonField As String
        
        ''' <summary>
        ''' Boolean elements are written as "true" or "false". On reading, "1" and "0" are also
        ''' accepted, and any other text makes deserialization fail instead of defaulting to False.
        ''' </summary>
        Private validarKilometrajeField As Boolean
        
        Private kilometrajeField As Integer
        
        Private autorizadoField As Boolean
        
        ''' <summary>
        ''' The seven day flags from Lunes to Domingo are independent Booleans with no code linking
        ''' them. An instance where all seven are False is as valid to this class as one where all
        ''' are True.
        ''' </summary>
        Private lunesField As Boolean
        
        Private martesField As Boolean
        
        Private miercolesField As Boolean
        
        Private juevesField As Boolean
        
        Private viernesField As Boolean
        
        Private sabadoField As Boolean
        
        Private domingoField As Boolean
        
        ''' <summary>
        ''' HoraIni, HoraFin, HoraIni2 and HoraFin2 are bare Integers. Nothing here limits their
        ''' range or requires a start value to be lower than its matching end value.
        ''' </summary>
        Private horaIniField As Integer
        
        Private horaFinField As Integer
        
        Private horaIni2Field As Integer
        
        Private horaFin2Field As Integer
        
        Private frecuenciaDiariaField As Integer
        
        Private autorizadoEnTodasField As Boolean
        
        Private estacionesField As String
        
        Private modificadoField As String
        
        Private validaEmpleadoField As Boolean
        
        Private bitUniversalField As Boolean
        
        Private tipoDespachoField As Integer
        
        Private limiteKMField As Integer
        
        Private limiteMinKMField As Integer
        
        Private montoAutorizadoField As Decimal
        
        Private productoAutorizadoField As String
        
        ''' <summary>
        ''' The backing field keeps the property's all-capital name apart from a lowercase first
        ''' letter. Only the property name decides the XML element, which is "RESPONSE".
        ''' </summary>
        Private rESPONSEField As String
        
        Private anteriorField As String
        
        Private nombreClienteField As String
        
        Private productosAutorizadosField As String
        
        Private restriccionesField As String
        
        Private departamentoField As String
        
        Private consumidoPeriodoField As Decimal
        
        Private consumidoLitrosField As Decimal
        
        Private cargasDiaField As Integer
        
        Private saldoDiarioField As Decimal
        
        Private consumidoDiarioField As Decimal
        
        ''' <summary>
        ''' Each property name is also its XML element name, and matching is case-sensitive.
        ''' Renaming or re-casing a property changes the element written, and an incoming element
        ''' that no longer matches is ignored, leaving that member at its default.
        ''' </summary>
        Public Property NoCliente() As Integer
            Get
                Return Me.noClienteField
            End Get
            Set
                ' The setter stores the incoming value directly. The getter therefore returns
                ' exactly what was last set or deserialized, with no conversion or trimming.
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
        ''' A value larger than 2147483647 or smaller than -2147483648 in the incoming XML cannot
        ''' fit this Integer, and deserialization of the whole object fails rather than truncating
        ''' the value.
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
        
        ''' <summary>
        ''' This property starts with a lowercase letter, so its element is "bitUniversal". An
        ''' element spelled "BitUniversal" would not bind, and the property would keep its default
        ''' of False.
        ''' </summary>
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
        
        Public Property LimiteMinKM() As Integer
            Get
                Return Me.limiteMinKMField
            End Get
            Set
                Me.limiteMinKMField = value
            End Set
        End Property
        
        Public Property MontoAutorizado() As Decimal
            Get
                Return Me.montoAutorizadoField
            End Get
            Set
                Me.montoAutorizadoField = value
            End Set
        End Property
        
        Public Property ProductoAutorizado() As String
            Get
                Return Me.productoAutorizadoField
            End Get
            Set
                Me.productoAutorizadoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The all-capital name is also the element name. Unlike the Boolean Autorizado, this
        ''' String can be Nothing when the service omits the element.
        ''' </summary>
        Public Property RESPONSE() As String
            Get
                Return Me.rESPONSEField
            End Get
            Set
                Me.rESPONSEField = value
            End Set
        End Property
        
        Public Property Anterior() As String
            Get
                Return Me.anteriorField
            End Get
            Set
                Me.anteriorField = value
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
        
        Public Property ProductosAutorizados() As String
            Get
                Return Me.productosAutorizadosField
            End Get
            Set
                Me.productosAutorizadosField = value
            End Set
        End Property
        
        Public Property Restricciones() As String
            Get
                Return Me.restriccionesField
            End Get
            Set
                Me.restriccionesField = value
            End Set
        End Property
        
        Public Property Departamento() As String
            Get
                Return Me.departamentoField
            End Get
            Set
                Me.departamentoField = value
            End Set
        End Property
        
        Public Property ConsumidoPeriodo() As Decimal
            Get
                Return Me.consumidoPeriodoField
            End Get
            Set
                Me.consumidoPeriodoField = value
            End Set
        End Property
        
        Public Property ConsumidoLitros() As Decimal
            Get
                Return Me.consumidoLitrosField
            End Get
            Set
                Me.consumidoLitrosField = value
            End Set
        End Property
        
        Public Property CargasDia() As Integer
            Get
                Return Me.cargasDiaField
            End Get
            Set
                Me.cargasDiaField = value
            End Set
        End Property
        
        Public Property SaldoDiario() As Decimal
            Get
                Return Me.saldoDiarioField
            End Get
            Set
                Me.saldoDiarioField = value
            End Set
        End Property
        
        Public Property ConsumidoDiario() As Decimal
            Get
                Return Me.consumidoDiarioField
            End Get
            Set
                Me.consumidoDiarioField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parametros is a small record of six Integers with no String or Boolean members. Because
    ''' Integers are always written, every member is sent even when unset, so an untouched instance
    ''' goes out as six zeros rather than with elements missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Parametros
        
        Private noClienteField As Integer
        
        Private noEstacionField As Integer
        
        Private noVehiculoField As Integer
        
        Private nIPField As Integer
        
        ''' <summary>
        ''' NIPValida is typed Integer, not Boolean, so its element carries digits such as "0" or
        ''' "1" rather than "true" or "false". Any number in the Integer range is accepted.
        ''' </summary>
        Private nIPValidaField As Integer
        
        Private motivoField As Integer
        
        Public Property NoCliente() As Integer
            Get
                Return Me.noClienteField
            End Get
            Set
                Me.noClienteField = value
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
        
        Public Property NoVehiculo() As Integer
            Get
                Return Me.noVehiculoField
            End Get
            Set
                Me.noVehiculoField = value
            End Set
        End Property
        
        Public Property NIP() As Integer
            Get
                Return Me.nIPField
            End Get
            Set
                Me.nIPField = value
            End Set
        End Property
        
        Public Property NIPValida() As Integer
            Get
                Return Me.nIPValidaField
            End Get
            Set
                Me.nIPValidaField = value
            End Set
        End Property
        
        Public Property Motivo() As Integer
            Get
                Return Me.motivoField
            End Get
            Set
                Me.motivoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The attributes match those on the other record classes, so this type serializes in the same
    ''' XML namespace. It is the largest record here and mixes Date, Decimal, Integer, Boolean and
    ''' String members, each defaulting as described for SD_Vehiculos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SD_Clientes
        
        Private claveField As Integer
        
        Private rFCField As String
        
        Private nombreField As String
        
        Private paternoField As String
        
        Private maternoField As String
        
        Private calleField As String
        
        Private noInteriorField As String
        
        Private noExteriorField As String
        
        Private noEstadoField As Integer
        
        Private coloniaField As String
        
        Private ciudadField As String
        
        Private estadoField As String
        
        ''' <summary>
        ''' As an Integer, this member keeps no leading zeros: incoming text "01234" is read as 1234
        ''' and written back as "1234". A value that must keep its exact digits would not survive
        ''' the round trip through this type.
        ''' </summary>
        Private cpField As Integer
        
        Private tel1Field As String
        
        Private tel2Field As String
        
        Private faxField As String
        
        Private contactoField As String
        
        ''' <summary>
        ''' A Date member is written in XML dateTime format. When the element is absent it stays at
        ''' Date.MinValue, that is 0001-01-01T00:00:00, which callers can test for. Whether a
        ''' time-zone offset is added depends on the Kind of the value that was set.
        ''' </summary>
        Private fechaAltaField As Date
        
        Private comisionField As Decimal
        
        Private nomCompletoField As String
        
        Private folioVehiculosField As Integer
        
        Private folioChoferesField As Integer
        
        ''' <summary>
        ''' NoEmpr, NoEmprBase, NoClient and clave are separate Integers. This class does not relate
        ''' them to one another or to the NoCliente members of the other records.
        ''' </summary>
        Private noEmprField As Integer
        
        Private noEmprBaseField As Integer
        
        Private noClientField As Integer
        
        Private zonaField As Integer
        
        Private passwordField As String
        
        Private passwordSField As String
        
        Private usuarioField As Integer
        
        Private modificoField As Integer
        
        Private usrModificoField As String
        
        ''' <summary>
        ''' FechaModificacion defaults to Date.MinValue like FechaAlta. Setting one Date never
        ''' updates the other, nor the String Modificado.
        ''' </summary>
        Private fechaModificacionField As Date
        
        Private tipoClienteField As String
        
        Private saldoDebitoField As Decimal
        
        Private autorizadoField As Boolean
        
        Private limiteCreditoField As Decimal
        
        Private eMailField As String
        
        Private validarLocalField As Boolean
        
        Private modificadoField As String
        
        ''' <summary>
        ''' Although its name starts like a flag, it is typed Integer. The element therefore holds a
        ''' number such as "1", and an incoming "true" would make deserialization fail.
        ''' </summary>
        Private blnAdministracionAvanzadaField As Integer
        
        Private intGrupoClienteField As Integer
        
        Private odometroField As Boolean
        
        Private bitPagoLineaField As Boolean
        
        Private bitFacturaAutomaticaField As Boolean
        
        Private bitEmpleadoField As Boolean
        
        Private bitPersonalizadosField As Boolean
        
        Private bitPrestamoCreditoField As Boolean
        
        Private comisionAfiliadasField As Decimal
        
        Private bitFacturaGrupoField As Boolean
        
        Private bitFactComisionSeparadoField As Boolean
        
        Private intTipoPagoField As Integer
        
        Private bitCargaSoloEnGALNODORField As Boolean
        
        Private strCtaPagoField As String
        
        Private saldoCuentaField As Decimal
        
        Private tipoCuentaField As String
        
        Private dispersionField As Boolean
        
        Private valeElectronicoField As Boolean
        
        Private validaEmpleadoField As Boolean
        
        Private nuevoVehiculoField As Integer
        
        ''' <summary>
        ''' This property is lowercase "clave", while SD_Vehiculos declares "Clave". The two classes
        ''' read and write differently cased elements, and an element cased the other way is not
        ''' matched.
        ''' </summary>
        Public Property clave() As Integer
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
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
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property Paterno() As String
            Get
                Return Me.paternoField
            End Get
            Set
                Me.paternoField = value
            End Set
        End Property
        
        Public Property Materno() As String
            Get
                Return Me.maternoField
            End Get
            Set
                Me.maternoField = value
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
        
        Public Property NoInterior() As String
            Get
                Return Me.noInteriorField
            End Get
            Set
                Me.noInteriorField = value
            End Set
        End Property
        
        Public Property NoExterior() As String
            Get
                Return Me.noExteriorField
            End Get
            Set
                Me.noExteriorField = value
            End Set
        End Property
        
        Public Property NoEstado() As Integer
            Get
                Return Me.noEstadoField
            End Get
            Set
                Me.noEstadoField = value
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
        
        Public Property CP() As Integer
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
            End Set
        End Property
        
        Public Property Tel1() As String
            Get
                Return Me.tel1Field
            End Get
            Set
                Me.tel1Field = value
            End Set
        End Property
        
        Public Property Tel2() As String
            Get
                Return Me.tel2Field
            End Get
            Set
                Me.tel2Field = value
            End Set
        End Property
        
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        Public Property Contacto() As String
            Get
                Return Me.contactoField
            End Get
            Set
                Me.contactoField = value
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
        
        Public Property Comision() As Decimal
            Get
                Return Me.comisionField
            End Get
            Set
                Me.comisionField = value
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
        
        Public Property FolioVehiculos() As Integer
            Get
                Return Me.folioVehiculosField
            End Get
            Set
                Me.folioVehiculosField = value
            End Set
        End Property
        
        Public Property FolioChoferes() As Integer
            Get
                Return Me.folioChoferesField
            End Get
            Set
                Me.folioChoferesField = value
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
        
        Public Property NoEmprBase() As Integer
            Get
                Return Me.noEmprBaseField
            End Get
            Set
                Me.noEmprBaseField = value
            End Set
        End Property
        
        Public Property NoClient() As Integer
            Get
                Return Me.noClientField
            End Get
            Set
                Me.noClientField = value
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
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        Public Property PasswordS() As String
            Get
                Return Me.passwordSField
            End Get
            Set
                Me.passwordSField = value
            End Set
        End Property
        
        Public Property Usuario() As Integer
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        Public Property Modifico() As Integer
            Get
                Return Me.modificoField
            End Get
            Set
                Me.modificoField = value
            End Set
        End Property
        
        Public Property UsrModifico() As String
            Get
                Return Me.usrModificoField
            End Get
            Set
                Me.usrModificoField = value
            End Set
        End Property
        
        Public Property FechaModificacion() As Date
            Get
                Return Me.fechaModificacionField
            End Get
            Set
                Me.fechaModificacionField = value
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
        
        Public Property SaldoDebito() As Decimal
            Get
                Return Me.saldoDebitoField
            End Get
            Set
                Me.saldoDebitoField = value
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
        
        Public Property LimiteCredito() As Decimal
            Get
                Return Me.limiteCreditoField
            End Get
            Set
                Me.limiteCreditoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is "eMail" with this exact casing. A Nothing value is normally left out
        ''' of the XML that is written.
        ''' </summary>
        Public Property eMail() As String
            Get
                Return Me.eMailField
            End Get
            Set
                Me.eMailField = value
            End Set
        End Property
        
        Public Property ValidarLocal() As Boolean
            Get
                Return Me.validarLocalField
            End Get
            Set
                Me.validarLocalField = value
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
        
        ''' <summary>
        ''' The property keeps the Integer type of its field. Code that treats it as a flag must
        ''' pick its own rule, for example comparing it with 0.
        ''' </summary>
        Public Property blnAdministracionAvanzada() As Integer
            Get
                Return Me.blnAdministracionAvanzadaField
            End Get
            Set
                Me.blnAdministracionAvanzadaField = value
            End Set
        End Property
        
        Public Property intGrupoCliente() As Integer
            Get
                Return Me.intGrupoClienteField
            End Get
            Set
                Me.intGrupoClienteField = value
            End Set
        End Property
        
        Public Property Odometro() As Boolean
            Get
                Return Me.odometroField
            End Get
            Set
                Me.odometroField = value
            End Set
        End Property
        
        Public Property bitPagoLinea() As Boolean
            Get
                Return Me.bitPagoLineaField
            End Get
            Set
                Me.bitPagoLineaField = value
            End Set
        End Property
        
        Public Property bitFacturaAutomatica() As Boolean
            Get
                Return Me.bitFacturaAutomaticaField
            End Get
            Set
                Me.bitFacturaAutomaticaField = value
            End Set
        End Property
        
        Public Property bitEmpleado() As Boolean
            Get
                Return Me.bitEmpleadoField
            End Get
            Set
                Me.bitEmpleadoField = value
            End Set
        End Property
        
        Public Property bitPersonalizados() As Boolean
            Get
                Return Me.bitPersonalizadosField
            End Get
            Set
                Me.bitPersonalizadosField = value
            End Set
        End Property
        
        Public Property bitPrestamoCredito() As Boolean
            Get
                Return Me.bitPrestamoCreditoField
            End Get
            Set
                Me.bitPrestamoCreditoField = value
            End Set
        End Property
        
        Public Property ComisionAfiliadas() As Decimal
            Get
                Return Me.comisionAfiliadasField
            End Get
            Set
                Me.comisionAfiliadasField = value
            End Set
        End Property
        
        Public Property bitFacturaGrupo() As Boolean
            Get
                Return Me.bitFacturaGrupoField
            End Get
            Set
                Me.bitFacturaGrupoField = value
            End Set
        End Property
        
        Public Property bitFactComisionSeparado() As Boolean
            Get
                Return Me.bitFactComisionSeparadoField
            End Get
            Set
                Me.bitFactComisionSeparadoField = value
            End Set
        End Property
        
        Public Property intTipoPago() As Integer
            Get
                Return Me.intTipoPagoField
            End Get
            Set
                Me.intTipoPagoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The long mixed-case name is also the element name, so it must match the incoming XML
        ''' character for character, capitals included, or the value stays False.
        ''' </summary>
        Public Property bitCargaSoloEnGALNODOR() As Boolean
            Get
                Return Me.bitCargaSoloEnGALNODORField
            End Get
            Set
                Me.bitCargaSoloEnGALNODORField = value
            End Set
        End Property
        
        Public Property strCtaPago() As String
            Get
                Return Me.strCtaPagoField
            End Get
            Set
                Me.strCtaPagoField = value
            End Set
        End Property
        
        Public Property SaldoCuenta() As Decimal
            Get
                Return Me.saldoCuentaField
            End Get
            Set
                Me.saldoCuentaField = value
            End Set
        End Property
        
        Public Property TipoCuenta() As String
            Get
                Return Me.tipoCuentaField
            End Get
            Set
                Me.tipoCuentaField = value
            End Set
        End Property
        
        Public Property Dispersion() As Boolean
            Get
                Return Me.dispersionField
            End Get
            Set
                Me.dispersionField = value
            End Set
        End Property
        
        Public Property ValeElectronico() As Boolean
            Get
                Return Me.valeElectronicoField
            End Get
            Set
                Me.valeElectronicoField = value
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
        
        ''' <summary>
        ''' NuevoVehiculo is the last member declared. It is an Integer, so it is always written and
        ''' defaults to 0 when never set.
        ''' </summary>
        Public Property NuevoVehiculo() As Integer
            Get
                Return Me.nuevoVehiculoField
            End Get
            Set
                Me.nuevoVehiculoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of one asynchronous call whose answer is a single Boolean. A handler
    ''' should check Error and Cancelled from the base class, or be ready to catch, before reading
    ''' Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstaActivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array passed to the constructor by reference, not a copy. Result only ever
        ''' reads index 0, so any further elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in the same assembly can build these arguments.
        ''' The base class keeps exception, cancelled and userState and exposes them as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' RaiseExceptionIfNecessary runs first so that a failed or cancelled call never reaches
        ''' the cast. It throws InvalidOperationException when Cancelled is True, and a
        ''' TargetInvocationException wrapping Error when Error is set.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Converting Nothing to Boolean in Visual Basic gives False, so a Nothing first
                ' element reads as False rather than failing. A Nothing or empty results array
                ' makes the indexing throw instead.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_BusquedaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same pattern as EstaActivoCompletedEventArgs, except that Result is an array, so a
        ''' Nothing first element comes back as Nothing rather than a default.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The cast is a reference conversion. If the first element is Nothing the property returns
        ''' Nothing, and if it holds some other type it throws InvalidCastException. A handler
        ''' should allow for both Nothing and an empty array.
        ''' </summary>
        Public ReadOnly Property Result() As SD_Busqueda()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Busqueda())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the raw array of SD_Clientes records, each filled from XML as described for that
        ''' class. Members the service left out stay at their defaults in every element.
        ''' </summary>
        Public ReadOnly Property Result() As SD_Clientes()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Clientes())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneVehiculoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the SD_Vehiculos array as stored. Changes a handler makes to the records are
        ''' visible to anyone else holding the same array, because nothing here copies it.
        ''' </summary>
        Public ReadOnly Property Result() As SD_Vehiculos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Vehiculos())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneTransaccionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns an array, unlike SD_ObtieneTransaccionCompletedEventArgs further down, which
        ''' returns a single SD_Transacc. The two cannot be swapped.
        ''' </summary>
        Public ReadOnly Property Result() As SD_Transacc()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Transacc())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Follows the same rethrow-then-cast sequence. The cast only succeeds when the first
        ''' element is an SD_ValesElectronicos array or Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As SD_ValesElectronicos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_ValesElectronicos())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneMotivosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result a second time repeats the check and the cast and returns the same array
        ''' reference, since the stored results never change after construction.
        ''' </summary>
        Public ReadOnly Property Result() As SD_Motivos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Motivos())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneEstacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result rethrows on every read after a failure, not just the first, because the
        ''' base-class check is repeated each time the property is read.
        ''' </summary>
        Public ReadOnly Property Result() As SD_Estaciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Estaciones())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_VerificaClienteValidaEmpleadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Like EstaActivoCompletedEventArgs, this returns a Boolean, so a Nothing first element
        ''' reads as False. Only Error and Cancelled distinguish a failed call from a genuine False
        ''' answer.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneEmpleadoAValidarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns an SD_Empleados array. When the call failed, reading Result throws before the
        ''' cast, so an error never turns into an empty or Nothing result.
        ''' </summary>
        Public ReadOnly Property Result() As SD_Empleados()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Empleados())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneProductosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The result type is SD_Producto_TEST, and the cast fails with InvalidCastException if the
        ''' first element is an array of any other type.
        ''' </summary>
        Public ReadOnly Property Result() As SD_Producto_TEST()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Producto_TEST())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_AutorizaTransaccCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns an array of SD_ResponseAutorizaTransacc. A handler that only needs one entry
        ''' must still check the array's length before indexing into it.
        ''' </summary>
        Public ReadOnly Property Result() As SD_ResponseAutorizaTransacc()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_ResponseAutorizaTransacc())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneTransaccionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The only result here that is a single record rather than an array. A Nothing first
        ''' element gives back Nothing, so a handler must test for it before reading members.
        ''' </summary>
        Public ReadOnly Property Result() As SD_Transacc
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Transacc)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneAplicacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Follows the same rethrow-then-cast sequence as every other completed-event-argument
        ''' class, returning the SD_Aplicaciones array or Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As SD_Aplicaciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Aplicaciones())
            End Get
        End Property
    End Class
    
End Namespace
