' Defines the data objects a web-service client exchanges as XML. They cover invoice data,
' folio-range requests for generating, validating, dispersing and cancelling (vales), product and
' reception rows, credit-customer and annex data, barcode records and a report wrapper. Each class
' keeps private backing fields behind public read/write properties and does no validation,
' conversion or computation, so every value reaches the wire exactly as the caller set it.
' XmlSerializer turns each public property into a child element of the same name, and
' XmlTypeAttribute gives every class the same XML namespace. ReportVales holds an RVales array;
' apart from that, no class refers to another, and nothing here keeps state between instances.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    ''' <summary>
    ''' Holds one invoice as a flat record: issuer (Empresa) fields, station (Estacion) fields,
    ''' customer fields, totals, seal and certificate strings, and one set of line-item values sit
    ''' side by side. Almost every member is a String, so amounts travel as text in whatever format
    ''' the caller wrote. Only CFDI and Retencion are value types: they are always written (0 when
    ''' unset), while a String or CodigoQR left as Nothing produces no element. No constructor is
    ''' declared, so the implicit public parameterless one exists, and XmlSerializer needs it.
    ''' Adding a constructor with parameters also requires declaring a parameterless one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FacturaIMPECN
        
        ''' <summary>
        ''' SerializableAttribute makes these private fields, not the properties, the state that
        ''' runtime formatters save, so renaming a field changes that format even when the XML stays
        ''' the same. Despite the lng prefix, this one is a String, so no numeric range applies.
        ''' </summary>
        Private lngClienteField As String
        
        Private tADField As String
        
        ''' <summary>
        ''' ENC_IEPS, DET_IEPS_TASA and DET_IEPS_VALOR become element names verbatim, underscores
        ''' and upper case included. The rate and value are strings, so any arithmetic on them needs
        ''' an explicit parse by whoever fills or reads the object.
        ''' </summary>
        Private eNC_IEPSField As String
        
        Private dET_IEPS_TASAField As String
        
        Private dET_IEPS_VALORField As String
        
        Private noFacturaField As String
        
        Private letraFolioField As String
        
        Private noEmpresaField As String
        
        Private nombreEmpresaField As String
        
        Private direccionEmpresaField As String
        
        Private ciudadEmpresaField As String
        
        Private cPEmpresaField As String
        
        Private rFCEmpresaField As String
        
        Private noEstacionField As String
        
        Private nombreEstacionField As String
        
        Private claveSIICField As String
        
        Private direccionEstacionField As String
        
        Private ciudadEstacionField As String
        
        Private cPEstacionField As String
        
        ''' <summary>
        ''' RFC sits with NombreFiscal, Direccion, CiudadCliente and CPCliente, apart from
        ''' RFCEmpresa. The two are independent strings, and nothing keeps them equal or different.
        ''' </summary>
        Private rFCField As String
        
        Private nombreFiscalField As String
        
        Private direccionField As String
        
        Private ciudadClienteField As String
        
        Private cPClienteField As String
        
        ''' <summary>
        ''' IVA, MontoIVA, Subtotal and Total are four unrelated strings here; nothing derives one
        ''' from the others, so keeping them consistent is up to the code that fills the object.
        ''' </summary>
        Private iVAField As String
        
        Private montoIVAField As String
        
        Private subtotalField As String
        
        Private totalField As String
        
        Private observacionesField As String
        
        Private tipoPagoField As String
        
        Private cuentaPagoField As String
        
        ''' <summary>
        ''' TotalLetra is stored on its own; changing Total later does not refresh it.
        ''' </summary>
        Private totalLetraField As String
        
        Private yearAprobacionField As String
        
        Private noAprobacionField As String
        
        ''' <summary>
        ''' Certificado, Sello and Cadena are opaque strings that this class neither builds nor
        ''' checks. FechaEmision is text rather than Date, so its format is whatever the caller
        ''' supplied, and no parsing happens on set.
        ''' </summary>
        Private certificadoField As String
        
        Private fechaEmisionField As String
        
        Private selloField As String
        
        Private cadenaField As String
        
        ''' <summary>
        ''' Partida through Descripcion hold line-level values. The class has no collection, so one
        ''' instance carries at most one set of these values.
        ''' </summary>
        Private partidaField As String
        
        Private unidadField As String
        
        Private cantidadField As String
        
        Private precioUField As String
        
        ''' <summary>
        ''' DetMontoIVA, DetSubtotal and DetTotal are separate fields from MontoIVA, Subtotal and
        ''' Total; setting one never changes the other.
        ''' </summary>
        Private detMontoIVAField As String
        
        Private detSubtotalField As String
        
        Private detTotalField As String
        
        Private descripcionField As String
        
        ''' <summary>
        ''' The SAT-suffixed strings are kept apart from Certificado, Sello and FechaEmision above.
        ''' Both sets can be filled at once, and the class does not copy between them.
        ''' FechaCertificadoSAT and FechaEmisionSAT are text, not Date.
        ''' </summary>
        Private folioFiscalSATField As String
        
        Private certificadoSATField As String
        
        Private fechaCertificadoSATField As String
        
        Private fechaEmisionSATField As String
        
        Private selloSATField As String
        
        ''' <summary>
        ''' Integer, so it can never be Nothing: an unset value is written as 0, and a receiver
        ''' cannot tell that from a deliberate 0.
        ''' </summary>
        Private cFDIField As Integer
        
        ''' <summary>
        ''' The setter stores the array reference itself without copying it, so later changes to the
        ''' caller's array show up here, and the getter exposes the same array for changes.
        ''' </summary>
        Private codigoQRField() As Byte
        
        ''' <summary>
        ''' Decimal, unlike the string amounts above, so it keeps exact decimal digits and defaults
        ''' to 0. Combining it with the string totals needs an explicit conversion.
        ''' </summary>
        Private retencionField As Decimal
        
        Private noOperadorField As String
        
        Private unidadECNField As String
        
        ''' <summary>
        ''' Sellos is a separate member from Sello, with its own field and element; setting one
        ''' leaves the other Nothing.
        ''' </summary>
        Private sellosField As String
        
        Private entregaField As String
        
        Private pagareField As String
        
        ''' <summary>
        ''' Every property in this file follows this shape: Get returns the backing field and Set
        ''' stores value unchecked, so Nothing, empty strings and any length pass straight through.
        ''' Keep properties Public with both accessors, because XmlSerializer skips a non-collection
        ''' member it cannot both read and write. DebuggerStepThroughAttribute makes the debugger
        ''' step over these accessors.
        ''' </summary>
        Public Property lngCliente() As String
            Get
                Return Me.lngClienteField
            End Get
            Set
                Me.lngClienteField = value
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
        
        Public Property ENC_IEPS() As String
            Get
                Return Me.eNC_IEPSField
            End Get
            Set
                Me.eNC_IEPSField = value
            End Set
        End Property
        
        Public Property DET_IEPS_TASA() As String
            Get
                Return Me.dET_IEPS_TASAField
            End Get
            Set
                Me.dET_IEPS_TASAField = value
            End Set
        End Property
        
        Public Property DET_IEPS_VALOR() As String
            Get
                Return Me.dET_IEPS_VALORField
            End Get
            Set
                Me.dET_IEPS_VALORField = value
            End Set
        End Property
        
        Public Property NoFactura() As String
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
        
        Public Property NoEmpresa() As String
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
        
        Public Property NoEstacion() As String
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
        
        Public Property IVA() As String
            Get
                Return Me.iVAField
            End Get
            Set
                Me.iVAField = value
            End Set
        End Property
        
        Public Property MontoIVA() As String
            Get
                Return Me.montoIVAField
            End Get
            Set
                Me.montoIVAField = value
            End Set
        End Property
        
        Public Property Subtotal() As String
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        Public Property Total() As String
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
        
        Public Property Partida() As String
            Get
                Return Me.partidaField
            End Get
            Set
                Me.partidaField = value
            End Set
        End Property
        
        Public Property Unidad() As String
            Get
                Return Me.unidadField
            End Get
            Set
                Me.unidadField = value
            End Set
        End Property
        
        Public Property Cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        Public Property PrecioU() As String
            Get
                Return Me.precioUField
            End Get
            Set
                Me.precioUField = value
            End Set
        End Property
        
        Public Property DetMontoIVA() As String
            Get
                Return Me.detMontoIVAField
            End Get
            Set
                Me.detMontoIVAField = value
            End Set
        End Property
        
        Public Property DetSubtotal() As String
            Get
                Return Me.detSubtotalField
            End Get
            Set
                Me.detSubtotalField = value
            End Set
        End Property
        
        Public Property DetTotal() As String
            Get
                Return Me.detTotalField
            End Get
            Set
                Me.detTotalField = value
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
        
        Public Property FolioFiscalSAT() As String
            Get
                Return Me.folioFiscalSATField
            End Get
            Set
                Me.folioFiscalSATField = value
            End Set
        End Property
        
        Public Property CertificadoSAT() As String
            Get
                Return Me.certificadoSATField
            End Get
            Set
                Me.certificadoSATField = value
            End Set
        End Property
        
        Public Property FechaCertificadoSAT() As String
            Get
                Return Me.fechaCertificadoSATField
            End Get
            Set
                Me.fechaCertificadoSATField = value
            End Set
        End Property
        
        Public Property FechaEmisionSAT() As String
            Get
                Return Me.fechaEmisionSATField
            End Get
            Set
                Me.fechaEmisionSATField = value
            End Set
        End Property
        
        Public Property SelloSAT() As String
            Get
                Return Me.selloSATField
            End Get
            Set
                Me.selloSATField = value
            End Set
        End Property
        
        Public Property CFDI() As Integer
            Get
                Return Me.cFDIField
            End Get
            Set
                Me.cFDIField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary makes XmlSerializer write the bytes as Base64 text inside a
        ''' CodigoQR element and decode that text back into bytes on read. A Nothing array is left
        ''' out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property CodigoQR() As Byte()
            Get
                Return Me.codigoQRField
            End Get
            Set
                Me.codigoQRField = value
            End Set
        End Property
        
        Public Property Retencion() As Decimal
            Get
                Return Me.retencionField
            End Get
            Set
                Me.retencionField = value
            End Set
        End Property
        
        Public Property NoOperador() As String
            Get
                Return Me.noOperadorField
            End Get
            Set
                Me.noOperadorField = value
            End Set
        End Property
        
        Public Property UnidadECN() As String
            Get
                Return Me.unidadECNField
            End Get
            Set
                Me.unidadECNField = value
            End Set
        End Property
        
        Public Property Sellos() As String
            Get
                Return Me.sellosField
            End Get
            Set
                Me.sellosField = value
            End Set
        End Property
        
        Public Property Entrega() As String
            Get
                Return Me.entregaField
            End Get
            Set
                Me.entregaField = value
            End Set
        End Property
        
        Public Property Pagare() As String
            Get
                Return Me.pagareField
            End Get
            Set
                Me.pagareField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One row of a per-folio report. Folio, Denominacion, Zona and Folio_Compra are Integers;
    ''' Lugar and Estatus are text; two user/date pairs record the Alta and Dispersa steps. Date is
    ''' a value type, so Fecha_Alta and Fecha_Dispersa are always serialized. A row that was never
    ''' dispersed still carries Date.MinValue unless the filler sets another date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsReporteValesPreDetallado
        
        Private folioField As Integer
        
        ''' <summary>
        ''' Integer here, while tblRecepcionVales and tblProductos declare Denominacion as Decimal
        ''' and tblRecepcionVales_Param as String, so values moved between these classes need a
        ''' conversion.
        ''' </summary>
        Private denominacionField As Integer
        
        Private zonaField As Integer
        
        Private lugarField As String
        
        Private estatusField As String
        
        Private usuario_AltaField As String
        
        Private fecha_AltaField As Date
        
        Private usuario_DispersaField As String
        
        Private fecha_DispersaField As Date
        
        ''' <summary>
        ''' Folio_Compra is a separate number from Folio. It defaults to 0 when no purchase folio is
        ''' set, and the XML cannot distinguish that from a real 0.
        ''' </summary>
        Private folio_CompraField As Integer
        
        Public Property Folio() As Integer
            Get
                Return Me.folioField
            End Get
            Set
                Me.folioField = value
            End Set
        End Property
        
        Public Property Denominacion() As Integer
            Get
                Return Me.denominacionField
            End Get
            Set
                Me.denominacionField = value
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
        
        Public Property Lugar() As String
            Get
                Return Me.lugarField
            End Get
            Set
                Me.lugarField = value
            End Set
        End Property
        
        Public Property Estatus() As String
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
        
        Public Property Usuario_Alta() As String
            Get
                Return Me.usuario_AltaField
            End Get
            Set
                Me.usuario_AltaField = value
            End Set
        End Property
        
        Public Property Fecha_Alta() As Date
            Get
                Return Me.fecha_AltaField
            End Get
            Set
                Me.fecha_AltaField = value
            End Set
        End Property
        
        Public Property Usuario_Dispersa() As String
            Get
                Return Me.usuario_DispersaField
            End Get
            Set
                Me.usuario_DispersaField = value
            End Set
        End Property
        
        Public Property Fecha_Dispersa() As Date
            Get
                Return Me.fecha_DispersaField
            End Get
            Set
                Me.fecha_DispersaField = value
            End Set
        End Property
        
        Public Property Folio_Compra() As Integer
            Get
                Return Me.folio_CompraField
            End Get
            Set
                Me.folio_CompraField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes a single folio to cancel: zone, product and folio are Integer keys, and Lugar,
    ''' Estatus, Usuario and Motivo are free text. Unlike ValesADispersar, it names one intFolio
    ''' rather than a range.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ValesACancelar
        
        Private intZonaField As Integer
        
        Private intProductoField As Integer
        
        Private intFolioField As Integer
        
        Private lugarField As String
        
        Private estatusField As String
        
        Private usuarioField As String
        
        ''' <summary>
        ''' When left as Nothing, Motivo produces no element, while the three Integer keys above are
        ''' always written, as 0 if unset.
        ''' </summary>
        Private motivoField As String
        
        Public Property intZona() As Integer
            Get
                Return Me.intZonaField
            End Get
            Set
                Me.intZonaField = value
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
        
        Public Property intFolio() As Integer
            Get
                Return Me.intFolioField
            End Get
            Set
                Me.intFolioField = value
            End Set
        End Property
        
        Public Property Lugar() As String
            Get
                Return Me.lugarField
            End Get
            Set
                Me.lugarField = value
            End Set
        End Property
        
        Public Property Estatus() As String
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
        
        Public Property Usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        Public Property Motivo() As String
            Get
                Return Me.motivoField
            End Get
            Set
                Me.motivoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes a dispersal over a folio range. intFolioInicial and intFolioFinal bound the range;
    ''' intZona and intZona2 are two independent zone numbers; intEstacion, the user string, the
    ''' date and intTipoMov go with the move. Nothing here checks that intFolioInicial is not
    ''' greater than intFolioFinal, so a reversed pair such as 120 and 100 is sent exactly as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ValesADispersar
        
        Private intProductoField As Integer
        
        Private intFolioInicialField As Integer
        
        Private intFolioFinalField As Integer
        
        Private intZonaField As Integer
        
        ''' <summary>
        ''' Held independently of intZona; both default to 0, and neither is checked against the
        ''' other.
        ''' </summary>
        Private intZona2Field As Integer
        
        Private intEstacionField As Integer
        
        Private strUsuarioDispersionField As String
        
        ''' <summary>
        ''' Date is non-nullable, so an unset field is sent as Date.MinValue rather than being left
        ''' out.
        ''' </summary>
        Private datFechaDispersionField As Date
        
        ''' <summary>
        ''' A plain Integer with no allowed set of values defined here, so any number, negatives
        ''' included, is accepted and sent.
        ''' </summary>
        Private intTipoMovField As Integer
        
        Public Property intProducto() As Integer
            Get
                Return Me.intProductoField
            End Get
            Set
                Me.intProductoField = value
            End Set
        End Property
        
        Public Property intFolioInicial() As Integer
            Get
                Return Me.intFolioInicialField
            End Get
            Set
                Me.intFolioInicialField = value
            End Set
        End Property
        
        Public Property intFolioFinal() As Integer
            Get
                Return Me.intFolioFinalField
            End Get
            Set
                Me.intFolioFinalField = value
            End Set
        End Property
        
        Public Property intZona() As Integer
            Get
                Return Me.intZonaField
            End Get
            Set
                Me.intZonaField = value
            End Set
        End Property
        
        Public Property intZona2() As Integer
            Get
                Return Me.intZona2Field
            End Get
            Set
                Me.intZona2Field = value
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
        
        Public Property strUsuarioDispersion() As String
            Get
                Return Me.strUsuarioDispersionField
            End Get
            Set
                Me.strUsuarioDispersionField = value
            End Set
        End Property
        
        Public Property datFechaDispersion() As Date
            Get
                Return Me.datFechaDispersionField
            End Get
            Set
                Me.datFechaDispersionField = value
            End Set
        End Property
        
        Public Property intTipoMov() As Integer
            Get
                Return Me.intTipoMovField
            End Get
            Set
                Me.intTipoMovField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same range shape as ValesADispersar (product, initial and final folio, zone) plus an
    ''' Integer Tipo. The shared property names let values be copied member for member. The XML type
    ''' names differ, so one class cannot be sent where the other is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ValidaVales_Param
        
        Private intProductoField As Integer
        
        Private intFolioInicialField As Integer
        
        Private intFolioFinalField As Integer
        
        Private intZonaField As Integer
        
        Private tipoField As Integer
        
        Public Property intProducto() As Integer
            Get
                Return Me.intProductoField
            End Get
            Set
                Me.intProductoField = value
            End Set
        End Property
        
        Public Property intFolioInicial() As Integer
            Get
                Return Me.intFolioInicialField
            End Get
            Set
                Me.intFolioInicialField = value
            End Set
        End Property
        
        Public Property intFolioFinal() As Integer
            Get
                Return Me.intFolioFinalField
            End Get
            Set
                Me.intFolioFinalField = value
            End Set
        End Property
        
        Public Property intZona() As Integer
            Get
                Return Me.intZonaField
            End Get
            Set
                Me.intZonaField = value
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
    End Class
    
    ''' <summary>
    ''' A per-folio reception record. It holds intID, product, station, folio and zone as Integers;
    ''' alta and dispersal dates and users; an Integer intEstatus; a Decimal Denominacion; and an
    ''' Integer Pendientes. Estatus is numeric here but text in ValesACancelar and
    ''' clsReporteValesPreDetallado, so mapping between those types needs an explicit conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class tblRecepcionVales
        
        Private intIDField As Integer
        
        Private intProductoField As Integer
        
        Private intEstacionField As Integer
        
        Private intFolioField As Integer
        
        Private intZonaField As Integer
        
        Private datFechaAltaField As Date
        
        ''' <summary>
        ''' Like datFechaAlta, this never holds Nothing; an unfilled record reports Date.MinValue.
        ''' </summary>
        Private datFechaDispersionField As Date
        
        Private strUsuarioAltaField As String
        
        Private strUsuarioDispersionField As String
        
        Private intEstatusField As Integer
        
        ''' <summary>
        ''' Decimal keeps cents exactly: 12.50 stays 12.50. Moving it into the Integer Denominacion
        ''' of clsReporteValesPreDetallado goes through CInt, which rounds half to even, so 12.5
        ''' becomes 12 and 13.5 becomes 14.
        ''' </summary>
        Private denominacionField As Decimal
        
        Private pendientesField As Integer
        
        ''' <summary>
        ''' intID is a separate Integer from intFolio and intProducto; nothing here ties it to
        ''' either.
        ''' </summary>
        Public Property intID() As Integer
            Get
                Return Me.intIDField
            End Get
            Set
                Me.intIDField = value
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
        
        Public Property intEstacion() As Integer
            Get
                Return Me.intEstacionField
            End Get
            Set
                Me.intEstacionField = value
            End Set
        End Property
        
        Public Property intFolio() As Integer
            Get
                Return Me.intFolioField
            End Get
            Set
                Me.intFolioField = value
            End Set
        End Property
        
        Public Property intZona() As Integer
            Get
                Return Me.intZonaField
            End Get
            Set
                Me.intZonaField = value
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
        
        Public Property datFechaDispersion() As Date
            Get
                Return Me.datFechaDispersionField
            End Get
            Set
                Me.datFechaDispersionField = value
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
        
        Public Property strUsuarioDispersion() As String
            Get
                Return Me.strUsuarioDispersionField
            End Get
            Set
                Me.strUsuarioDispersionField = value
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
        
        Public Property Denominacion() As Decimal
            Get
                Return Me.denominacionField
            End Get
            Set
                Me.denominacionField = value
            End Set
        End Property
        
        Public Property Pendientes() As Integer
            Get
                Return Me.pendientesField
            End Get
            Set
                Me.pendientesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A product row: Integer intID, intProducto and intTipoProd, name and description text, and
    ''' two Decimal amounts, Denominacion and dblIEPS. intID and intProducto are distinct fields,
    ''' and the other classes in this file carry intProducto, not intID, to identify a product.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class tblProductos
        
        Private intIDField As Integer
        
        Private intProductoField As Integer
        
        Private intTipoProdField As Integer
        
        Private strNombreField As String
        
        Private strDescripcionField As String
        
        Private denominacionField As Decimal
        
        ''' <summary>
        ''' Declared Decimal despite the dbl prefix, so it holds exact decimal values rather than a
        ''' Double's binary approximation. By contrast, the IEPS values on FacturaIMPECN are
        ''' strings.
        ''' </summary>
        Private dblIEPSField As Decimal
        
        Public Property intID() As Integer
            Get
                Return Me.intIDField
            End Get
            Set
                Me.intIDField = value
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
        
        Public Property intTipoProd() As Integer
            Get
                Return Me.intTipoProdField
            End Get
            Set
                Me.intTipoProdField = value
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
        
        Public Property strDescripcion() As String
            Get
                Return Me.strDescripcionField
            End Get
            Set
                Me.strDescripcionField = value
            End Set
        End Property
        
        Public Property Denominacion() As Decimal
            Get
                Return Me.denominacionField
            End Get
            Set
                Me.denominacionField = value
            End Set
        End Property
        
        Public Property dblIEPS() As Decimal
            Get
                Return Me.dblIEPSField
            End Get
            Set
                Me.dblIEPSField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for a folio range plus zone, user, Denominacion and Tipo. Its folio properties
    ''' are FolioInicial and FolioFinal, without the int prefix used by ValesAGenerar,
    ''' ValidaVales_Param and ValesADispersar. Name-based copying between these classes will
    ''' therefore not line up those two members, and their XML element names differ too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class tblRecepcionVales_Param
        
        Private intProductoField As Integer
        
        Private folioInicialField As Integer
        
        Private folioFinalField As Integer
        
        Private intZonaField As Integer
        
        Private strUsuarioAltaField As String
        
        ''' <summary>
        ''' Denominacion is a String here, unlike the Decimal in tblRecepcionVales. In code compiled
        ''' with Option Strict Off, an implicit assignment from this string to a Decimal compiles,
        ''' but throws InvalidCastException at run time when the text is not numeric.
        ''' </summary>
        Private denominacionField As String
        
        Private tipoField As Integer
        
        Public Property intProducto() As Integer
            Get
                Return Me.intProductoField
            End Get
            Set
                Me.intProductoField = value
            End Set
        End Property
        
        Public Property FolioInicial() As Integer
            Get
                Return Me.folioInicialField
            End Get
            Set
                Me.folioInicialField = value
            End Set
        End Property
        
        Public Property FolioFinal() As Integer
            Get
                Return Me.folioFinalField
            End Get
            Set
                Me.folioFinalField = value
            End Set
        End Property
        
        Public Property intZona() As Integer
            Get
                Return Me.intZonaField
            End Get
            Set
                Me.intZonaField = value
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
        
        Public Property Denominacion() As String
            Get
                Return Me.denominacionField
            End Get
            Set
                Me.denominacionField = value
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
    End Class
    
    ''' <summary>
    ''' Holds three String values, Campo1 to Campo3. The class gives them no format or order of use,
    ''' and each is left out of the XML when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsValeGenerado
        
        Private campo1Field As String
        
        Private campo2Field As String
        
        Private campo3Field As String
        
        Public Property Campo1() As String
            Get
                Return Me.campo1Field
            End Get
            Set
                Me.campo1Field = value
            End Set
        End Property
        
        Public Property Campo2() As String
            Get
                Return Me.campo2Field
            End Get
            Set
                Me.campo2Field = value
            End Set
        End Property
        
        Public Property Campo3() As String
            Get
                Return Me.campo3Field
            End Get
            Set
                Me.campo3Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A range request like ValidaVales_Param, but with the alta user and date in place of Tipo.
    ''' datFechaAlta is always written, as Date.MinValue if the caller does not set it, and the
    ''' folio bounds are not checked against each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ValesAGenerar
        
        Private intProductoField As Integer
        
        Private intFolioInicialField As Integer
        
        Private intFolioFinalField As Integer
        
        Private intZonaField As Integer
        
        Private strUsuarioAltaField As String
        
        Private datFechaAltaField As Date
        
        Public Property intProducto() As Integer
            Get
                Return Me.intProductoField
            End Get
            Set
                Me.intProductoField = value
            End Set
        End Property
        
        Public Property intFolioInicial() As Integer
            Get
                Return Me.intFolioInicialField
            End Get
            Set
                Me.intFolioInicialField = value
            End Set
        End Property
        
        Public Property intFolioFinal() As Integer
            Get
                Return Me.intFolioFinalField
            End Get
            Set
                Me.intFolioFinalField = value
            End Set
        End Property
        
        Public Property intZona() As Integer
            Get
                Return Me.intZonaField
            End Get
            Set
                Me.intZonaField = value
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
    ''' A credit customer's fiscal, contact and address data as strings, the payment account and
    ''' type, and three Integers: Porcentaje, ClienteWelridor and DiasDeCredito. The lower-case
    ''' property names email, noext, noint and colonia become lower-case element names. XML names
    ''' are case-sensitive, so changing their case changes the contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ClienteCredito

        Private rFCField As String

        Private nombreFiscalField As String

        Private direccionField As String

        Private codigoField As String

        Private telefonoField As String

        Private emailField As String

        Private ciudadField As String

        Private estadoField As String

        Private paisField As String

        ''' <summary>
        ''' noext and noint are Strings, so leading zeros or letters in them survive unchanged.
        ''' </summary>
        Private noextField As String

        Private nointField As String

        Private coloniaField As String

        Private cuentaPagoField As String

        Private tipoPagoField As String

        ''' <summary>
        ''' Integer, so a fractional percentage cannot be stored. Under Option Strict Off, assigning
        ''' 7.5 goes through CInt and becomes 8 (half to even), while 6.5 becomes 6.
        ''' </summary>
        Private porcentajeField As Integer

        Private clienteWelridorField As Integer

        ''' <summary>
        ''' Defaults to 0 and accepts negatives; no range is enforced.
        ''' </summary>
        Private diasDeCreditoField As Integer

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

        Public Property Codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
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

        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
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

        Public Property Pais() As String
            Get
                Return Me.paisField
            End Get
            Set
                Me.paisField = value
            End Set
        End Property

        Public Property noext() As String
            Get
                Return Me.noextField
            End Get
            Set
                Me.noextField = value
            End Set
        End Property

        Public Property noint() As String
            Get
                Return Me.nointField
            End Get
            Set
                Me.nointField = value
            End Set
        End Property

        Public Property colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set
                Me.coloniaField = value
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

        Public Property TipoPago() As String
            Get
                Return Me.tipoPagoField
            End Get
            Set
                Me.tipoPagoField = value
            End Set
        End Property

        Public Property Porcentaje() As Integer
            Get
                Return Me.porcentajeField
            End Get
            Set
                Me.porcentajeField = value
            End Set
        End Property

        ''' <summary>
        ''' The element is named ClienteWelridor exactly as spelled; it is an Integer and defaults
        ''' to 0.
        ''' </summary>
        Public Property ClienteWelridor() As Integer
            Get
                Return Me.clienteWelridorField
            End Get
            Set
                Me.clienteWelridorField = value
            End Set
        End Property

        Public Property DiasDeCredito() As Integer
            Get
                Return Me.diasDeCreditoField
            End Get
            Set
                Me.diasDeCreditoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One report line: RFC and Nombre as text, Mes1 and Total6 as Decimal amounts. Nothing here
    ''' computes Total6 from Mes1 or any other value; it is whatever the filler stored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class RVales
        
        Private rFCField As String
        
        Private nombreField As String
        
        Private mes1Field As Decimal
        
        Private total6Field As Decimal
        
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
        
        Public Property Mes1() As Decimal
            Get
                Return Me.mes1Field
            End Get
            Set
                Me.mes1Field = value
            End Set
        End Property
        
        Public Property Total6() As Decimal
            Get
                Return Me.total6Field
            End Get
            Set
                Me.total6Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps an array of RVales. XmlSerializer writes it as a Reporte element with one child
    ''' element named RVales per item, and a Nothing array writes no Reporte element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ReportVales
        
        Private reporteField() As RVales
        
        ''' <summary>
        ''' The getter returns the stored array itself, so changing an item through it changes this
        ''' object's contents. Replacing the array needs the setter.
        ''' </summary>
        Public Property Reporte() As RVales()
            Get
                Return Me.reporteField
            End Get
            Set
                Me.reporteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Links an Integer IDCliente to a Codigo string with an Activo flag. Direccion and Correo are
    ''' Integers here, while Direccion is a String on ClienteCredito and FacturaIMPECN, so the same
    ''' property name carries a different type in each class. Activo defaults to False and is always
    ''' written, so an unset record reads as inactive.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CodigoBarra
        
        Private iDClienteField As Integer
        
        Private codigoField As String
        
        Private activoField As Boolean
        
        Private direccionField As Integer
        
        Private correoField As Integer
        
        Public Property IDCliente() As Integer
            Get
                Return Me.iDClienteField
            End Get
            Set
                Me.iDClienteField = value
            End Set
        End Property
        
        Public Property Codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        Public Property Activo() As Boolean
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property
        
        Public Property Direccion() As Integer
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        Public Property Correo() As Integer
            Get
                Return Me.correoField
            End Get
            Set
                Me.correoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Extra customer data: person type, the date FecNacCon, country and nationality, a
    ''' ResidenteTemp flag, activity, and identification name, number and issuer. FecNacCon and
    ''' ResidenteTemp are value types, so a receiver sees Date.MinValue and False when they were
    ''' never set, with no way to tell that from a real value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ClienteAnexo
        
        ''' <summary>
        ''' ID and IDCliente are separate Integers. IDCliente shares its name and type with
        ''' CodigoBarra.IDCliente, but nothing here ties the two records together.
        ''' </summary>
        Private idField As Integer
        
        Private iDClienteField As Integer
        
        Private tipoPersonaField As String
        
        Private fecNacConField As Date
        
        Private paisNacField As String
        
        Private nacionalidadField As String
        
        Private residenteTempField As Boolean
        
        Private actividadField As String
        
        Private nombreIdentField As String
        
        Private numeroIdentField As String
        
        Private autEmiteField As String
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property IDCliente() As Integer
            Get
                Return Me.iDClienteField
            End Get
            Set
                Me.iDClienteField = value
            End Set
        End Property
        
        Public Property TipoPersona() As String
            Get
                Return Me.tipoPersonaField
            End Get
            Set
                Me.tipoPersonaField = value
            End Set
        End Property
        
        Public Property FecNacCon() As Date
            Get
                Return Me.fecNacConField
            End Get
            Set
                Me.fecNacConField = value
            End Set
        End Property
        
        Public Property PaisNac() As String
            Get
                Return Me.paisNacField
            End Get
            Set
                Me.paisNacField = value
            End Set
        End Property
        
        Public Property Nacionalidad() As String
            Get
                Return Me.nacionalidadField
            End Get
            Set
                Me.nacionalidadField = value
            End Set
        End Property
        
        Public Property ResidenteTemp() As Boolean
            Get
                Return Me.residenteTempField
            End Get
            Set
                Me.residenteTempField = value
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
        
        Public Property NombreIdent() As String
            Get
                Return Me.nombreIdentField
            End Get
            Set
                Me.nombreIdentField = value
            End Set
        End Property
        
        Public Property NumeroIdent() As String
            Get
                Return Me.numeroIdentField
            End Get
            Set
                Me.numeroIdentField = value
            End Set
        End Property
        
        Public Property AutEmite() As String
            Get
                Return Me.autEmiteField
            End Get
            Set
                Me.autEmiteField = value
            End Set
        End Property
    End Class
    
End Namespace
