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
    ''' The company that invoices for a station, as ObtieneEmpresa returns it. IVA is the tax rate as a
    ''' fraction (0.16), not a percentage.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Empresa
        
        Private noEmpresaField As Integer
        
        ''' <summary>
        ''' String fields stay Nothing, not empty, when their element is missing from the XML.
        ''' Calling Trim or Length on NombreEmpresa without a Nothing check then throws
        ''' NullReferenceException.
        ''' </summary>
        Private nombreEmpresaField As String
        
        ''' <summary>
        ''' The RFC text is kept exactly as received. This class does no length, case or format
        ''' check on it.
        ''' </summary>
        Private rFCEmpresaField As String
        
        Private direccionEmpresaField As String
        
        Private ciudadEmpresaField As String
        
        ''' <summary>
        ''' The postal code is kept as a String so leading zeros survive: "01000" stays "01000",
        ''' where an Integer would turn it into 1000.
        ''' </summary>
        Private cPEmpresaField As String
        
        ''' <summary>
        ''' The station number sits beside the company data, so one Empresa instance pairs one
        ''' company with one station rather than listing all of that company's stations.
        ''' </summary>
        Private noEstacionField As Integer
        
        Private nombreEstacionField As String
        
        ''' <summary>
        ''' Decimal keeps rate arithmetic exact in base 10. For example, 0.16D * 100.00D gives
        ''' 16.0000 with no binary rounding residue, unlike the Double amounts of clsPoliza.
        ''' </summary>
        Private iVAField As Decimal
        
        ''' <summary>
        ''' Every property in this file passes straight through to its field, with no validation,
        ''' clamping or change notification. Any value, including negatives or Nothing, is stored as
        ''' given.
        ''' </summary>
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
        
        Public Property RFCEmpresa() As String
            Get
                Return Me.rFCEmpresaField
            End Get
            Set
                Me.rFCEmpresaField = value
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
        ''' When the element is absent, the rate keeps the Decimal default of 0, so a tax computed
        ''' from it comes out as 0 instead of raising an error.
        ''' </summary>
        Public Property IVA() As Decimal
            Get
                Return Me.iVAField
            End Get
            Set
                Me.iVAField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Invoicing customer (ObtieneCliente, AltaCliente, AltaSoloCliente, ModificaCliente).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Cliente
        
        ''' <summary>
        ''' An Integer defaults to 0 when never set. This class alone cannot tell "customer number
        ''' 0" from "no number received".
        ''' </summary>
        Private noClienteUnicoField As Integer
        
        ''' <summary>
        ''' The tax ID is kept as plain text, with no check that it matches NombreFiscal or any
        ''' format.
        ''' </summary>
        Private rFCField As String
        
        Private nombreFiscalField As String
        
        Public Property NoClienteUnico() As Integer
            Get
                Return Me.noClienteUnicoField
            End Get
            Set
                Me.noClienteUnicoField = value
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
    End Class
    
    ''' <summary>
    ''' One e-mail address of a customer (ObtieneCorreos, AltaCorreo, ModificaCorreos).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Correo
        
        ''' <summary>
        ''' The row identifier of this address entry is 0 until set. It is independent of the
        ''' Cliente field that follows.
        ''' </summary>
        Private iDField As Integer
        
        ''' <summary>
        ''' This holds an Integer reference to a customer, not a Cliente object, so the record
        ''' carries none of the customer's own data.
        ''' </summary>
        Private clienteField As Integer
        
        Private correoField As String
        
        Public Property ID() As Integer
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = value
            End Set
        End Property
        
        Public Property Cliente() As Integer
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The e-mail text is stored exactly as given. No syntax check, trimming or lower-casing
        ''' happens here, so duplicates that differ only in case are kept as separate values.
        ''' </summary>
        Public Property Correo() As String
            Get
                Return Me.correoField
            End Get
            Set
                Me.correoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One tax address of a customer (ObtieneDirecciones, AltaDireccion, ModificaDireccion).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Direccion
        
        ''' <summary>
        ''' The row identifier of the address is 0 until set.
        ''' </summary>
        Private iDField As Integer
        
        ''' <summary>
        ''' Like Correo.Cliente, this is a bare Integer customer reference with no customer data
        ''' attached.
        ''' </summary>
        Private clienteField As Integer
        
        Private calleField As String
        
        ''' <summary>
        ''' The exterior number is a String so values such as "12-B" or "S/N" survive, which an
        ''' Integer would reject.
        ''' </summary>
        Private noExtField As String
        
        ''' <summary>
        ''' The interior number is a String for the same reason as NoExt; it stays Nothing when the
        ''' address has none.
        ''' </summary>
        Private noIntField As String
        
        Private coloniaField As String
        
        Private ciudadField As String
        
        ''' <summary>
        ''' The postal code is text, so leading zeros are kept: "01000" stays "01000".
        ''' </summary>
        Private codigoPostalField As String
        
        ''' <summary>
        ''' The full-address text is stored apart from Calle, NoExt, NoInt, Colonia, Ciudad and
        ''' CodigoPostal. Setting a part does not rebuild it, and setting it does not split into the
        ''' parts, so code changing one side must update the other itself if both are to agree.
        ''' </summary>
        Private direccionField As String
        
        Public Property ID() As Integer
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = value
            End Set
        End Property
        
        Public Property Cliente() As Integer
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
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
        
        Public Property NoExt() As String
            Get
                Return Me.noExtField
            End Get
            Set
                Me.noExtField = value
            End Set
        End Property
        
        Public Property NoInt() As String
            Get
                Return Me.noIntField
            End Get
            Set
                Me.noIntField = value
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
        
        Public Property CodigoPostal() As String
            Get
                Return Me.codigoPostalField
            End Get
            Set
                Me.codigoPostalField = value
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
    End Class
    
    ''' <summary>
    ''' Legal representative of a customer (ObtenerApoderado, AgregarApoderado).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Apoderado
        
        ''' <summary>
        ''' The representative's own row identifier is 0 until set.
        ''' </summary>
        Private iDField As Integer
        
        ''' <summary>
        ''' This links the representative to a customer by Integer only; the name alone is not
        ''' enough to relate it to a Cliente.
        ''' </summary>
        Private iDClienteField As Integer
        
        ''' <summary>
        ''' The name is stored as free text, with no split into given name and surname.
        ''' </summary>
        Private nombreField As String
        
        Public Property ID() As Integer
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = value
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
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Invoicing settings of a station (ObtieneConfEst, GuardaConfEstacion).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ConfEstaciones
        
        ''' <summary>
        ''' The station number is the only key this settings record carries; it is 0 when absent.
        ''' </summary>
        Private estacionField As Integer
        
        ''' <summary>
        ''' The folio letter is text, so it can hold more than one character or be Nothing.
        ''' FacturaHistorial and FacturaHistorialDet carry the same kind of value beside their
        ''' invoice number.
        ''' </summary>
        Private letraFolioField As String
        
        Public Property Estacion() As Integer
            Get
                Return Me.estacionField
            End Get
            Set
                Me.estacionField = value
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
    End Class
    
    ''' <summary>
    ''' One invoice of the history lists (ObtieneHistorialFactura, ObtieneHistorialFacturaWEB).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaHistorial
        
        ''' <summary>
        ''' The invoice number comes paired with LetraFolio in both history types. Matching a detail
        ''' line to its header therefore compares both fields, because NoFactura alone would not
        ''' tell apart invoices with different folio letters.
        ''' </summary>
        Private noFacturaField As Integer
        
        Private letraFolioField As String
        
        ''' <summary>
        ''' This holds the issuing company's tax ID, while RFC below holds the customer's, so the
        ''' same record names both parties of the invoice.
        ''' </summary>
        Private rFCEmpresaField As String
        
        Private rFCField As String
        
        Private nombreFiscalField As String
        
        ''' <summary>
        ''' The issue date is a String, not a Date, so the serializer passes the text through
        ''' without parsing it. Callers that need a Date must parse it and cope with its format;
        ''' compare Ticket.Fecha, which the serializer parses itself.
        ''' </summary>
        Private fechaEmisionField As String
        
        ''' <summary>
        ''' The invoice total is stored, not summed from any detail lines, so it can differ from the
        ''' sum of FacturaHistorialDet.Total if the sources disagree.
        ''' </summary>
        Private totalField As Decimal
        
        ''' <summary>
        ''' The status is an Integer code kept as received. This class defines no named values for
        ''' it.
        ''' </summary>
        Private estatusField As Integer
        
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
        
        Public Property RFCEmpresa() As String
            Get
                Return Me.rFCEmpresaField
            End Get
            Set
                Me.rFCEmpresaField = value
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
        
        Public Property FechaEmision() As String
            Get
                Return Me.fechaEmisionField
            End Get
            Set
                Me.fechaEmisionField = value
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
        
        Public Property Estatus() As Integer
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One line item of an invoice in the history (ObtieneDetalleHistorialFactura).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaHistorialDet
        
        Private noFacturaField As Integer
        
        Private letraFolioField As String
        
        ''' <summary>
        ''' This is the line number within the invoice. Together with NoFactura and LetraFolio, it
        ''' places a detail row under its header.
        ''' </summary>
        Private partidaField As Integer
        
        Private descripcionField As String
        
        ''' <summary>
        ''' Cantidad, PrecioU and Total are independent stored values. With Cantidad 2 and PrecioU
        ''' 10, Total stays 0 until it is set, because nothing here multiplies them.
        ''' </summary>
        Private cantidadField As Decimal
        
        Private precioUField As Decimal
        
        ''' <summary>
        ''' The line total is kept as sent and never recomputed, so rounding done by the source is
        ''' preserved.
        ''' </summary>
        Private totalField As Decimal
        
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
        
        Public Property Partida() As Integer
            Get
                Return Me.partidaField
            End Get
            Set
                Me.partidaField = value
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
        
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Invoice print record (ObtieneDatosFacturaImp, ObtieneDatosFacturaImpIUG): the fields of
    ''' FacturaIMPECN plus Tipo, the invoice type that picks the print template.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaIMP
        Inherits FacturaIMPECN
        
        ''' <summary>
        ''' Tipo is the only member FacturaIMP adds to what it inherits from FacturaIMPECN. It is 0
        ''' when the element is absent.
        ''' </summary>
        Private tipoField As Integer
        
        ''' <summary>
        ''' The value is stored without a range check, so an unknown type number passes through
        ''' unchanged to whatever picks the template.
        ''' </summary>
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
    ''' Invoicing permissions of a user (ObtienePermisosFac).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Permisos
        
        ''' <summary>
        ''' The user identifier is text and is compared as given; nothing here normalises case.
        ''' </summary>
        Private usuarioField As String
        
        ''' <summary>
        ''' The array stays Nothing until set, and it also stays Nothing when the XML has no element
        ''' for it. Loops over Permisos need a Nothing check, since For Each over Nothing throws.
        ''' </summary>
        Private permisosField As TipoPermiso()
        
        Public Property Usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the array held in the field, so changing an element through the
        ''' returned array changes this object's permissions too.
        ''' </summary>
        Public Property Permisos() As TipoPermiso()
            Get
                Return Me.permisosField
            End Get
            Set
                Me.permisosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A user's permissions in one module (ObtenerPermisosEspeciales). Callers look each TipoPermiso
    ''' up by its exact Descripcion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PermisosEspeciales
        
        ''' <summary>
        ''' The module name is stored as free text. Together with Usuario it scopes the permissions
        ''' listed below.
        ''' </summary>
        Private moduloField As String
        
        Private usuarioField As String
        
        ''' <summary>
        ''' As in Permisos, this array is Nothing when absent, so a lookup must guard against that
        ''' before searching it.
        ''' </summary>
        Private permisosField As TipoPermiso()
        
        Public Property Modulo() As String
            Get
                Return Me.moduloField
            End Get
            Set
                Me.moduloField = value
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
        
        Public Property Permisos() As TipoPermiso()
            Get
                Return Me.permisosField
            End Get
            Set
                Me.permisosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One permission: its Descripcion ("Envios", "Rentas", "Cambio Precios", ...) and whether
    ''' it is granted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TipoPermiso
        
        ''' <summary>
        ''' Lookups rely on this exact text, so a search with ordinal String.Equals treats "Envios"
        ''' and "ENVIOS" as different permissions and finds no match.
        ''' </summary>
        Private descripcionField As String
        
        ''' <summary>
        ''' A Boolean defaults to False, so a permission whose value element is missing reads as not
        ''' granted rather than failing.
        ''' </summary>
        Private valorField As Boolean
        
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        Public Property Valor() As Boolean
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One transaction (line) to invoice, as ObtieneTicket returns it. Rentals build it by hand with
    ''' Transaccion 999.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Ticket
        
        ''' <summary>
        ''' The value 999 is the only marker this type carries for a hand-built rental line; there
        ''' is no separate flag. A real transaction numbered 999 would look the same.
        ''' </summary>
        Private transaccionField As Integer
        
        ''' <summary>
        ''' XmlSerializer maps Date to xs:dateTime and parses it on read, so malformed text fails
        ''' during deserialization. When never set, the value is Date.MinValue.
        ''' </summary>
        Private fechaField As Date
        
        ''' <summary>
        ''' The product id and TipoProducto are separate Integers. Producto holds the display text,
        ''' which is not looked up from the id here.
        ''' </summary>
        Private iDProductoField As Integer
        
        Private tipoProductoField As Integer
        
        Private productoField As String
        
        ''' <summary>
        ''' Quantity is Decimal so fractional amounts keep exact base-10 digits.
        ''' </summary>
        Private cantidadField As Decimal
        
        ''' <summary>
        ''' The unit is an Integer code; no names for its values appear in this class.
        ''' </summary>
        Private unidadField As Integer
        
        Private precioUnitarioField As Decimal
        
        ''' <summary>
        ''' IVA, MontoIVA, Subtotal and Total are separate stored values; none is derived from
        ''' another or from Cantidad and PrecioUnitario here. Code that changes the quantity or
        ''' price must set all four itself to keep the line consistent.
        ''' </summary>
        Private iVAField As Decimal
        
        Private montoIVAField As Decimal
        
        Private subtotalField As Decimal
        
        Private totalField As Decimal
        
        ''' <summary>
        ''' This is free text that stays Nothing unless set, so callers must allow for it being
        ''' absent on ordinary lines.
        ''' </summary>
        Private predialField As String
        
        Public Property Transaccion() As Integer
            Get
                Return Me.transaccionField
            End Get
            Set
                Me.transaccionField = value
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
        
        Public Property IDProducto() As Integer
            Get
                Return Me.iDProductoField
            End Get
            Set
                Me.iDProductoField = value
            End Set
        End Property
        
        Public Property TipoProducto() As Integer
            Get
                Return Me.tipoProductoField
            End Get
            Set
                Me.tipoProductoField = value
            End Set
        End Property
        
        Public Property Producto() As String
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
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
        
        Public Property Unidad() As Integer
            Get
                Return Me.unidadField
            End Get
            Set
                Me.unidadField = value
            End Set
        End Property
        
        Public Property PrecioUnitario() As Decimal
            Get
                Return Me.precioUnitarioField
            End Get
            Set
                Me.precioUnitarioField = value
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
        
        Public Property Predial() As String
            Get
                Return Me.predialField
            End Get
            Set
                Me.predialField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One payment type of the catalogue (ListaTipos).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TipoPago
        
        ''' <summary>
        ''' The payment type id is 0 when the element is missing.
        ''' </summary>
        Private iDField As Integer
        
        ''' <summary>
        ''' The description is display text stored as received; it is not tied to ID by anything in
        ''' this class.
        ''' </summary>
        Private descripcionField As String
        
        Public Property ID() As Integer
            Get
                Return Me.iDField
            End Get
            Set
                Me.iDField = value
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
End Namespace
