' Wraps the outcome of asynchronous operations in event-argument objects, with one class per
' operation. Each class pairs the base AsyncCompletedEventArgs state (error, cancellation flag and
' the caller's user state) with an untyped results array. Code in the same assembly builds each
' object through its Friend constructor, passing the array along with any exception and the
' cancelled flag. A handler then reads Result, which first lets the base class throw if the
' operation failed or was cancelled, and only then casts element 0 of the stored array to that
' operation's return type. The classes share no state: each instance holds only its own array
' reference.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FacturacionDistribuidorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array given to the constructor. Only element 0 is ever read, and nothing here
        ''' checks the length or the element type, so the creating code must put the reply value
        ''' first.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create the object. The exception and cancelled
        ''' values go to the base class, which exposes them as Error and Cancelled; userState comes
        ''' back to handlers as UserState so they can tell overlapping calls apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base must be set up here, because Result depends on the error and cancellation
            ' state stored now when it calls RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference the caller passed. Arrays are reference types, so no copy
            ' is made, and later writes by the creator show through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FacturacionXRemision()
            Get
                ' Throws when the operation ended badly. A non-null Error comes out wrapped in a
                ' TargetInvocationException, and a cancelled run raises InvalidOperationException.
                ' A failed call therefore never reaches the cast below, where results may be
                ' Nothing.
                Me.RaiseExceptionIfNecessary
                ' Example: if results holds one FacturacionXRemision() of three items at index 0,
                ' those three come back. A Nothing element yields Nothing, an element of another
                ' type throws InvalidCastException, and a Nothing or empty array fails with
                ' NullReferenceException or IndexOutOfRangeException.
                Return CType(Me.results(0),FacturacionXRemision())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FacturacionDirectaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as in the Distribuidor arguments: one untyped array whose first slot carries
        ''' the reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The caller in this assembly supplies the results, exception, cancelled flag and user
        ''' state in that order. Passing them in a different order would put the wrong values in
        ''' Error, Cancelled or UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FacturacionXRemision()
            Get
                ' A handler that reads Result without first checking Error or Cancelled gets an
                ' exception instead of data.
                Me.RaiseExceptionIfNecessary
                ' Returns FacturacionXRemision(), the same type as FacturacionDistribuidor, so a
                ' handler shared by both events cannot tell them apart by result type alone.
                Return CType(Me.results(0),FacturacionXRemision())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FacturacionDirectaV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the V2 reply, read only through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built exactly like the other two Facturacion argument classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FacturacionXRemision()
            Get
                ' The guard runs on every read, so reading Result twice after an error throws
                ' twice.
                Me.RaiseExceptionIfNecessary
                ' This is the third event here whose Result is FacturacionXRemision(). Changing
                ' that element type means changing the code that fills results(0) as well.
                Return CType(Me.results(0),FacturacionXRemision())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FacturacionDirectaV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped storage for the V3 reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only base-class state and the array are kept, so Result can never give more than the
        ''' first array element.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FacturacionXRemision()
            Get
                ' Cancellation is checked as well as Error, so a cancelled V3 call never exposes a
                ' partial array.
                Me.RaiseExceptionIfNecessary
                ' The fourth event with a FacturacionXRemision() result. The cast does not copy,
                ' so edits to the returned array change what later readers of Result see.
                Return CType(Me.results(0),FacturacionXRemision())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FacturacionConsignacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The first slot is expected to hold text rather than a record array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same Friend construction as the classes above. A Nothing exception together with
        ''' cancelled False marks a successful completion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Checking the guard first keeps Result from returning a string when Error is set.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String goes through Visual Basic conversion rules, so a
                ' Nothing element gives Nothing and a numeric element is turned into its text form
                ' instead of failing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TADSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply array whose element 0 is read as TADS().
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the arguments for the TADS completion, which the object carries on to any handler
        ''' that receives it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TADS()
            Get
                ' Unlike the other reads, Error and Cancelled stay readable even when this guard
                ' throws.
                Me.RaiseExceptionIfNecessary
                ' Yields TADS(). The result type matches the event name here, which is not the
                ' case for every class in this file.
                Return CType(Me.results(0),TADS())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SIICSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the SIICS reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument constructor. userState is not examined and passes through unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SIICS()
            Get
                ' Stops the read on failure before results, which may be Nothing when an exception
                ' is passed, is ever indexed.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to SIICS(). Array covariance means an array of a type derived
                ' from SIICS also passes this cast.
                Return CType(Me.results(0),SIICS())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Cancelacion_FacturasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the cancellation-query reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor only records its inputs; no request is made here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ConsultaCancelacionesFacturas()
            Get
                ' Raising here, rather than returning Nothing, lets a handler tell a failed query
                ' from an empty reply.
                Me.RaiseExceptionIfNecessary
                ' The element type is ConsultaCancelacionesFacturas(), which is not named after
                ' the event.
                Return CType(Me.results(0),ConsultaCancelacionesFacturas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MarcasLlantasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the MarcasLlantas reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction rule: the array is stored and never checked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MarcasLlantas()
            Get
                ' Guard before the cast, as in every Result getter in this file.
                Me.RaiseExceptionIfNecessary
                ' Returns MarcasLlantas(). An empty array is returned as it is, so a reply with no
                ' rows shows up as a zero-length result, not an error.
                Return CType(Me.results(0),MarcasLlantas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qryKMS_X_Estacion_TADSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The first slot is read as text by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built like the other string-result class, Consignacion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Failure or cancellation raises before any conversion is attempted.
                Me.RaiseExceptionIfNecessary
                ' Like Consignacion, this goes through String conversion, so a non-string value at
                ' index 0 is converted rather than rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KMSPEMEXCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the KMSPEMEX reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, so handlers outside this assembly can read these arguments but
        ''' cannot build them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As clsqryKMSPEMEX()
            Get
                ' Prevents reading a reply from a failed call.
                Me.RaiseExceptionIfNecessary
                ' The element type is clsqryKMSPEMEX(), which differs from the event name.
                Return CType(Me.results(0),clsqryKMSPEMEX())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AniosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Anios reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four inputs as every other completion class here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Anios()
            Get
                ' Cancellation surfaces as InvalidOperationException from this line.
                Me.RaiseExceptionIfNecessary
                ' Casts to Anios(). A Nothing element at index 0 comes back as Nothing, not as an
                ' empty array.
                Return CType(Me.results(0),Anios())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DallaviosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply for Dallavios, with the record type named the same as the call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only base-class state and the stored array back this object; Result reads nothing else.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the error, cancellation and user state to AsyncCompletedEventArgs, so they
            ' are readable through its properties even when Result throws.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference as it is.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Dallavios()
            Get
                ' A failed or cancelled Dallavios call throws here before the array is touched.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as Dallavios(). Any other array elements are ignored.
                Return CType(Me.results(0),Dallavios())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Permisos_Periodo_CobranzaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply storage for the Permisos_Periodo_Cobranza operation.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the other classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PeriodoPermisos()
            Get
                ' Reading Result is the point where a failed call turns into an exception for the
                ' handler.
                Me.RaiseExceptionIfNecessary
                ' The element type is PeriodoPermisos(), not a name built from the event.
                Return CType(Me.results(0),PeriodoPermisos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LecturasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Lecturas reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built like its two Lectura-returning neighbours below.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Lectura()
            Get
                ' Guard first, then cast.
                Me.RaiseExceptionIfNecessary
                ' Three events here return Lectura(): Lecturas, Lecturas_Inventario and
                ' Lecturas_anterior. A shared handler must use the event itself or UserState, not
                ' the result type, to know which one it got.
                Return CType(Me.results(0),Lectura())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Lecturas_InventarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the Lecturas_Inventario reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same inputs and Friend access as Lecturas.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Lectura()
            Get
                ' An error stored at construction is raised here on every read.
                Me.RaiseExceptionIfNecessary
                ' Same Lectura() cast as Lecturas, with the same Nothing and InvalidCastException
                ' behaviour.
                Return CType(Me.results(0),Lectura())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Lecturas_anteriorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Lecturas_anterior reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction matches the other Lectura classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Lectura()
            Get
                ' Cancelled calls throw instead of yielding a partial Lectura array.
                Me.RaiseExceptionIfNecessary
                ' The third Lectura() result in this file.
                Return CType(Me.results(0),Lectura())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Rellenos_anteriorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the Rellenos_anterior reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Rellenos()
            Get
                ' Guards the cast against failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Returns Rellenos(), taken from index 0 only.
                Return CType(Me.results(0),Rellenos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Lecturas_movimientosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Lecturas_movimientos reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The object is built once and has no setters, so its state is fixed after construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ResumenMovimientos()
            Get
                ' Failure and cancellation are raised before the array is read.
                Me.RaiseExceptionIfNecessary
                ' Despite the Lecturas prefix, the element type is ResumenMovimientos(), not
                ' Lectura().
                Return CType(Me.results(0),ResumenMovimientos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Productos reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as every class here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Productos()
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' Productos, Productos_WEB and Productos_WEB_ALL all yield Productos(), so the
                ' event type is the only thing that tells them apart.
                Return CType(Me.results(0),Productos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Productos_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the Productos_WEB reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction identical to Productos.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Productos()
            Get
                ' Raises stored errors on read.
                Me.RaiseExceptionIfNecessary
                ' Same Productos() cast as the plain Productos event.
                Return CType(Me.results(0),Productos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Productos_WEB_ALLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the Productos_WEB_ALL reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same Friend construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Productos()
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' The third Productos() result. Its layout matches the other two, so any change to
                ' Productos affects all three events.
                Return CType(Me.results(0),Productos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TURNOS_ENTREGA_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the TURNOS_ENTREGA_WEB reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four inputs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As clsTurnosEntrega()
            Get
                ' Stops failed calls before the cast.
                Me.RaiseExceptionIfNecessary
                ' The element type is clsTurnosEntrega(), not named after the event.
                Return CType(Me.results(0),clsTurnosEntrega())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LetraFolioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the LetraFolio reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction matches the other classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LetraFolios()
            Get
                ' Raises on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Casts to LetraFolios(), plural, even though the event name is singular.
                Return CType(Me.results(0),LetraFolios())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIE_SEL_FacturaNotaCreditoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the qrySIE_SEL_FacturaNotaCredito reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FacturaNotaCredito()
            Get
                ' The guard makes Error and Cancelled checks optional for handlers, at the cost of
                ' an exception.
                Me.RaiseExceptionIfNecessary
                ' Returns FacturaNotaCredito() from index 0.
                Return CType(Me.results(0),FacturaNotaCredito())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MedidasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the Medidas reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Unidades()
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' The Medidas event carries Unidades(), a type whose name differs from the event.
                Return CType(Me.results(0),Unidades())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReportesGraficosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the ReportesGraficos reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same inputs and access.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Reportes_graficos()
            Get
                ' Raises stored failures.
                Me.RaiseExceptionIfNecessary
                ' Casts to Reportes_graficos(), with an underscore and lowercase letters unlike
                ' the event name.
                Return CType(Me.results(0),Reportes_graficos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReporteAutconsumosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the ReporteAutconsumos reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same Friend construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReporteAutoconsumos()
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' The result type is spelled ReporteAutoconsumos, which differs from the class
                ' name, so a search for one spelling will not find the other.
                Return CType(Me.results(0),ReporteAutoconsumos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AntiguedadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Antiguedad reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built like Antiguedad_WEB further down.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Antiguedad()
            Get
                ' Failure check before the cast.
                Me.RaiseExceptionIfNecessary
                ' Antiguedad and Antiguedad_WEB both return Antiguedad(), so shared handling
                ' cannot rely on the result type.
                Return CType(Me.results(0),Antiguedad())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AntiguedadXDIACompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the AntiguedadXDIA reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AntiguedadXDia()
            Get
                ' Raises on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Casts to AntiguedadXDia(), whose casing differs from the event name.
                Return CType(Me.results(0),AntiguedadXDia())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Pedidos_ProgramadosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Pedidos_Programados reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Pedidos_Programados()
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns Pedidos_Programados(), the same name as the event.
                Return CType(Me.results(0),Pedidos_Programados())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Antiguedad_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the Antiguedad_WEB reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction identical to Antiguedad.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Antiguedad()
            Get
                ' Raises stored failures on read.
                Me.RaiseExceptionIfNecessary
                ' Second Antiguedad() result, cast exactly as in the Antiguedad class.
                Return CType(Me.results(0),Antiguedad())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReportesLlantasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the ReportesLlantas reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same Friend construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReporteLlantas()
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' The element type is ReporteLlantas(), singular.
                Return CType(Me.results(0),ReporteLlantas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReportesIVACobradoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the ReportesIVACobrado reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same inputs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReporteIVACobrado()
            Get
                ' Raises on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Casts to ReporteIVACobrado().
                Return CType(Me.results(0),ReporteIVACobrado())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReportesIEPSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the ReportesIEPS reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RptIEPS()
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' The element type is RptIEPS(), a different name from the event.
                Return CType(Me.results(0),RptIEPS())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reporte_ListadoCobranzaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the Reporte_ListadoCobranza reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReporteListadoCobranza()
            Get
                ' Raises stored failures.
                Me.RaiseExceptionIfNecessary
                ' Returns ReporteListadoCobranza(). The monthly variant below uses a separate
                ' type.
                Return CType(Me.results(0),ReporteListadoCobranza())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reporte_ListadoCobranzaMesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Reporte_ListadoCobranzaMes reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReporteListadoCobranza_Mes()
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' Casts to ReporteListadoCobranza_Mes(), not to the non-monthly type, so the two
                ' are not interchangeable.
                Return CType(Me.results(0),ReporteListadoCobranza_Mes())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReportesCombustiblesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the ReportesCombustibles reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same inputs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Combustibles()
            Get
                ' Raises on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns Combustibles() from index 0.
                Return CType(Me.results(0),Combustibles())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConsultaLlantaHistoricoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the ConsultaLlantaHistorico reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same Friend construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As HistoricoLlanta()
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' The element type is HistoricoLlanta(), with the words in the reverse order of
                ' the event name.
                Return CType(Me.results(0),HistoricoLlanta())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OperadoresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the Operadores reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Operadores()
            Get
                ' Raises stored failures.
                Me.RaiseExceptionIfNecessary
                ' Casts to Operadores().
                Return CType(Me.results(0),Operadores())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MantenimientosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Mantenimientos reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Mantenimientos()
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns Mantenimientos() from index 0.
                Return CType(Me.results(0),Mantenimientos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Notas_x_remisionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the Notas_x_remision reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReporteNotas_x_remision()
            Get
                ' Raises on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' The element type is ReporteNotas_x_remision().
                Return CType(Me.results(0),ReporteNotas_x_remision())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Notas_x_tanqueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Notas_x_tanque reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same Friend construction as every class in this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Pistoleos_x_Tanque()
            Get
                ' Guard before the cast, as in all the other getters.
                Me.RaiseExceptionIfNecessary
                ' The Notas_x_tanque event carries Pistoleos_x_Tanque(), a type name unrelated to
                ' the event name, so look it up by this type when tracing the data.
                Return CType(Me.results(0),Pistoleos_x_Tanque())
            End Get
        End Property
    End Class
    
End Namespace
