' Holds the data shapes exchanged with a SOAP web service, plus the event-argument types that
' deliver the results of its asynchronous calls. The five data classes are plain property bags.
' XmlSerializer reads and writes each public property as an XML element in the namespace named by
' the class's XmlType attribute, and no member validates or derives anything. Each
' CompletedEventArgs class is built with an object array whose first element is the call's return
' value. Its Result property first rethrows any failure or cancellation, and only then casts that
' element to the expected array type. Option Strict Off lets implicit narrowing conversions
' compile here without explicit casts.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CondicionesKM
        
        ''' <summary>
        ''' Integer backing field for id. When the XML has no id element, XmlSerializer leaves it at
        ''' 0, so a real 0 cannot be told apart from a missing value.
        ''' </summary>
        Private idField As Integer
        
        ''' <summary>
        ''' Descriptive text. No default is assigned, so it stays Nothing when the element is
        ''' absent.
        ''' </summary>
        Private descripcionField As String
        
        ''' <summary>
        ''' The km_inicial and km_final pair is kept as String, so no numeric range or ordering is
        ''' enforced. Compared as text, "100" sorts before "20", so callers must parse both values
        ''' before testing whether a number lies between them.
        ''' </summary>
        Private km_inicialField As String
        
        ''' <summary>
        ''' Paired with km_inicial. Nothing here checks either value against the other, so a pair
        ''' with the second below the first is stored without complaint.
        ''' </summary>
        Private km_finalField As String
        
        ''' <summary>
        ''' color and strcolor are two independent strings. Setting one never touches the other, so
        ''' any relationship between them is kept by whoever fills the object.
        ''' </summary>
        Private colorField As String
        
        ''' <summary>
        ''' intActivo is declared String, so the value travels as text. Code that needs a number
        ''' must convert it, and under Option Strict Off an implicit conversion of non-numeric text
        ''' throws InvalidCastException at run time.
        ''' </summary>
        Private intActivoField As String
        
        Private strcolorField As String
        
        ''' <summary>
        ''' XmlSerializer maps each public read/write property. The element name equals the property
        ''' name and XML is case-sensitive, so renaming id, km_inicial or any sibling changes the
        ''' XML this class reads and writes.
        ''' </summary>
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                ' Setters store the value exactly as received, with no trimming, range check or
                ' change notification. The same holds for every property of the data classes in
                ' this file.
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
        
        ''' <summary>
        ''' Returns the raw text. An empty string and Nothing are both possible here, and
        ''' XmlSerializer treats them differently: it writes an empty element for one and omits the
        ''' element for the other.
        ''' </summary>
        Public Property km_inicial() As String
            Get
                Return Me.km_inicialField
            End Get
            Set
                Me.km_inicialField = value
            End Set
        End Property
        
        Public Property km_final() As String
            Get
                Return Me.km_finalField
            End Get
            Set
                Me.km_finalField = value
            End Set
        End Property
        
        Public Property color() As String
            Get
                Return Me.colorField
            End Get
            Set
                Me.colorField = value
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
        
        Public Property strcolor() As String
            Get
                Return Me.strcolorField
            End Get
            Set
                Me.strcolorField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaRetencion
        
        ''' <summary>
        ''' FacturaRetencion keeps both of its dates as String, so nothing is parsed or
        ''' format-checked here. The text is whatever the XML carried, and two instances may use
        ''' different formats.
        ''' </summary>
        Private fechaFacturaField As String
        
        Private fechaEmisionField As String
        
        Private letraFolioField As String
        
        ''' <summary>
        ''' Backing Integer for NoFactura. It reads 0 when the element is missing, which is
        ''' indistinguishable from a real 0.
        ''' </summary>
        Private noFacturaField As Integer
        
        Private clienteField As String
        
        ''' <summary>
        ''' RFCCliente has the same name and type on FacturaRetencion, NotaCredito and FacturaIXR,
        ''' but the classes share no base type. Code handling all three must read each one
        ''' separately.
        ''' </summary>
        Private rFCClienteField As String
        
        ''' <summary>
        ''' The amount and percentage members here are Decimal, which holds base-10 fractions
        ''' exactly. 0.16 stays 0.16 rather than the nearest binary fraction a Double would store.
        ''' </summary>
        Private ptjeIVAField As Decimal
        
        ''' <summary>
        ''' ImporteFlete, IVAFlete, Retencion and TotalFlete are stored independently, and nothing
        ''' computes one from the others. With ImporteFlete 100 and IVAFlete 16 assigned, TotalFlete
        ''' still reads 0 until it is set or deserialized.
        ''' </summary>
        Private importeFleteField As Decimal
        
        Private iVAFleteField As Decimal
        
        Private retencionField As Decimal
        
        Private totalFleteField As Decimal
        
        Public Property FechaFactura() As String
            Get
                Return Me.fechaFacturaField
            End Get
            Set
                Me.fechaFacturaField = value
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
        
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        Public Property NoFactura() As Integer
            Get
                Return Me.noFacturaField
            End Get
            Set
                Me.noFacturaField = value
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
        
        Public Property RFCCliente() As String
            Get
                Return Me.rFCClienteField
            End Get
            Set
                Me.rFCClienteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' PtjeIVA is kept as given. Whether it holds 16 or 0.16 is not decided here, and no member
        ''' multiplies it into IVAFlete.
        ''' </summary>
        Public Property PtjeIVA() As Decimal
            Get
                Return Me.ptjeIVAField
            End Get
            Set
                Me.ptjeIVAField = value
            End Set
        End Property
        
        Public Property ImporteFlete() As Decimal
            Get
                Return Me.importeFleteField
            End Get
            Set
                Me.importeFleteField = value
            End Set
        End Property
        
        Public Property IVAFlete() As Decimal
            Get
                Return Me.iVAFleteField
            End Get
            Set
                Me.iVAFleteField = value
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
        
        ''' <summary>
        ''' TotalFlete is not checked against its parts, so a mismatch in the received data passes
        ''' through unchanged.
        ''' </summary>
        Public Property TotalFlete() As Decimal
            Get
                Return Me.totalFleteField
            End Get
            Set
                Me.totalFleteField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class NotaCredito
        
        ''' <summary>
        ''' Fecha is text, not a DateTime. Sorting NotaCredito items by it orders them as strings,
        ''' which matches chronological order only if the format sorts lexically.
        ''' </summary>
        Private fechaField As String
        
        ''' <summary>
        ''' NoNota and NoCliente are Integer and read 0 when their elements are missing.
        ''' </summary>
        Private noNotaField As Integer
        
        ''' <summary>
        ''' SerieNota is free text held apart from NoNota. No member combines or validates the two.
        ''' </summary>
        Private serieNotaField As String
        
        Private noClienteField As Integer
        
        Private nombreClienteField As String
        
        Private rFCClienteField As String
        
        ''' <summary>
        ''' TotalNota is Decimal and its sign is not constrained, so zero or negative totals are
        ''' accepted as they arrive.
        ''' </summary>
        Private totalNotaField As Decimal
        
        ''' <summary>
        ''' Estatus is an unrestricted String, so any value the service sends is accepted. Comparing
        ''' it against expected codes, including the choice of case sensitivity, is left to the
        ''' caller.
        ''' </summary>
        Private estatusField As String
        
        Public Property Fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property NoNota() As Integer
            Get
                Return Me.noNotaField
            End Get
            Set
                Me.noNotaField = value
            End Set
        End Property
        
        Public Property SerieNota() As String
            Get
                Return Me.serieNotaField
            End Get
            Set
                Me.serieNotaField = value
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
        
        Public Property NombreCliente() As String
            Get
                Return Me.nombreClienteField
            End Get
            Set
                Me.nombreClienteField = value
            End Set
        End Property
        
        Public Property RFCCliente() As String
            Get
                Return Me.rFCClienteField
            End Get
            Set
                Me.rFCClienteField = value
            End Set
        End Property
        
        Public Property TotalNota() As Decimal
            Get
                Return Me.totalNotaField
            End Get
            Set
                Me.totalNotaField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaIXR
        
        ''' <summary>
        ''' FacturaIXR carries fifteen members: two Integers, five Strings and eight Decimals.
        ''' NoFactura, LetraFolio, Cliente and RFCCliente match FacturaRetencion by name and type,
        ''' yet the two classes are unrelated, so moving data between them is a member-by-member
        ''' copy.
        ''' </summary>
        Private noFacturaField As Integer
        
        Private letraFolioField As String
        
        ''' <summary>
        ''' IdCliente is numeric while Cliente holds text, and neither is checked against the other.
        ''' </summary>
        Private idClienteField As Integer
        
        Private clienteField As String
        
        Private rFCClienteField As String
        
        Private fechaField As String
        
        ''' <summary>
        ''' Documento is plain text with no length or format rule.
        ''' </summary>
        Private documentoField As String
        
        ''' <summary>
        ''' The eight Decimal amounts start at 0 and each is set on its own. The class never adds
        ''' SubTotalProducto and SubTotalFlete or subtracts RetencionFlete, so TotalFacturado and
        ''' TotalXCobrar are only as consistent as the data received.
        ''' </summary>
        Private subTotalProductoField As Decimal
        
        Private subTotalFleteField As Decimal
        
        Private montoFleteField As Decimal
        
        Private ivaFacturadoField As Decimal
        
        Private retencionFleteField As Decimal
        
        Private totalFacturadoField As Decimal
        
        ''' <summary>
        ''' TotalXCobrar and TotalFacturado are separate values. A difference between them is
        ''' stored, not reconciled.
        ''' </summary>
        Private totalXCobrarField As Decimal
        
        ''' <summary>
        ''' IVAXRepercutir stands beside IvaFacturado as a separate Decimal, and no member relates
        ''' the two.
        ''' </summary>
        Private iVAXRepercutirField As Decimal
        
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
        
        Public Property IdCliente() As Integer
            Get
                Return Me.idClienteField
            End Get
            Set
                Me.idClienteField = value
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
        
        Public Property RFCCliente() As String
            Get
                Return Me.rFCClienteField
            End Get
            Set
                Me.rFCClienteField = value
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
        
        Public Property Documento() As String
            Get
                Return Me.documentoField
            End Get
            Set
                Me.documentoField = value
            End Set
        End Property
        
        Public Property SubTotalProducto() As Decimal
            Get
                Return Me.subTotalProductoField
            End Get
            Set
                Me.subTotalProductoField = value
            End Set
        End Property
        
        Public Property SubTotalFlete() As Decimal
            Get
                Return Me.subTotalFleteField
            End Get
            Set
                Me.subTotalFleteField = value
            End Set
        End Property
        
        Public Property MontoFlete() As Decimal
            Get
                Return Me.montoFleteField
            End Get
            Set
                Me.montoFleteField = value
            End Set
        End Property
        
        Public Property IvaFacturado() As Decimal
            Get
                Return Me.ivaFacturadoField
            End Get
            Set
                Me.ivaFacturadoField = value
            End Set
        End Property
        
        Public Property RetencionFlete() As Decimal
            Get
                Return Me.retencionFleteField
            End Get
            Set
                Me.retencionFleteField = value
            End Set
        End Property
        
        Public Property TotalFacturado() As Decimal
            Get
                Return Me.totalFacturadoField
            End Get
            Set
                Me.totalFacturadoField = value
            End Set
        End Property
        
        Public Property TotalXCobrar() As Decimal
            Get
                Return Me.totalXCobrarField
            End Get
            Set
                Me.totalXCobrarField = value
            End Set
        End Property
        
        Public Property IVAXRepercutir() As Decimal
            Get
                Return Me.iVAXRepercutirField
            End Get
            Set
                Me.iVAXRepercutirField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Zona
        
        ''' <summary>
        ''' Zona keeps an Integer key that defaults to 0 plus two strings. Instances reach callers
        ''' as the array returned by ObtenerZonasCompletedEventArgs.Result.
        ''' </summary>
        Private iDzonaField As Integer
        
        Private descripcionField As String
        
        ''' <summary>
        ''' BD is passed through as text exactly as received. This class neither interprets nor
        ''' validates it.
        ''' </summary>
        Private bdField As String
        
        Public Property IDzona() As Integer
            Get
                Return Me.iDzonaField
            End Get
            Set
                Me.iDzonaField = value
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
        
        Public Property BD() As String
            Get
                Return Me.bdField
            End Get
            Set
                Me.bdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerMenuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' results is the raw object array supplied when the asynchronous call completes. Result
        ''' reads only index 0, so any further elements are kept but never used by this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly, so outside code only receives these objects
        ''' through completion events. The exception, cancelled and userState arguments go to
        ''' AsyncCompletedEventArgs, which exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored as is and unpacked only when Result is read. A wrong element
            ' type therefore surfaces at that read, not at construction.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OpcionesMenu()
            Get
                ' RaiseExceptionIfNecessary runs before any cast. If Error is set it throws a
                ' TargetInvocationException wrapping that error, and if Cancelled is true it
                ' throws InvalidOperationException. Handlers should check Error and Cancelled
                ' before touching Result.
                Me.RaiseExceptionIfNecessary
                ' Casts to an array of OpcionesMenu. A Nothing element returns Nothing, an empty
                ' results array throws IndexOutOfRangeException, and an element of any other type
                ' throws InvalidCastException.
                Return CType(Me.results(0),OpcionesMenu())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerSubMenuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape and OpcionesMenu array result as ObtenerMenuCompletedEventArgs. The two are
        ''' still distinct types, so one cannot be passed where the other is expected.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OpcionesMenu()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),OpcionesMenu())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerZonasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Zona()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the Zona array. A Nothing first element yields Nothing, so callers
                ' should test for Nothing before a For Each over it.
                Return CType(Me.results(0),Zona())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class rptIVAxRepercutirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FacturaIXR()
            Get
                Me.RaiseExceptionIfNecessary
                ' Yields FacturaIXR records. The getter re-reads and re-casts results(0) on every
                ' access and returns the same array instance each time.
                Return CType(Me.results(0),FacturaIXR())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class rptNotasCreditoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As NotaCredito()
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts to NotaCredito(). On a failed call the throw from
                ' RaiseExceptionIfNecessary comes first, so this cast never runs.
                Return CType(Me.results(0),NotaCredito())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class rptRetencionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FacturaRetencion()
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts to FacturaRetencion(). Both an empty array and Nothing pass this cast
                ' unchanged, so getting no exception does not mean rows came back.
                Return CType(Me.results(0),FacturaRetencion())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CondicionesKMCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CondicionesKM()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns CondicionesKM records, the data class defined at the top of this file,
                ' each still holding its km values as text.
                Return CType(Me.results(0),CondicionesKM())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CondicionesProfCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CondicionesProfundidad()
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is typed CondicionesProfundidad(), whose name does not match this class's
                ' CondicionesProf prefix. A search by the prefix alone will miss the result type.
                Return CType(Me.results(0),CondicionesProfundidad())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MedidasLlantasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As MedidaLlanta()
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to MedidaLlanta(), while the class name uses the plural. The
                ' cast target is what must match the returned data.
                Return CType(Me.results(0),MedidaLlanta())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ModelosLlantasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ModelosLlantas()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns ModelosLlantas(). Like its siblings, it throws before casting when Error
                ' or Cancelled is set.
                Return CType(Me.results(0),ModelosLlantas())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TiposRemisionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TipoRemision()
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts to TipoRemision(). A Nothing element passes through, so no exception here
                ' means the call succeeded, not that the list is non-empty.
                Return CType(Me.results(0),TipoRemision())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TanquesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Tanques()
            Get
                Me.RaiseExceptionIfNecessary
                ' Tanques() is also the result type of the Tanques_Inventario and Tanques_Foraneos
                ' classes, so code that handles Tanques arrays can serve all three Result values.
                Return CType(Me.results(0),Tanques())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Tanques_InventarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Tanques()
            Get
                Me.RaiseExceptionIfNecessary
                ' Same Tanques() array type as the plain Tanques class. Only the class identity
                ' tells which operation produced it.
                Return CType(Me.results(0),Tanques())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Tanques_NivelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Graficas_Tanques()
            Get
                Me.RaiseExceptionIfNecessary
                ' Unlike the other Tanques classes, this one returns Graficas_Tanques(), so its
                ' result cannot be given to code expecting Tanques().
                Return CType(Me.results(0),Graficas_Tanques())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Tanques_ForaneosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Tanques()
            Get
                Me.RaiseExceptionIfNecessary
                ' Third class yielding Tanques(), with the same logic as the other two.
                Return CType(Me.results(0),Tanques())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VehiculoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Vehiculos()
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is typed Vehiculos() although the class name is singular. The cast throws
                ' InvalidCastException if element 0 holds anything else.
                Return CType(Me.results(0),Vehiculos())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SalidasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Salidas()
            Get
                Me.RaiseExceptionIfNecessary
                ' Salidas() is returned by five classes here: Salidas, Salidas_Reporte,
                ' Salidas_consignacion, Salidas_Pistoleos and Autoconsumos.
                Return CType(Me.results(0),Salidas())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Salidas_ReporteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Salidas()
            Get
                Me.RaiseExceptionIfNecessary
                ' Same cast as SalidasCompletedEventArgs. Only the class identity tells a handler
                ' which of the five operations completed.
                Return CType(Me.results(0),Salidas())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Salidas_consignacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Salidas()
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts to Salidas(). The length of results is never checked, so a zero-length
                ' array throws IndexOutOfRangeException on read.
                Return CType(Me.results(0),Salidas())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Salidas_PistoleosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Salidas()
            Get
                Me.RaiseExceptionIfNecessary
                ' Another Salidas() result. Each read of Result repeats the exception check, so a
                ' failed call throws on every read, not just the first.
                Return CType(Me.results(0),Salidas())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AutoconsumosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Salidas()
            Get
                Me.RaiseExceptionIfNecessary
                ' Autoconsumos shares the Salidas() element type with the four Salidas classes
                ' despite its different name.
                Return CType(Me.results(0),Salidas())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ComprasPemexCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ComprasPemex()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the array type named in the signature. As in every class here, Error and
                ' Cancelled are honoured before the cast.
                Return CType(Me.results(0),ComprasPemex())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VentasXLitroCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReporteVentasXLitro()
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts to ReporteVentasXLitro(). No other class in this file returns that type.
                Return CType(Me.results(0),ReporteVentasXLitro())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VentasXProducto_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReporteVentasXProducto()
            Get
                Me.RaiseExceptionIfNecessary
                ' VentasXProducto_V2 and VentasXProducto both return ReporteVentasXProducto(), so
                ' the same code can process either class's results.
                Return CType(Me.results(0),ReporteVentasXProducto())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class qry_Rpt_VentasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As qry_Rpt_Ventas()
            Get
                Me.RaiseExceptionIfNecessary
                ' The result type has the same name as this class's prefix, qry_Rpt_Ventas, and is
                ' used exactly as written.
                Return CType(Me.results(0),qry_Rpt_Ventas())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VentasXProductoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReporteVentasXProducto()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the same ReporteVentasXProducto() array as the _V2 class.
                Return CType(Me.results(0),ReporteVentasXProducto())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Consulta_RemisionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Remision()
            Get
                Me.RaiseExceptionIfNecessary
                ' Consulta_Remision and Consulta_Remision_ITLOG both yield Remision().
                Return CType(Me.results(0),Remision())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Consulta_Remision_ITLOGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Remision()
            Get
                Me.RaiseExceptionIfNecessary
                ' Identical to Consulta_RemisionCompletedEventArgs apart from the class name.
                Return CType(Me.results(0),Remision())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListadoFacturasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListadoFacturas()
            Get
                Me.RaiseExceptionIfNecessary
                ' ListadoFacturas() is the result of three classes: ListadoFacturas,
                ' ListadoFacturas_V2 and ListadoFacturas_WEB.
                Return CType(Me.results(0),ListadoFacturas())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListadoFacturas_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListadoFacturas()
            Get
                Me.RaiseExceptionIfNecessary
                ' Second of the ListadoFacturas() classes. Any change to how Result behaves has to
                ' be made in each of the three.
                Return CType(Me.results(0),ListadoFacturas())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListadoFacturas_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListadoFacturas()
            Get
                Me.RaiseExceptionIfNecessary
                ' Last of the ListadoFacturas() classes. Like every Result in this file, it throws
                ' before casting when the call failed or was cancelled.
                Return CType(Me.results(0),ListadoFacturas())
            End Get
        End Property
    End Class
End Namespace
