' Wraps the outcome of each asynchronous web-service call in an event-args object that a
' completion handler receives. In every class, the Friend constructor passes the error, the
' cancellation flag and the user state to AsyncCompletedEventArgs and keeps the raw reply array
' for itself. Result first calls RaiseExceptionIfNecessary and only then reads element 0 of that
' array. The classes differ only in how Result exposes that element: converted to String with
' CType, returned untouched as Object, or cast to a typed array. No state is shared between
' instances, and reading Result on a failed or cancelled call throws instead of returning a value.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaPersonalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the reply values of the finished call in reply order. Result reads only index 0,
        ''' so any further elements are kept but never exposed by this class.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code inside the same assembly can build the object. Code elsewhere only
        ''' receives it through a completion event.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor call must come first in a VB constructor. It records the error,
            ' the cancellation flag and the user state that RaiseExceptionIfNecessary later
            ' inspects.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference itself, so this object and whoever built the array see
            ' the same elements. A later write to that array changes what Result returns.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Throws before results is touched. A recorded error is rethrown wrapped in
                ' TargetInvocationException, and that check comes before the cancellation check,
                ' which throws InvalidOperationException. On either failure the array is never
                ' indexed.
                Me.RaiseExceptionIfNecessary
                ' CType uses VB's String conversion. A String returns unchanged, Nothing returns
                ' Nothing, and a boxed number such as 5 would come back as "5". A value with no
                ' String conversion throws InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Private reply array for this operation. Nothing checks its length or whether it is
        ''' Nothing, so an empty array only fails when Result indexes it, with
        ''' IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The userState given here comes back as UserState, which lets one handler tell apart
        ''' several calls of this operation still in flight.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Runs on every read of Result, so a failed call throws on each access, not only
                ' the first.
                Me.RaiseExceptionIfNecessary
                ' If results were Nothing while no error or cancellation was recorded, this index
                ' would throw NullReferenceException instead of returning.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaLlantaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Arguments arrive as reply array, error, cancellation flag and user state. Only the last
        ''' three go to the base; the array stays here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Cancellation is examined only when no error is recorded, so a call that both
                ' failed and was cancelled surfaces as the error.
                Me.RaiseExceptionIfNecessary
                ' A handler that must not throw should test Error and Cancelled before touching
                ' Result, because this getter turns those states into exceptions.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Verifica_fecha_movimiento_llantaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reachable only through Result, which guards it. No other member reads or changes it
        ''' after construction.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Accepts a Nothing array without complaint. The fault appears only on the first read of
        ''' Result that gets past the error check.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' For a reply array {"OK"}, Result returns "OK". For {Nothing}, it returns Nothing
                ' rather than an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Verifica_SerieCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds every reply value, but this class exposes element 0 alone.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Construction never throws on a bad array, since nothing here inspects it. All such
        ''' failures are deferred to Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The conversion reruns on each access, so a boxed non-string element is converted
                ' afresh every time Result is read.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Verifica_remisionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Error, Cancelled and UserState are fixed by this call and have no setters, so every
        ''' handler that sees this object gets the same outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' When Error is set, the exception thrown here is TargetInvocationException, and
                ' the underlying failure sits in its InnerException.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as String. Callers comparing the text should still allow for
                ' Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class verifica_facturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' No member changes results after this, so the visible result can change later only
        ''' through writes to the shared array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Only index 0 is read. For a reply array {"A","B"}, Result is "A" and "B" is not
                ' exposed.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Verifica_ultima_facturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Friend visibility keeps construction within the assembly. Code elsewhere receives
        ''' instances but cannot create them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' A call cancelled without error throws InvalidOperationException here, so a
                ' handler expecting cancellation should check Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element 0 gives Nothing, and a String element is returned unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Verifica_ultima_facturaV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The base call comes first in the body and records the state that the error check reads
        ''' later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read returns the converted element 0. For a String element, the same
                ' instance comes back every time.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Verifica_ultima_notacreditoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' There is no Nothing check on results, so a missing array is noticed only when Result is
        ''' read and neither error nor cancellation is set, as NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Because this check precedes the index, a failed call with a Nothing or empty
                ' array throws the wrapped error, not an indexing exception.
                Me.RaiseExceptionIfNecessary
                ' The String result comes from the first reply value alone.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaCondicionKMCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' userState is passed through untouched. This class never reads it; only the base exposes
        ''' it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Exception order is fixed: a recorded error wins over a cancellation flag, and
                ' both prevent any value from being returned.
                Me.RaiseExceptionIfNecessary
                ' CType follows VB conversion rules, so a boxed Boolean True would come back as
                ' "True" rather than failing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaCondicionProfCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Three of the four arguments belong to the base class. This constructor keeps only the
        ''' reply array for itself.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Nothing from the reply is returned for a call that failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' For a reply array {"OK","extra"}, Result is "OK" and later elements are ignored.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaMarcaLlantaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The constructor contract matches the String-typed classes. Only the Result type differs
        ''' below.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed Object, so the first reply element is handed back with no conversion. A numeric
        ''' value arrives boxed, and the caller chooses the cast.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' Without CType, this line cannot throw InvalidCastException. A wrong assumption
                ' about the element's type fails later, in the caller's own cast.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class qryGuardarKMSEESSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply values are kept as Object elements, and Result hands back element 0 in that boxed
        ''' form.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' Throws TargetInvocationException when an error was recorded, and
                ' InvalidOperationException when the call was only cancelled.
                Me.RaiseExceptionIfNecessary
                ' For a reply array {42}, this returns a boxed Integer 42, and CInt(Result) yields
                ' 42.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaKMSPEMEXCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' No validation happens here. An empty array is accepted and fails only when Result reads
        ''' index 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Under Option Strict On, a caller must convert this value explicitly before using it as a
        ''' specific type.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored element itself, so two reads give the same reference.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaCiudadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Only code inside the same assembly can create these.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' Must stay before the index below. Otherwise a failed call would return whatever
                ' element 0 holds instead of throwing.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element returns Nothing, so Result Is Nothing is how a caller detects
                ' an empty reply value.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaEstadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' userState passes straight to the base and comes back through UserState; this class adds
        ''' nothing to it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' On error, the thrown TargetInvocationException carries the original failure as
                ' its InnerException.
                Me.RaiseExceptionIfNecessary
                ' Unboxing with DirectCast needs the exact stored type. For a boxed Integer 7,
                ' DirectCast(Result, Long) throws, while CLng(Result) gives 7.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaDescargaFacturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Parameters arrive in the order reply array, error, cancelled flag, user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' A call cancelled without an error throws InvalidOperationException on this line.
                Me.RaiseExceptionIfNecessary
                ' Only index 0 is exposed. Longer reply arrays keep their extra elements unread.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaProductoV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Private and assigned only by the constructor, so nothing outside can replace the reply
        ''' after construction.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' Repeats on each access, so every read of a failed call throws again.
                Me.RaiseExceptionIfNecessary
                ' Returns the element as stored. For {True}, the caller gets a boxed Boolean.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaProductoV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Building the object does not throw on a Nothing array. The NullReferenceException waits
        ''' for a read of Result with no error or cancellation set.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' Error takes priority over cancellation here, and either one prevents reaching
                ' the return.
                Me.RaiseExceptionIfNecessary
                ' No conversion happens, so the caller sees the reply value in whatever runtime
                ' type it was stored as.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaProductoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The base call must be the first statement. It fixes Error, Cancelled and UserState for
        ''' the life of the object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' Wrap reads of Result in Try, or test Error and Cancelled first. Otherwise this
                ' line raises an exception inside the handler.
                Me.RaiseExceptionIfNecessary
                ' For a reply array {"7"}, this returns the String "7" unchanged, not a number.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaSalidaCombustibleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the whole reply, but this class never reads past index 0.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' On error, catch TargetInvocationException and read its InnerException for the
                ' underlying failure.
                Me.RaiseExceptionIfNecessary
                ' Because the type is Object, Nothing is a legal result and no cast can fail here.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaSalidaCombustible_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Stores the array without inspecting it, so construction never fails on bad reply data.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' For a cancelled call, this throws InvalidOperationException and element 0 is
                ' never read.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 untouched. For {Nothing}, the result is Nothing.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaSalidaCombustible_V3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array itself. A later write such as results(0) = "x" by the
            ' array's creator would change what Result returns.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' Placed before the index so that a failed call never exposes reply data.
                Me.RaiseExceptionIfNecessary
                ' With {3.5}, the caller receives a boxed Double, and CDbl(Result) gives 3.5.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaSalidaCombustible_V4CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Only code in the same assembly can call this. Elsewhere, instances are only received.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' Every access reruns the check. Its outcome never changes, because the error and
                ' cancellation state are fixed at construction.
                Me.RaiseExceptionIfNecessary
                ' An empty reply array makes this line throw IndexOutOfRangeException once the
                ' check passes.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaSalidaCombustible_V8CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigned after the base call. No other member writes this field.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' When both an error and cancellation are set, the error wins and
                ' TargetInvocationException is thrown.
                Me.RaiseExceptionIfNecessary
                ' Returned as Object, so Option Strict callers need an explicit conversion before
                ' using it as a specific type.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaSalidaCombustible_V9CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The userState given here comes back through UserState, so one handler can tell which
        ''' call of this operation finished.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' Throws rather than returning when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Repeated reads return the same object reference from element 0.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaSalidaCombustible_V5CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Accepts any array, including Nothing. Problems surface only in Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' If this throws, the reply array is left unread.
                Me.RaiseExceptionIfNecessary
                ' Only element 0 is returned. For {1, 2}, the result is a boxed 1.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaSalidaCombustible_V6CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Only index 0 of this array is ever read.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' When Error is set, the real fault is in the thrown exception's InnerException.
                Me.RaiseExceptionIfNecessary
                ' There is no cast here, so a type mismatch would surface in the caller's own
                ' CType.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaModeloLlantaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Arguments come in the same order as every other constructor in this file: array, error,
        ''' cancelled flag, user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' A call cancelled without an error throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as stored, including Nothing.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class qryGuardaLigarITLOGVSRemisionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Builds without validation. An empty or Nothing array becomes a problem only when Result
        ''' reads index 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' Error is checked before cancellation.
                Me.RaiseExceptionIfNecessary
                ' For {"OK"}, the caller receives the String "OK" typed as Object.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Cancelacion_FacturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Same storage contract as the Object-typed classes around it. Only the Result type below
        ''' differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Must stay ahead of the index so that a failed call reports its own error instead
                ' of an indexing fault.
                Me.RaiseExceptionIfNecessary
                ' Converted with CType by VB rules, so a boxed Integer 12 becomes "12" and Nothing
                ' stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Cancelacion_PedidoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Only code within the same assembly can construct this.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' Throws for failed or cancelled calls before the reply is read.
                Me.RaiseExceptionIfNecessary
                ' Element 0 passes through unconverted, typed Object.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaMedidaLlantaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Assigned after the base call has run.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is kept as is, so this object and the array's creator share the same
            ' elements.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' Reading Result in a handler for a failed call throws here, so check Error first
                ' when the failure should be handled quietly.
                Me.RaiseExceptionIfNecessary
                ' Nothing is a possible return value when element 0 is Nothing.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaVehiculoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Nothing here checks the arguments. Every check is deferred to Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' A recorded error is rethrown wrapped in TargetInvocationException before
                ' cancellation is considered.
                Me.RaiseExceptionIfNecessary
                ' Returns the first reply element without conversion. For {"A"}, the result is the
                ' String "A" typed as Object.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaVehiculo2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The user state is stored by the base and never read by this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' Each access repeats the check, so storing Result in a local avoids repeated
                ' exceptions or work.
                Me.RaiseExceptionIfNecessary
                ' With an empty reply array, this line throws IndexOutOfRangeException once the
                ' check passes.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaVehiculo3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The base constructor runs first, so Error, Cancelled and UserState are set before the
        ''' array is stored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' A cancelled call throws InvalidOperationException here, and no value is
                ' returned.
                Me.RaiseExceptionIfNecessary
                ' Because the type is Object, a boxed value type such as Integer 9 must be unboxed
                ' by the caller.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaVehiculo4CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Only assembly-internal code can create this object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                ' An error takes priority over cancellation when both are recorded.
                Me.RaiseExceptionIfNecessary
                ' The element comes back as stored, so two reads return the same reference.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AccesoPlantaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The reply array's element 0 is expected to hold a clsAutomatizacion array.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed as an array, so Result returns the whole collection from element 0, not a single
        ''' item.
        ''' </summary>
        Public ReadOnly Property Result() As clsAutomatizacion()
            Get
                Me.RaiseExceptionIfNecessary
                ' CType between reference types is a cast, not a conversion. The same array
                ' instance comes back, Nothing returns Nothing, and an element 0 of another type
                ' throws InvalidCastException.
                Return CType(Me.results(0),clsAutomatizacion())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DepachoCombustibleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Stores the array without checking that element 0 has the expected array type. A mismatch
        ''' is found only when Result casts it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsAutomatizacion()
            Get
                ' Failure states throw before the cast is tried, so a failed call never raises
                ' InvalidCastException.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array itself, so a caller that changes one of its items
                ' changes it for every later reader of Result.
                Return CType(Me.results(0),clsAutomatizacion())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VehiculosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Only code inside the assembly can construct this.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed as a TiposVehiculo array. An empty array is a valid result, distinct from Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As TiposVehiculo()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast fails with InvalidCastException if element 0 is not a TiposVehiculo
                ' array.
                Return CType(Me.results(0),TiposVehiculo())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class qrySIE_Sel_SaldosCteDeptoAreaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The base call comes first and fixes the error, cancellation and user state before the
        ''' array is kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed as an array of cls_qrySIE_Sel_SaldosCteDeptoArea taken from element 0.
        ''' </summary>
        Public ReadOnly Property Result() As cls_qrySIE_Sel_SaldosCteDeptoArea()
            Get
                Me.RaiseExceptionIfNecessary
                ' If element 0 is a three-element array of that type, Result.Length is 3. If
                ' element 0 is Nothing, Result is Nothing and reading Length would throw
                ' NullReferenceException.
                Return CType(Me.results(0),cls_qrySIE_Sel_SaldosCteDeptoArea())
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class qrySIE_Sel_Facturas_01_LCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Only element 0 of this reply array is read, and it must hold a
        ''' cls_qrySIE_Sel_Facturas_01_L array.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Accepts the array as given. No copy is made and no type check is done here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As cls_qrySIE_Sel_Facturas_01_L()
            Get
                ' Failed or cancelled calls throw here, before the cast.
                Me.RaiseExceptionIfNecessary
                ' This is a cast only, with no copy, so the caller gets the exact array object
                ' stored in the reply.
                Return CType(Me.results(0),cls_qrySIE_Sel_Facturas_01_L())
            End Get
        End Property
    End Class

End Namespace
