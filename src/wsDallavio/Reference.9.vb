' Wraps the outcome of asynchronous calls in one event-arguments class per operation, each
' deriving from AsyncCompletedEventArgs and exposing a typed Result. Every class works the same
' way. A Friend constructor hands the error, the cancellation flag and the caller's token to the
' base class and keeps the raw Object array of results. The Result getter first lets the base
' class throw if the call failed or was cancelled, then casts slot 0 of that array to the
' operation's array type. Nothing is cached, so every read of Result repeats both the check and
' the cast.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    ''' <summary>
    ''' These three attributes recur on every class below: the debugger steps over the members
    ''' instead of into them, and Visual Studio opens the file in code view rather than in a
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the finished call. Only element 0 is ever read, so any further elements
        ''' are kept but ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope means only code in this assembly can build these arguments. Handlers
        ''' elsewhere receive them ready-made and can only read them, and outside code cannot
        ''' subclass them because it cannot chain to this constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps these three values so that Error, Cancelled and UserState
            ' report them; RaiseExceptionIfNecessary in Result depends on the first two.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference as given, with no check, so a null or empty array does
            ' not fail here but only later, when Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Clientes()
            Get
                ' Runs before the cast is tried. A non-null exception surfaces as a
                ' TargetInvocationException whose InnerException is the original error, and a
                ' cancelled call with no error raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Example: results holding one Clientes array of three items returns that same
                ' three-item array. An empty results array throws IndexOutOfRangeException, and a
                ' slot 0 of Nothing makes Result return Nothing.
                Return CType(Me.results(0),Clientes())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Clientes_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout and the same Result type, Clientes(), as the class above, so one handler
        ''' routine can process the output of either operation without conversion.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The arguments pass straight through without validation; together, exception and
        ''' cancelled decide whether Result will throw.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Clientes()
            Get
                ' Error takes priority over cancellation. With both an exception and
                ' cancelled=True, the TargetInvocationException is the one raised.
                Me.RaiseExceptionIfNecessary
                ' CType is a checked cast here. If slot 0 holds an array of an unrelated type, the
                ' getter throws InvalidCastException rather than returning Nothing.
                Return CType(Me.results(0),Clientes())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Clientes_V3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Third wrapper whose Result is Clientes(). It differs from the two above only in its
        ''' class name, not in how it reads the result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is shared rather than copied, so a change its creator makes to it before
            ' Result is read shows up here.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Clientes()
            Get
                ' Runs on each read of Result, not once at construction, so every access a handler
                ' makes repeats the error check.
                Me.RaiseExceptionIfNecessary
                ' Array covariance lets this cast succeed when slot 0 holds an array whose runtime
                ' element type derives from Clientes.
                Return CType(Me.results(0),Clientes())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Clientes_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Fourth class whose Result is Clientes(); its field and constructor match the others line
        ''' for line.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState reaches the base class untouched, so a caller that started several calls can
        ''' tell their completions apart through UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Clientes()
            Get
                ' A handler that reads Result without first testing Error must be ready to catch
                ' TargetInvocationException when the call failed.
                Me.RaiseExceptionIfNecessary
                ' Returns the very array stored in slot 0, not a copy. Changes a handler makes to
                ' its elements are seen by anything else holding that array.
                Return CType(Me.results(0),Clientes())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesEstatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as the Clientes wrappers; only the target type of the cast, ClienteEstatus(),
        ''' differs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClienteEstatus()
            Get
                ' With cancelled True and no exception, reading Result throws
                ' InvalidOperationException even when results itself holds data.
                Me.RaiseExceptionIfNecessary
                ' A mismatch between slot 0's element type and ClienteEstatus surfaces here as
                ' InvalidCastException, after the error check has passed.
                Return CType(Me.results(0),ClienteEstatus())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_VariableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the returned values for the call whose Result is Variables_EES(); only slot 0
        ''' matters.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Nothing else ever reassigns the private field, so after this line Result always
            ' reads from the array given here.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Variables_EES()
            Get
                ' Reading the Error, Cancelled and UserState properties of the base class does not
                ' run this check, so they can be inspected without risk of a throw.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Nothing, x} with no error and no cancellation gives Result =
                ' Nothing; the second element is never looked at.
                Return CType(Me.results(0),Variables_EES())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesCondicionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the call yielding ClientesCondiciones records, kept in its untyped
        ''' Object form until Result is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClientesCondiciones()
            Get
                ' The check comes before the array access. A failed call therefore reports its
                ' real error even when results is Nothing, instead of a NullReferenceException
                ' from indexing.
                Me.RaiseExceptionIfNecessary
                ' A zero-length ClientesCondiciones array in slot 0 comes back as an empty array,
                ' not Nothing, so callers should test for both cases.
                Return CType(Me.results(0),ClientesCondiciones())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesCiudadesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as ClientesCiudades(); the next class returns the same type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClientesCiudades()
            Get
                Me.RaiseExceptionIfNecessary
                ' Result has no setter and the field is private, so handlers cannot replace what
                ' this returns, though they can still edit the array's elements.
                Return CType(Me.results(0),ClientesCiudades())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CiudadesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Shares its Result type, ClientesCiudades(), with the class above, so code consuming one
        ''' can consume the other.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClientesCiudades()
            Get
                Me.RaiseExceptionIfNecessary
                ' Two reads of Result with no change to results in between return the same array
                ' object, since nothing here allocates a new one.
                Return CType(Me.results(0),ClientesCiudades())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesEstadosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped results for the call whose Result is Estados().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Estados()
            Get
                ' An exception thrown here propagates out of whichever event handler reads Result,
                ' unless that handler catches it.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must hold an Estados array or Nothing; any other content makes the cast
                ' throw.
                Return CType(Me.results(0),Estados())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BancosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the results of the call typed as Bancos(), to be cast on demand.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Construction never throws for bad results; the first failure, if any, happens on the
            ' first read of Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Bancos()
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Bancos array of 0 items} returns a length-0 array, whereas
                ' results of length 0 throws IndexOutOfRangeException.
                Return CType(Me.results(0),Bancos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaldosCteDeptoAreaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as SaldosCteDeptoArea().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SaldosCteDeptoArea()
            Get
                ' Cancellation alone, with no exception, still blocks access to the data through
                ' Result.
                Me.RaiseExceptionIfNecessary
                ' The Object in slot 0 is cast to SaldosCteDeptoArea() on every read; with Option
                ' Strict Off an implicit conversion would also compile, but CType makes the
                ' narrowing visible.
                Return CType(Me.results(0),SaldosCteDeptoArea())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TiposPagosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as TiposPagos(); the layout matches every other class here.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TiposPagos()
            Get
                ' Throws TargetInvocationException when an exception was given; the original error
                ' is found at its InnerException.
                Me.RaiseExceptionIfNecessary
                ' Only slot 0 is converted; extra elements in results stay unused.
                Return CType(Me.results(0),TiposPagos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TiposClientesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as clsTiposClientes(), whose element type name differs in
        ''' style from the class name.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As clsTiposClientes()
            Get
                ' Guards the cast so that a handler cannot read data from a call that failed or
                ' was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 holding Nothing gives Nothing without error, because CType of Nothing to
                ' an array type succeeds.
                Return CType(Me.results(0),clsTiposClientes())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ITLOGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as ITLOG().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference for Result; the constructor itself leaves results untouched.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ITLOG()
            Get
                Me.RaiseExceptionIfNecessary
                ' An element type deriving from ITLOG is accepted through array covariance; an
                ' unrelated one throws InvalidCastException.
                Return CType(Me.results(0),ITLOG())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VendedoresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as ClientesVendedores().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClientesVendedores()
            Get
                ' The order is fixed: the error test must precede the index, or a failed call with
                ' no results would hide its cause behind an index or null error.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as ClientesVendedores(), sharing the array with the results
                ' field.
                Return CType(Me.results(0),ClientesVendedores())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ZonaCobranzaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as ClientesZonaCobranza().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClientesZonaCobranza()
            Get
                ' A handler may check Cancelled first to skip this throw when the call was
                ' cancelled on purpose.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {ClientesZonaCobranza array of 5}, no error, not cancelled,
                ' gives a 5-item Result.
                Return CType(Me.results(0),ClientesZonaCobranza())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AutoconsumosClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as AutoConsumosCliente(); note the capitalisation differs
        ''' from the class name.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AutoConsumosCliente()
            Get
                ' Evaluates Error before Cancelled, so an error is reported even if the call was
                ' also marked cancelled.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is cast to AutoConsumosCliente(); results must have at least one element.
                Return CType(Me.results(0),AutoConsumosCliente())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesAreas_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The first of five classes whose Result is ClientesAreas(), so code that processes that
        ''' type serves all five.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClientesAreas()
            Get
                ' The same error check applies regardless of which of the five calls produced the
                ' results.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as ClientesAreas(), the same conversion used by the following
                ' four classes.
                Return CType(Me.results(0),ClientesAreas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstatusPedidos_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as EstatusPedidos().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No defensive copy is made; the caller keeps ownership and can still reach the same
            ' array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EstatusPedidos()
            Get
                ' Throws before any access to results when the call did not complete normally.
                Me.RaiseExceptionIfNecessary
                ' An empty EstatusPedidos array is a valid outcome, distinct from Nothing in slot
                ' 0.
                Return CType(Me.results(0),EstatusPedidos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesAreasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Another ClientesAreas() wrapper, identical in behaviour to
        ''' ClientesAreas_WEBCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClientesAreas()
            Get
                ' Repeats the failure check each time Result is read, without remembering an
                ' earlier throw.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {a, b} with a a ClientesAreas array returns a; b is ignored.
                Return CType(Me.results(0),ClientesAreas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesAreasV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same Result type, ClientesAreas(), as the surrounding area classes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClientesAreas()
            Get
                Me.RaiseExceptionIfNecessary
                ' A wrong type in slot 0 throws InvalidCastException only after the error and
                ' cancellation checks have passed.
                Return CType(Me.results(0),ClientesAreas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesAreasV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' ClientesAreas() wrapper matching the V2 and V4 classes in every member.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClientesAreas()
            Get
                ' A handler that ignores Error gets the exception here instead of silently empty
                ' data.
                Me.RaiseExceptionIfNecessary
                ' Hands back the shared array stored in slot 0, not a fresh one.
                Return CType(Me.results(0),ClientesAreas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClientesAreasV4CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Last of the five ClientesAreas() wrappers.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClientesAreas()
            Get
                ' InvalidOperationException here means the call was cancelled and no exception was
                ' recorded.
                Me.RaiseExceptionIfNecessary
                ' Requires results to be non-null with at least one element; otherwise indexing
                ' fails.
                Return CType(Me.results(0),ClientesAreas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FacturasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as Facturas().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array given here is what every later read of Result indexes.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Facturas()
            Get
                ' Errors surface wrapped in TargetInvocationException; unwrap InnerException to
                ' see the original exception.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 holding Nothing returns Nothing; a non-array object in slot 0 throws
                ' InvalidCastException.
                Return CType(Me.results(0),Facturas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PosicionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as Posiciones().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Posiciones()
            Get
                ' Blocks access to partial or absent results when the call failed or was
                ' cancelled.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 to Posiciones() on every read.
                Return CType(Me.results(0),Posiciones())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PersonalMantenimtienoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results whose Result type, PersonalMantenimiento(), is spelt differently from the class
        ''' name.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PersonalMantenimiento()
            Get
                ' Checks the recorded outcome before touching results.
                Me.RaiseExceptionIfNecessary
                ' Casts to PersonalMantenimiento(); the class name's spelling does not affect the
                ' cast.
                Return CType(Me.results(0),PersonalMantenimiento())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UsuariosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as Usuarios().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Usuarios()
            Get
                ' A call that ended with an exception makes this throw on every read, not just the
                ' first.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Usuarios array of 2} returns those two entries; results =
                ' Nothing throws NullReferenceException once the check passes.
                Return CType(Me.results(0),Usuarios())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class validacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results typed as Login(); the next class returns the same type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Login()
            Get
                ' Failure or cancellation is reported before any Login data is exposed.
                Me.RaiseExceptionIfNecessary
                ' Returns the Login array in slot 0, or Nothing if that slot is Nothing.
                Return CType(Me.results(0),Login())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class validacion_sio8CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Second wrapper whose Result is Login(), so Login handling can be shared with the class
        ''' above.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Login()
            Get
                ' Same check as the other classes: error first, then cancellation.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must be a Login array or Nothing for the cast to succeed.
                Return CType(Me.results(0),Login())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LlantasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as Llantas().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Llantas()
            Get
                ' Throws when the call failed or was cancelled, so Result only ever yields data
                ' from a normal completion.
                Me.RaiseExceptionIfNecessary
                ' Shares the Llantas array with the results field rather than copying it.
                Return CType(Me.results(0),Llantas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Estructura_PrecioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results typed as EstructuraPrecio(), whose name differs from the class name's underscore
        ''' form.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EstructuraPrecio()
            Get
                ' The check runs first so that a failed call's real error is not masked by a cast
                ' error.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to EstructuraPrecio(); elements after slot 0 are not read.
                Return CType(Me.results(0),EstructuraPrecio())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LlantasAsignadasXUnidadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results typed as ConsultaLlantaXUnidad(), a name unlike that of the class.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ConsultaLlantaXUnidad()
            Get
                ' Raised exceptions carry the original error at InnerException when an exception
                ' was given.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 to ConsultaLlantaXUnidad() each time it is read.
                Return CType(Me.results(0),ConsultaLlantaXUnidad())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstatusLlantasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for the call typed as EstatusLlantas().
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EstatusLlantas()
            Get
                ' Cancelled with no error produces InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' A length-0 EstatusLlantas array returns as is; callers must handle empty as well
                ' as Nothing.
                Return CType(Me.results(0),EstatusLlantas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstatusRemisionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results typed as EstatusRemision(), singular, while the class name is plural.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EstatusRemision()
            Get
                ' Error, then cancellation, is tested before any data is returned.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to EstatusRemision(); results must hold at least one element.
                Return CType(Me.results(0),EstatusRemision())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TiposFacturasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The first of three classes whose Result is CatalogoSimple(), so one routine can consume
        ''' all three.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CatalogoSimple()
            Get
                ' The same failure rules apply as for every other class here.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as CatalogoSimple(), the conversion shared with the next two
                ' classes.
                Return CType(Me.results(0),CatalogoSimple())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstatusFacturasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Second CatalogoSimple() wrapper, identical in behaviour to the one above.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CatalogoSimple()
            Get
                ' Throws on a recorded error or cancellation, so check Error first to avoid the
                ' exception.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {CatalogoSimple array of 4} yields those four items; results
                ' of length 0 throws IndexOutOfRangeException.
                Return CType(Me.results(0),CatalogoSimple())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FacturasOrdenadasPorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Third CatalogoSimple() wrapper, sharing its Result type with the two classes above.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CatalogoSimple()
            Get
                ' Even here, a handler must expect TargetInvocationException or
                ' InvalidOperationException when reading Result.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is cast to CatalogoSimple(); an unrelated array type there throws
                ' InvalidCastException.
                Return CType(Me.results(0),CatalogoSimple())
            End Get
        End Property
    End Class
    
End Namespace
