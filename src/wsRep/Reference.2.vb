' Holds the SOAP message types and completion-event payloads for the wsRep web-service client, one
' namespace shared by all of them. The three data classes are XML-serialized records: the XML
' serializer fills each private field through its public property, matching element names to
' property names. The event-args classes carry each asynchronous call's outcome. Code inside the
' assembly builds one with the returned object array plus any error or cancellation. A handler
' then reads Result, which checks for an error or cancellation before casting the first array slot
' to the operation's return type.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsRep
    
    ''' <summary>
    ''' One row of a report that sets Telvarex, consumption, notes and policy amounts side by side
    ''' for one day and station. The XML type namespace must match the one the service declares, or
    ''' the serializer will not bind the elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsqrySio_Rep_CuadreTelvarexPoliza
        
        ''' <summary>
        ''' Integer and Decimal fields start at 0, so an element missing from the response reads as
        ''' 0 rather than as absent, and a true zero cannot be told apart from a missing value.
        ''' </summary>
        Private diaField As Integer
        
        Private telvarexField As Decimal
        
        Private consumosField As Decimal
        
        ''' <summary>
        ''' The property name DifrenciaU_C doubles as the XML element name, so its spelling has to
        ''' match the service exactly.
        ''' </summary>
        Private difrenciaU_CField As Decimal
        
        Private totalNotasField As Decimal
        
        Private polizaField As Decimal
        
        ''' <summary>
        ''' Filled from the response alone; nothing in this class relates it to TotalNotas or
        ''' Poliza.
        ''' </summary>
        Private diferenciaTN_PField As Decimal
        
        ''' <summary>
        ''' Period bounds are kept as raw strings, with no parsing or format check here, so callers
        ''' must convert them themselves; a missing element leaves Nothing.
        ''' </summary>
        Private fechaIniField As String
        
        Private fechaFinField As String
        
        Private nomEstacionField As String
        
        ''' <summary>
        ''' TipoNotas, NomEstacion and the date strings repeat in each row as the service sends
        ''' them; this class does not check that rows share them.
        ''' </summary>
        Private tipoNotasField As String
        
        Public Property Dia() As Integer
            Get
                Return Me.diaField
            End Get
            Set
                Me.diaField = value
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
        
        ''' <summary>
        ''' This holds whatever the service sent. Nothing here recomputes it when Telvarex or
        ''' Consumos change, so setting those by hand leaves this value unchanged.
        ''' </summary>
        Public Property DifrenciaU_C() As Decimal
            Get
                Return Me.difrenciaU_CField
            End Get
            Set
                Me.difrenciaU_CField = value
            End Set
        End Property
        
        Public Property TotalNotas() As Decimal
            Get
                Return Me.totalNotasField
            End Get
            Set
                Me.totalNotasField = value
            End Set
        End Property
        
        Public Property Poliza() As Decimal
            Get
                Return Me.polizaField
            End Get
            Set
                Me.polizaField = value
            End Set
        End Property
        
        Public Property DiferenciaTN_P() As Decimal
            Get
                Return Me.diferenciaTN_PField
            End Get
            Set
                Me.diferenciaTN_PField = value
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
    End Class
    
    ''' <summary>
    ''' Day-level totals record for the Telvarex report, with one row per Dia value as delivered,
    ''' without the policy and notes columns of the Poliza variant above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsqrySIO_REP_CuadreTelvarex
        
        ''' <summary>
        ''' Defaults to 0 when the element is absent, like the Decimal totals below.
        ''' </summary>
        Private diaField As Integer
        
        ''' <summary>
        ''' The capital R in TotalTelvaRex belongs to the element name; changing the case breaks
        ''' binding, since XML names are case-sensitive.
        ''' </summary>
        Private totalTelvaRexField As Decimal
        
        Private totalConsumosField As Decimal
        
        Private diferecniaField As Decimal
        
        ''' <summary>
        ''' Stored as text exactly as received, the same as in the Poliza record.
        ''' </summary>
        Private fechaIniField As String
        
        Private fechaFinField As String
        
        Private nomEstacionField As String
        
        Private tipoNotasField As String
        
        Public Property Dia() As Integer
            Get
                Return Me.diaField
            End Get
            Set
                Me.diaField = value
            End Set
        End Property
        
        Public Property TotalTelvaRex() As Decimal
            Get
                Return Me.totalTelvaRexField
            End Get
            Set
                Me.totalTelvaRexField = value
            End Set
        End Property
        
        Public Property TotalConsumos() As Decimal
            Get
                Return Me.totalConsumosField
            End Get
            Set
                Me.totalConsumosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as received and not derived from TotalTelvaRex and TotalConsumos. The property
        ''' name is the XML element name, so keep it exactly as spelled.
        ''' </summary>
        Public Property Diferecnia() As Decimal
            Get
                Return Me.diferecniaField
            End Get
            Set
                Me.diferecniaField = value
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
    End Class
    
    ''' <summary>
    ''' Client record returned by the cash-clients query as an array. Every property maps to a child
    ''' element with the same name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FacturaciontblClientes
        
        ''' <summary>
        ''' The property name starts in lower case, so the XML element is intClienteUnico; renaming
        ''' it to match the other properties would stop the value from binding and leave it at 0.
        ''' </summary>
        Private intClienteUnicoField As Integer
        
        ''' <summary>
        ''' The RFC property maps to an element named RFC in upper case; this value is never trimmed
        ''' or validated here.
        ''' </summary>
        Private rFCField As String
        
        Private nombreField As String
        
        Public Property intClienteUnico() As Integer
            Get
                Return Me.intClienteUnicoField
            End Get
            Set
                Me.intClienteUnicoField = value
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
    End Class
    
    ''' <summary>
    ''' Carries the outcome of the asynchronous EstaActivo call to its completion handler. Error,
    ''' Cancelled and UserState come from the base class; only the return value is kept here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstaActivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's return values, with the operation's result in slot 0. The array is
        ''' stored as passed and never copied.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create these arguments. The base
        ''' constructor records the exception and cancel flag that Result checks later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read this only from the completion handler after the call ends. A failed or cancelled
        ''' call makes the getter throw instead of returning a value.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws InvalidOperationException when Cancelled is True, or a
                ' TargetInvocationException wrapping Error when the call failed. Running it first
                ' means callers see the real failure, not an index or cast error from a results
                ' array that may be empty.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, CType converts whatever object is in slot 0. A Nothing
                ' there becomes False, so a missing reply reads the same as an inactive answer.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern as the other completion classes; Result yields the array of commission-voucher
    ''' rows from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO_Rep_ComisionValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsqrySIO_Rep_ComisionVales()
            Get
                Me.RaiseExceptionIfNecessary
                ' A reference cast, not a copy. Every read returns the same array object, so edits
                ' through it are visible to later readers, and a Nothing in slot 0 comes back as
                ' Nothing rather than an empty array.
                Return CType(Me.results(0),clsqrySIO_Rep_ComisionVales())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO_Rep_ObtieneClientesEfectivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns FacturaciontblClientes rows as deserialized; an empty result may arrive as
        ''' Nothing or as a zero-length array, and callers should handle both.
        ''' </summary>
        Public ReadOnly Property Result() As FacturaciontblClientes()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FacturaciontblClientes())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO_REP_CuadreTelvarexCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Yields the per-day Telvarex totals described by clsqrySIO_REP_CuadreTelvarex, after the
        ''' same error and cancel check.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySIO_REP_CuadreTelvarex()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySIO_REP_CuadreTelvarex())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO_REP_CuadreTelvarexPolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Yields clsqrySio_Rep_CuadreTelvarexPoliza rows. The type name differs in case from the
        ''' totals class, and VB names are case-insensitive, but the two are separate classes with
        ''' different members.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySio_Rep_CuadreTelvarexPoliza()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySio_Rep_CuadreTelvarexPoliza())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO_REP_CuadreFennoniaDiferenciasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The element type here is clsqrySio_Rep_CuadreTelvarexDiferencias, so handlers of the
        ''' Fennonia call must expect that type.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySio_Rep_CuadreTelvarexDiferencias()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySio_Rep_CuadreTelvarexDiferencias())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO_Rep_NotasCobradaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Yields notes rows from slot 0; the getter throws rather than returning partial data when
        ''' the call failed.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySIO_Rep_NotasCobradas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySIO_Rep_NotasCobradas())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pa_RTransaccionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Transactions result; like the others it holds one array reference and does not filter or
        ''' sort the rows.
        ''' </summary>
        Public ReadOnly Property Result() As pa_RTransacciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),pa_RTransacciones())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pa_RPagosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Payments result, read the same way as the others. Reading Result in a handler for a
        ''' cancelled call throws, so check Cancelled first when cancellation is expected.
        ''' </summary>
        Public ReadOnly Property Result() As pa_RPagos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),pa_RPagos())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pa_RObtenECuentaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The event name ends in RObtenECuenta but the array element type is pa_ObtenECuenta; the
        ''' cast must name that exact type or it fails at run time.
        ''' </summary>
        Public ReadOnly Property Result() As pa_ObtenECuenta()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),pa_ObtenECuenta())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pa_RResumenDebitoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Debit-summary result; the cast to pa_ResumenDebito() fails with InvalidCastException if
        ''' slot 0 holds any other type.
        ''' </summary>
        Public ReadOnly Property Result() As pa_ResumenDebito()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),pa_ResumenDebito())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenVehiculosXClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Vehicles for one client, read through the same check-then-cast path as every other
        ''' completion class here.
        ''' </summary>
        Public ReadOnly Property Result() As Vehiculos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Vehiculos())
            End Get
        End Property
    End Class
End Namespace
