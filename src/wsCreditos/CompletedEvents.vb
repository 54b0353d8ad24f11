Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    ''' <summary>
    ''' Handler signature for the BajadeVales_clase completion event. A subscriber receives the
    ''' sender and the event arguments below, whose Result can be read only when the call neither
    ''' failed nor was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub BajadeVales_claseCompletedEventHandler(ByVal sender As Object, ByVal e As BajadeVales_claseCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of one asynchronous BajadeVales_clase call. The base class keeps Error,
    ''' Cancelled and UserState; results keeps the reply values by position, with the return value
    ''' in slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BajadeVales_claseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The values of the reply by position. Only slot 0 is exposed, through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' This constructor is Friend, so only code in this assembly can create the arguments. The
        ''' array reference is stored as passed, not copied, so the object reads whatever that array
        ''' holds at the time Result is accessed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result first raises any stored failure and then casts slot 0. A reply of Nothing
        ''' is returned as Nothing, so a caller that loops over it has to check for Nothing first.
        ''' </summary>
        Public ReadOnly Property Result() As clsBajaVales()
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, and
                ' InvalidOperationException when it was cancelled. To avoid either exception, a
                ' handler should check e.Error and e.Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' CType on an Object that holds a different array type throws
                ' InvalidCastException. A results array that is empty or Nothing fails on this
                ' line with an index or null reference error instead.
                Return CType(Me.results(0),clsBajaVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Separate delegate for the V2 call. A handler written for the BajadeVales_clase event cannot
    ''' be attached here, because the two arguments types are distinct even though both return
    ''' clsBajaVales().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub BajadeVales_clase_V2CompletedEventHandler(ByVal sender As Object, ByVal e As BajadeVales_clase_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of one BajadeVales_clase_V2 call. The Cancelled flag and UserState come
    ''' from the base class; UserState is the token passed when the call started, and it lets one
    ''' handler tell overlapping calls apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BajadeVales_clase_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the same clsBajaVales() shape as the non-V2 arguments. The cast targets the
        ''' array type itself, so an element array of any other type fails here and not later in the
        ''' caller.
        ''' </summary>
        Public ReadOnly Property Result() As clsBajaVales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsBajaVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Busca_Transaccion. Its arguments expose a clsTransaccion()
    ''' reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Busca_TransaccionCompletedEventHandler(ByVal sender As Object, ByVal e As Busca_TransaccionCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Busca_Transaccion. Its Result is typed clsTransaccion(), while
    ''' Consulta_Transaccion_SD further down returns clsTransacciones(), so the two replies cannot
    ''' be exchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Busca_TransaccionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Only slot 0 is read. Any further slots the array might hold stay unreachable, because no
        ''' property exposes them.
        ''' </summary>
        Public ReadOnly Property Result() As clsTransaccion()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTransaccion())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Captura_Depositos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Captura_DepositosCompletedEventHandler(ByVal sender As Object, ByVal e As Captura_DepositosCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Captura_Depositos, whose Result is a Depositos() array, the same type
    ''' Detalle_Depositos returns. frmDepositos calls Captura_Depositos directly, ignores its reply,
    ''' and then lists the day again through Detalle_Depositos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Captura_DepositosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A handler that only needs to know whether the capture went through can check e.Error and
        ''' skip Result. Reading Result is the step that raises the stored exception.
        ''' </summary>
        Public ReadOnly Property Result() As Depositos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Depositos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Cliente_GuardayManeja.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Cliente_GuardayManejaCompletedEventHandler(ByVal sender As Object, ByVal e As Cliente_GuardayManejaCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Cliente_GuardayManeja, whose reply is a single String rather than an
    ''' array of rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Cliente_GuardayManejaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns text, not rows, so a Nothing reply here means there is no text, not an empty
        ''' list.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Under VB rules, CType to String converts a non-string value instead of throwing;
                ' for example, a boxed 5 becomes "5". Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Colectas_Turno.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Colectas_TurnoCompletedEventHandler(ByVal sender As Object, ByVal e As Colectas_TurnoCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Colectas_Turno, with its reply typed clsColecta_turno(). Apart from
    ''' that type and its delegate, it follows the same pattern as the other arguments classes in
    ''' this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Colectas_TurnoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' An empty array and Nothing are different results. The first can be looped over with no
        ''' iterations; the second makes a For Each throw, so loops must guard against it.
        ''' </summary>
        Public ReadOnly Property Result() As clsColecta_turno()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsColecta_turno())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_BajaVales.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_BajaValesCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_BajaValesCompletedEventArgs)
    
    ''' <summary>
    ''' The third arguments class whose Result is clsBajaVales(), after the two BajadeVales_clase
    ''' ones. Each still needs its own handler, because the delegates are distinct types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_BajaValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The error, the cancelled flag and the user state go to the base class; only the reply
        ''' array is kept here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsBajaVales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsBajaVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_ClienteNotas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_ClienteNotasCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_ClienteNotasCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Consulta_ClienteNotas as clsClientesNotas(), the client row type that
    ''' frmCatalogo also gets from Consulta_Clientes_Nombre_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_ClienteNotasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The cast fails when slot 0 holds some other array type. An InvalidCastException
        ''' therefore reaches the handler only after the Error and Cancelled checks inside
        ''' RaiseExceptionIfNecessary have passed.
        ''' </summary>
        Public ReadOnly Property Result() As clsClientesNotas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsClientesNotas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_ClienteNotas_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_ClienteNotas_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_ClienteNotas_V2CompletedEventArgs)
    
    ''' <summary>
    ''' The V2 counterpart of the Consulta_ClienteNotas arguments, with the same clsClientesNotas()
    ''' reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_ClienteNotas_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' As with every Result in this namespace, the getter is evaluated on each access; reading
        ''' it twice runs the error check and the cast twice, and returns the same array reference
        ''' both times.
        ''' </summary>
        Public ReadOnly Property Result() As clsClientesNotas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsClientesNotas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_Clientes_Nombre.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_Clientes_NombreCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Clientes_NombreCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Consulta_Clientes_Nombre, whose reply is clsClientesNotas().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Clientes_NombreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the array held in slot 0. A caller that changes its elements changes what a
        ''' later read of Result returns, because no copy is made.
        ''' </summary>
        Public ReadOnly Property Result() As clsClientesNotas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsClientesNotas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_Clientes_Nombre_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_Clientes_Nombre_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Clientes_Nombre_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Consulta_Clientes_Nombre_V2. frmCatalogo calls this method directly
    ''' with the station and the typed name; when the caller is Clientes_Facturacion and a client
    ''' type is set, it then keeps only the rows whose intTipoCte matches.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Clientes_Nombre_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This is the array that frmCatalogo turns into its grid, showing only lngCliente,
        ''' strNombre and RFC.
        ''' </summary>
        Public ReadOnly Property Result() As clsClientesNotas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsClientesNotas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_Clientes_Numero_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_Clientes_Numero_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Clientes_Numero_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Consulta_Clientes_Numero_V2. Its reply has the same clsClientesNotas()
    ''' type as the search by name, so a handler can fill a grid from either search with the same
    ''' code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Clientes_Numero_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 is cast to clsClientesNotas(); other positions in results are not read.
        ''' </summary>
        Public ReadOnly Property Result() As clsClientesNotas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsClientesNotas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_Depositos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_DepositosCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DepositosCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Consulta_Depositos. Its Result is clsDepositosCapturados(), a different
    ''' type from the Depositos() that Detalle_Depositos returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_DepositosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A handler must not swap this reply with the one from Detalle_Depositos; the row types
        ''' differ and the cast would fail.
        ''' </summary>
        Public ReadOnly Property Result() As clsDepositosCapturados()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsDepositosCapturados())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_Estacion_Vales.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_Estacion_ValesCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Estacion_ValesCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Consulta_Estacion_Vales as clsEstacionesVales(), the same type that
    ''' qrySIO8_Sel_ValesxDevengar returns further down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Estacion_ValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' If the call failed, Error is set and this getter throws before any cast is attempted.
        ''' </summary>
        Public ReadOnly Property Result() As clsEstacionesVales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsEstacionesVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for the PolizaVales query whose arguments follow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_PolizaVales_MicrosipCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_PolizaVales_MicrosipCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of this voucher policy query, whose reply uses clsPolizasCapturadas(), the
    ''' same type as the Consulta_PolizasCapturadas family below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_PolizaVales_MicrosipCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns slot 0 cast to clsPolizasCapturadas(). A Nothing slot gives Nothing rather than
        ''' an empty array.
        ''' </summary>
        Public ReadOnly Property Result() As clsPolizasCapturadas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPolizasCapturadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_Poliza_VentaCombustible.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_Poliza_VentaCombustibleCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Poliza_VentaCombustibleCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Consulta_Poliza_VentaCombustible, whose reply is clsVentaCombustible().
    ''' Note that SIO_ConsultaVentasCombustibles further down uses clsVentasCombustible(), a
    ''' different name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Poliza_VentaCombustibleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Casts to clsVentaCombustible(). Because this type differs from clsVentasCombustible(),
        ''' the two replies are not interchangeable.
        ''' </summary>
        Public ReadOnly Property Result() As clsVentaCombustible()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsVentaCombustible())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_Poliza_VentaCombustible_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_Poliza_VentaCombustible_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Poliza_VentaCombustible_V2CompletedEventArgs)
    
    ''' <summary>
    ''' The V2 arguments with the same clsVentaCombustible() reply as the first version. The
    ''' delegate type differs, so handlers must match it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Poliza_VentaCombustible_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The caller that builds these arguments supplies the error, the cancelled flag and the
        ''' state; this constructor only stores the reply array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsVentaCombustible()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsVentaCombustible())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_PolizasCapturadas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_PolizasCapturadasCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_PolizasCapturadasCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Consulta_PolizasCapturadas as clsPolizasCapturadas().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_PolizasCapturadasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Error is checked before Cancelled, so a failed call always reports its own exception
        ''' (wrapped), even when it was also flagged as cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As clsPolizasCapturadas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPolizasCapturadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_PolizasCapturadas_Conciliacion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_PolizasCapturadas_ConciliacionCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_PolizasCapturadas_ConciliacionCompletedEventArgs)
    
    ''' <summary>
    ''' The first of four Conciliacion variants (plain, V2, V3, V4). All four return
    ''' clsPolizasCapturadas(), but each has its own arguments and delegate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_PolizasCapturadas_ConciliacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the same row type as Consulta_PolizasCapturadas, so a grid filler written for
        ''' one reply works for the other.
        ''' </summary>
        Public ReadOnly Property Result() As clsPolizasCapturadas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPolizasCapturadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for the Conciliacion V2 call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_PolizasCapturadas_Conciliacion_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_PolizasCapturadas_Conciliacion_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Conciliacion V2 arguments. Only the delegate and class names set it apart from the first
    ''' version.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_PolizasCapturadas_Conciliacion_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result on a cancelled call throws InvalidOperationException and not
        ''' TargetInvocationException, so handlers that catch only one of them miss the other.
        ''' </summary>
        Public ReadOnly Property Result() As clsPolizasCapturadas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPolizasCapturadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for the Conciliacion V3 call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_PolizasCapturadas_Conciliacion_V3CompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_PolizasCapturadas_Conciliacion_V3CompletedEventArgs)
    
    ''' <summary>
    ''' Conciliacion V3 arguments, with the same clsPolizasCapturadas() reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_PolizasCapturadas_Conciliacion_V3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array is kept whole; Result reads only its first element.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsPolizasCapturadas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPolizasCapturadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for the Conciliacion V4 call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_PolizasCapturadas_Conciliacion_V4CompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_PolizasCapturadas_Conciliacion_V4CompletedEventArgs)
    
    ''' <summary>
    ''' Conciliacion V4 arguments, the last of the four. Their reply type matches the other three.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_PolizasCapturadas_Conciliacion_V4CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A handler should test e.Error first; when it is set, this property throws, wrapping that
        ''' error in TargetInvocationException.
        ''' </summary>
        Public ReadOnly Property Result() As clsPolizasCapturadas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPolizasCapturadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_ProductosPrecios.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_ProductosPreciosCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_ProductosPreciosCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Consulta_ProductosPrecios. frmCatalogo calls this method directly with
    ''' the station, today's date and 0, keeps only the names that contain the typed text, and
    ''' returns the price, tax and subtotal of the chosen row.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_ProductosPreciosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The clsProductosNotas() array. frmCatalogo reads its intProducto, Nombre, dblPrecio,
        ''' ieps, ptajeIVA, Subtotal and IVA columns, so every one of them must exist on this type.
        ''' </summary>
        Public ReadOnly Property Result() As clsProductosNotas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsProductosNotas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_Resumen_colectas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_Resumen_colectasCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Resumen_colectasCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Consulta_Resumen_colectas as clsResumencolectas().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Resumen_colectasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 cast to clsResumencolectas(). With a failed call, nothing is cast, because the
        ''' getter throws first.
        ''' </summary>
        Public ReadOnly Property Result() As clsResumencolectas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsResumencolectas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_Resumen_colectas_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_Resumen_colectas_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Resumen_colectas_V2CompletedEventArgs)
    
    ''' <summary>
    ''' V2 counterpart of the collection summary arguments, with the same row type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Resumen_colectas_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The same cast as in the first version. Only the delegate the handler is bound to
        ''' differs.
        ''' </summary>
        Public ReadOnly Property Result() As clsResumencolectas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsResumencolectas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_SucursalesClientes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_SucursalesClientesCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_SucursalesClientesCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Consulta_SucursalesClientes, whose reply is clsSucursalesClientes().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_SucursalesClientesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the branch rows from slot 0. A Nothing slot returns Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As clsSucursalesClientes()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsSucursalesClientes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_SucursalesClientes_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_SucursalesClientes_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_SucursalesClientes_V2CompletedEventArgs)
    
    ''' <summary>
    ''' V2 arguments for the same clsSucursalesClientes() reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_SucursalesClientes_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The reply array and the base class fields are set once here, and the class offers no way
        ''' to change them afterward.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsSucursalesClientes()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsSucursalesClientes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_TiposProductos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_TiposProductosCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_TiposProductosCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Consulta_TiposProductos. Its reply uses clsProductosNotas(), the same
    ''' type as Consulta_ProductosPrecios, even though the method name refers to product types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_TiposProductosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Casts to clsProductosNotas(), so code written for the price list can read this reply
        ''' without changes.
        ''' </summary>
        Public ReadOnly Property Result() As clsProductosNotas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsProductosNotas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Consulta_Transaccion_SD.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Consulta_Transaccion_SDCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Transaccion_SDCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Consulta_Transaccion_SD. frmTransacciones calls this method directly,
    ''' with accion 0 to search for a ticket and 1 to update it, and builds one grid row per
    ''' returned element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Transaccion_SDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' clsTransacciones() array. frmTransacciones reads Tabla, Resultado, fecha, monto,
        ''' NoCliente, Clave and NoTarjeta from each element, and shows the not-found message when
        ''' the array has no elements.
        ''' </summary>
        Public ReadOnly Property Result() As clsTransacciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTransacciones())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Denominaciones_colectas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Denominaciones_colectasCompletedEventHandler(ByVal sender As Object, ByVal e As Denominaciones_colectasCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Denominaciones_colectas as clsDenominaciones(). consulta_Denominaciones
    ''' further down returns clsConsultaDenominaciones(), a different type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Denominaciones_colectasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns slot 0 as clsDenominaciones(). A reply of another array type fails the cast.
        ''' </summary>
        Public ReadOnly Property Result() As clsDenominaciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsDenominaciones())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Despachadores_Colectas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Despachadores_ColectasCompletedEventHandler(ByVal sender As Object, ByVal e As Despachadores_ColectasCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Despachadores_Colectas, whose reply is clsDespachadoresFaltantes(), the
    ''' same type Folios_Liquidaciones returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Despachadores_ColectasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Because both replies share this type, a handler must know which call it is bound to; the
        ''' rows alone do not show where they came from.
        ''' </summary>
        Public ReadOnly Property Result() As clsDespachadoresFaltantes()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsDespachadoresFaltantes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Detalle_Depositos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Detalle_DepositosCompletedEventHandler(ByVal sender As Object, ByVal e As Detalle_DepositosCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Detalle_Depositos. frmDepositos.Listar calls this method directly with
    ''' the station and day, and turns each Depositos element into a grid row.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Detalle_DepositosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The Depositos() array. Listar reads intDeposito, strtipoDeposito, strconcepto,
        ''' dblImporte, strFoliotransferencia and strObservacion from each element. A Nothing reply
        ''' would make its For Each throw, and the error would appear in the message box.
        ''' </summary>
        Public ReadOnly Property Result() As Depositos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Depositos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Detalle_Depositos_2Fechas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Detalle_Depositos_2FechasCompletedEventHandler(ByVal sender As Object, ByVal e As Detalle_Depositos_2FechasCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Detalle_Depositos_2Fechas, with the same Depositos() rows as the
    ''' single-day query.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Detalle_Depositos_2FechasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Casts to Depositos(), so the grid filling in frmDepositos.Listar would accept this reply
        ''' as well.
        ''' </summary>
        Public ReadOnly Property Result() As Depositos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Depositos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Detalle_Depositos_2Fechas_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Detalle_Depositos_2Fechas_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Detalle_Depositos_2Fechas_V2CompletedEventArgs)
    
    ''' <summary>
    ''' V2 arguments for the two-date deposit query, with the same row type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Detalle_Depositos_2Fechas_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the array reference from slot 0 without copying it.
        ''' </summary>
        Public ReadOnly Property Result() As Depositos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Depositos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Detalle_Depositos_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Detalle_Depositos_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Detalle_Depositos_V2CompletedEventArgs)
    
    ''' <summary>
    ''' V2 arguments for the single-day deposit query, again returning Depositos().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Detalle_Depositos_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Error first, then cancellation, then the cast. On a failed call, a handler never sees a
        ''' partial array.
        ''' </summary>
        Public ReadOnly Property Result() As Depositos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Depositos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Elimina_Nota_Marina.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Elimina_Nota_MarinaCompletedEventHandler(ByVal sender As Object, ByVal e As Elimina_Nota_MarinaCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Elimina_Nota_Marina, whose reply is one String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Elimina_Nota_MarinaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Text reply. Nothing stays Nothing, and any non-string value in the slot is converted to
        ''' its text.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Eliminar_Poliza.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Eliminar_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As Eliminar_PolizaCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Eliminar_Poliza, a single String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Eliminar_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The failure check still runs before the text is returned. A handler that only shows the
        ''' text must still be ready for this getter to throw.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Eliminar_VentaCombustible.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Eliminar_VentaCombustibleCompletedEventHandler(ByVal sender As Object, ByVal e As Eliminar_VentaCombustibleCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Eliminar_VentaCombustible. It is the only arguments class here whose
    ''' reply is RespuestaOperacion().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Eliminar_VentaCombustibleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Casts slot 0 to RespuestaOperacion(). A Nothing reply returns Nothing, so loops over it
        ''' need a check.
        ''' </summary>
        Public ReadOnly Property Result() As RespuestaOperacion()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RespuestaOperacion())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for EstaActivo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of EstaActivo, the only reply here typed Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstaActivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A Boolean cannot hold Nothing. A handler that needs to tell a failed call apart from a
        ''' plain False has to test e.Error and e.Cancelled first.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing to Boolean gives False, and a string such as "True" is
                ' converted by VB rules, so this line does not throw on those values.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for FacturasVales.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub FacturasValesCompletedEventHandler(ByVal sender As Object, ByVal e As FacturasValesCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of FacturasVales. Its reply reuses the Depositos() type of the deposit
    ''' queries, even though the method name refers to invoices.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FacturasValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Rows are cast to Depositos(), so only the members of that type are available on them.
        ''' </summary>
        Public ReadOnly Property Result() As Depositos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Depositos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Folios_Liquidaciones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Folios_LiquidacionesCompletedEventHandler(ByVal sender As Object, ByVal e As Folios_LiquidacionesCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Folios_Liquidaciones, whose reply is clsDespachadoresFaltantes(), the
    ''' same type as Despachadores_Colectas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Folios_LiquidacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the rows from slot 0. An empty array means the reply had no elements.
        ''' </summary>
        Public ReadOnly Property Result() As clsDespachadoresFaltantes()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsDespachadoresFaltantes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Notas_Capturadas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Notas_CapturadasCompletedEventHandler(ByVal sender As Object, ByVal e As Notas_CapturadasCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Notas_Capturadas as clsNotasCapturadas().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Notas_CapturadasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' If the call was cancelled, this getter throws InvalidOperationException before the cast.
        ''' </summary>
        Public ReadOnly Property Result() As clsNotasCapturadas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsNotasCapturadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Notas_Capturadas_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Notas_Capturadas_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Notas_Capturadas_V2CompletedEventArgs)
    
    ''' <summary>
    ''' V2 arguments with the same clsNotasCapturadas() reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Notas_Capturadas_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The same cast as the first version, reading only slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As clsNotasCapturadas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsNotasCapturadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Obtiene_Total_Foliocorte.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Obtiene_Total_FoliocorteCompletedEventHandler(ByVal sender As Object, ByVal e As Obtiene_Total_FoliocorteCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Obtiene_Total_Foliocorte. frmCapturaColectaFinTurno calls this method
    ''' directly with the station server's address and credentials, the folio list and the folio
    ''' count, and converts the text reply with CDec.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Obtiene_Total_FoliocorteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The total arrives as text, not as a number. CDec in the calling form throws when the
        ''' text cannot be read as a decimal, for example when it is empty.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Poliza_Capturada.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Poliza_CapturadaCompletedEventHandler(ByVal sender As Object, ByVal e As Poliza_CapturadaCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Poliza_Capturada, whose reply is clsPoliza(), the same type as the six
    ''' Proceso_Poliza variants below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Poliza_CapturadaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns slot 0 as clsPoliza(). A reply of some other array type fails the cast.
        ''' </summary>
        Public ReadOnly Property Result() As clsPoliza()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPoliza())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Poliza_Transmitida.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Poliza_TransmitidaCompletedEventHandler(ByVal sender As Object, ByVal e As Poliza_TransmitidaCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Poliza_Transmitida. Its reply uses clsPolizasEncabezado() rather than
    ''' clsPoliza().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Poliza_TransmitidaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Header rows from slot 0. A handler expecting clsPoliza() would get an
        ''' InvalidCastException here.
        ''' </summary>
        Public ReadOnly Property Result() As clsPolizasEncabezado()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPolizasEncabezado())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Precios_Transmitidos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Precios_TransmitidosCompletedEventHandler(ByVal sender As Object, ByVal e As Precios_TransmitidosCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Precios_Transmitidos as clsValidaPreciosActualizados().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Precios_TransmitidosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the validation rows, or Nothing if slot 0 held nothing.
        ''' </summary>
        Public ReadOnly Property Result() As clsValidaPreciosActualizados()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsValidaPreciosActualizados())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Proceso_Poliza.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Proceso_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As Proceso_PolizaCompletedEventArgs)
    
    ''' <summary>
    ''' The first of six Proceso_Poliza arguments classes (plain, V2, V2_Multiprecio, V3, V4, V5).
    ''' All return clsPoliza(), each with its own delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Proceso_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 is cast to clsPoliza(). Failures and cancellations are raised before that.
        ''' </summary>
        Public ReadOnly Property Result() As clsPoliza()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPoliza())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Proceso_Poliza_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Proceso_Poliza_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Proceso_Poliza_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Proceso_Poliza V2 arguments, with the same reply type as the first version.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Proceso_Poliza_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Because all six variants share clsPoliza(), one routine can read their replies, but it
        ''' has to be attached through each variant's own delegate.
        ''' </summary>
        Public ReadOnly Property Result() As clsPoliza()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPoliza())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Proceso_Poliza_V2_Multiprecio.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Proceso_Poliza_V2_MultiprecioCompletedEventHandler(ByVal sender As Object, ByVal e As Proceso_Poliza_V2_MultiprecioCompletedEventArgs)
    
    ''' <summary>
    ''' Multiprecio arguments for the V2 policy process, with a clsPoliza() reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Proceso_Poliza_V2_MultiprecioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply array. The base class keeps the error, the cancelled flag and the user
        ''' state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsPoliza()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPoliza())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Proceso_Poliza_V3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Proceso_Poliza_V3CompletedEventHandler(ByVal sender As Object, ByVal e As Proceso_Poliza_V3CompletedEventArgs)
    
    ''' <summary>
    ''' Proceso_Poliza V3 arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Proceso_Poliza_V3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The same cast and error check as the other variants.
        ''' </summary>
        Public ReadOnly Property Result() As clsPoliza()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPoliza())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Proceso_Poliza_V4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Proceso_Poliza_V4CompletedEventHandler(ByVal sender As Object, ByVal e As Proceso_Poliza_V4CompletedEventArgs)
    
    ''' <summary>
    ''' Proceso_Poliza V4 arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Proceso_Poliza_V4CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' On failure, Error is wrapped in TargetInvocationException; a handler can read e.Error
        ''' directly to get the original exception.
        ''' </summary>
        Public ReadOnly Property Result() As clsPoliza()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPoliza())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Proceso_Poliza_V5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Proceso_Poliza_V5CompletedEventHandler(ByVal sender As Object, ByVal e As Proceso_Poliza_V5CompletedEventArgs)
    
    ''' <summary>
    ''' Proceso_Poliza V5 arguments, the last of the six.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Proceso_Poliza_V5CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns slot 0 as clsPoliza().
        ''' </summary>
        Public ReadOnly Property Result() As clsPoliza()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsPoliza())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Registro_Desgloce_Denominaciones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Registro_Desgloce_DenominacionesCompletedEventHandler(ByVal sender As Object, ByVal e As Registro_Desgloce_DenominacionesCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Registro_Desgloce_Denominaciones. This is the first of eight
    ''' consecutive Registro arguments classes, and each replies with a single String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Registro_Desgloce_DenominacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Text reply. A boxed value that is not a string is converted, not rejected.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Registro_Detalle_Desgloce_Denominaciones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Registro_Detalle_Desgloce_DenominacionesCompletedEventHandler(ByVal sender As Object, ByVal e As Registro_Detalle_Desgloce_DenominacionesCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of the detail breakdown registration, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Registro_Detalle_Desgloce_DenominacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing comes back as Nothing, so a handler that shows the text should allow for it.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Registro_Detalle_Poliza.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Registro_Detalle_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As Registro_Detalle_PolizaCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Registro_Detalle_Poliza, whose reply is one String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Registro_Detalle_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' As in all the Registro classes, the error check runs on every read of Result.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Registro_Encabezado_Poliza.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Registro_Encabezado_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As Registro_Encabezado_PolizaCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Registro_Encabezado_Poliza, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Registro_Encabezado_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns slot 0 as text.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Registro_Enlace_Poliza.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Registro_Enlace_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As Registro_Enlace_PolizaCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Registro_Enlace_Poliza, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Registro_Enlace_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Error first, then cancellation, then the conversion to String.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Registro_Enlace_Poliza_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Registro_Enlace_Poliza_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Registro_Enlace_Poliza_V2CompletedEventArgs)
    
    ''' <summary>
    ''' V2 arguments for the link registration, with the same String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Registro_Enlace_Poliza_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The same conversion as the first version. Only the delegate type differs.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Registro_VentaCombustible.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Registro_VentaCombustibleCompletedEventHandler(ByVal sender As Object, ByVal e As Registro_VentaCombustibleCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Registro_VentaCombustible, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Registro_VentaCombustibleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the text in slot 0, converted to String by VB rules.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Registro_VentaCombustible_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Registro_VentaCombustible_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Registro_VentaCombustible_V2CompletedEventArgs)
    
    ''' <summary>
    ''' V2 arguments for the fuel sale registration, the last of the Registro group.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Registro_VentaCombustible_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' If the call was cancelled, this throws InvalidOperationException instead of returning
        ''' text.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Reporte_Desglose_Deposito.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Reporte_Desglose_DepositoCompletedEventHandler(ByVal sender As Object, ByVal e As Reporte_Desglose_DepositoCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Reporte_Desglose_Deposito as clsReporteDesgloce().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reporte_Desglose_DepositoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Report rows from slot 0, or Nothing if the slot held nothing.
        ''' </summary>
        Public ReadOnly Property Result() As clsReporteDesgloce()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsReporteDesgloce())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Reporte_Poliza.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Reporte_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As Reporte_PolizaCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Reporte_Poliza. Its rows are clsReportePoliza(), not clsPoliza().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reporte_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A reply of clsPoliza() would fail this cast; the two types cannot be exchanged.
        ''' </summary>
        Public ReadOnly Property Result() As clsReportePoliza()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsReportePoliza())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for SIO_ConsultaCredencialesServers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SIO_ConsultaCredencialesServersCompletedEventHandler(ByVal sender As Object, ByVal e As SIO_ConsultaCredencialesServersCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of SIO_ConsultaCredencialesServers, whose reply is clsCredenciales().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SIO_ConsultaCredencialesServersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the credential rows as delivered, without copying them.
        ''' </summary>
        Public ReadOnly Property Result() As clsCredenciales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsCredenciales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for SIO_ConsultaVentasCombustibles.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SIO_ConsultaVentasCombustiblesCompletedEventHandler(ByVal sender As Object, ByVal e As SIO_ConsultaVentasCombustiblesCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of SIO_ConsultaVentasCombustibles as clsVentasCombustible(), a different
    ''' type from the clsVentaCombustible() of the policy queries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SIO_ConsultaVentasCombustiblesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Casts to clsVentasCombustible(). A handler written for the policy fuel replies would not
        ''' accept this type.
        ''' </summary>
        Public ReadOnly Property Result() As clsVentasCombustible()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsVentasCombustible())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This completion handler takes the base AsyncCompletedEventArgs with no Result, so a
    ''' subscriber can learn only whether the call failed or was cancelled, and which UserState it
    ''' carried.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SIO_REGISTRAVENTACONDENSADOCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completion handler type for Suma_FacturaVales.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Suma_FacturaValesCompletedEventHandler(ByVal sender As Object, ByVal e As Suma_FacturaValesCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Suma_FacturaVales. Its reply reuses Depositos(), like FacturasVales.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Suma_FacturaValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the Depositos() rows from slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As Depositos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Depositos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for TicketConsumo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub TicketConsumoCompletedEventHandler(ByVal sender As Object, ByVal e As TicketConsumoCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of TicketConsumo as clsTicketDatos().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TicketConsumoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Ticket rows from slot 0. An empty array and Nothing must be handled separately.
        ''' </summary>
        Public ReadOnly Property Result() As clsTicketDatos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTicketDatos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for TiposCuentas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub TiposCuentasCompletedEventHandler(ByVal sender As Object, ByVal e As TiposCuentasCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of TiposCuentas as clsTiposCuentas(), the row type the account catalogue
    ''' shows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TiposCuentasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same error check and cast as the V2 arguments below.
        ''' </summary>
        Public ReadOnly Property Result() As clsTiposCuentas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTiposCuentas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for TiposCuentas_V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub TiposCuentas_V2CompletedEventHandler(ByVal sender As Object, ByVal e As TiposCuentas_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of TiposCuentas_V2. frmCatalogo calls this method directly with the
    ''' account type, the typed name and the station, then shows intTipoCuenta, strCuenta and
    ''' strNombre.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TiposCuentas_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The clsTiposCuentas() array. The chosen row's number, name and account go back to the
        ''' caller through the Catalogo variables.
        ''' </summary>
        Public ReadOnly Property Result() As clsTiposCuentas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsTiposCuentas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Transaccion_Acualiza_Datos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Transaccion_Acualiza_DatosCompletedEventHandler(ByVal sender As Object, ByVal e As Transaccion_Acualiza_DatosCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Transaccion_Acualiza_Datos, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Transaccion_Acualiza_DatosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the text in slot 0, converted by VB rules.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Transaccion_bitTransmitido_a_cero.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Transaccion_bitTransmitido_a_ceroCompletedEventHandler(ByVal sender As Object, ByVal e As Transaccion_bitTransmitido_a_ceroCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Transaccion_bitTransmitido_a_cero, one String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Transaccion_bitTransmitido_a_ceroCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' If the call failed, this raises TargetInvocationException with the original error
        ''' inside.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler type for Transmitir_Poliza.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub Transmitir_PolizaCompletedEventHandler(ByVal sender As Object, ByVal e As Transmitir_PolizaCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of Transmitir_Poliza, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Transmitir_PolizaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Text from slot 0. Nothing stays Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of colectas_despachador_horario as clscolectas_Despachador(). Like every
    ''' class here, it derives from AsyncCompletedEventArgs and exposes only slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class colectas_despachador_horarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the rows, or Nothing if slot 0 held nothing.
        ''' </summary>
        Public ReadOnly Property Result() As clscolectas_Despachador()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clscolectas_Despachador())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of consulta_Denominaciones as clsConsultaDenominaciones(), a different
    ''' type from the clsDenominaciones() of Denominaciones_colectas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consulta_DenominacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The two denomination replies cannot be exchanged; each cast accepts only its own array
        ''' type.
        ''' </summary>
        Public ReadOnly Property Result() As clsConsultaDenominaciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsConsultaDenominaciones())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of consulta_traslado. It is the first of three variants (plain, V2, V3),
    ''' all returning clsHojaTraslado().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consulta_trasladoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 cast to clsHojaTraslado(), after the error and cancellation checks.
        ''' </summary>
        Public ReadOnly Property Result() As clsHojaTraslado()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsHojaTraslado())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' consulta_traslado V2 arguments, with the same clsHojaTraslado() reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consulta_traslado_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same cast as the first version.
        ''' </summary>
        Public ReadOnly Property Result() As clsHojaTraslado()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsHojaTraslado())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' consulta_traslado V3 arguments, the last of the three.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consulta_traslado_V3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the transfer sheet rows from slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As clsHojaTraslado()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsHojaTraslado())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of consultas_colectas_turno_x. Its reply is one String, not rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultas_colectas_turno_xCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Text reply, converted by VB rules. Any number in it has to be parsed by the caller.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' V2 arguments for the same String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultas_colectas_turno_x_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Error first, then cancellation, then the text.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of guardar_producto, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class guardar_productoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns slot 0 as text. A handler that shows it should allow for Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' V2 arguments for guardar_producto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class guardar_producto_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same conversion as the first version.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qryBalanzaValesAnual as clsReporteBalanzaDeVales(). The monthly and
    ''' detailed monthly versions use the same type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qryBalanzaValesAnualCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the rows, so one report builder can take the annual, monthly or detailed monthly
        ''' reply.
        ''' </summary>
        Public ReadOnly Property Result() As clsReporteBalanzaDeVales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsReporteBalanzaDeVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qryBalanzaValesMensual, with the same row type as the annual version.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qryBalanzaValesMensualCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 cast to clsReporteBalanzaDeVales().
        ''' </summary>
        Public ReadOnly Property Result() As clsReporteBalanzaDeVales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsReporteBalanzaDeVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qryDetalles_Reporte_IUG as clsqry_Detalles_Reporte_IUG().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qryDetalles_Reporte_IUGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the report detail rows, or Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As clsqry_Detalles_Reporte_IUG()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqry_Detalles_Reporte_IUG())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of the _Servicio variant, with the same row type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qryDetalles_Reporte_IUG_ServicioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The same cast as the plain version, so one grid filler can read either reply.
        ''' </summary>
        Public ReadOnly Property Result() As clsqry_Detalles_Reporte_IUG()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqry_Detalles_Reporte_IUG())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8EXVT4120_Sel_Rep_Facturas03, whose rows are
    ''' clsqryEXVT4120_Sel_Rep_Facturas03().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8EXVT4120_Sel_Rep_Facturas03CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 cast to the invoice report row type.
        ''' </summary>
        Public ReadOnly Property Result() As clsqryEXVT4120_Sel_Rep_Facturas03()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqryEXVT4120_Sel_Rep_Facturas03())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_App_CapturaNotas. Its Result is typed Object, so the arguments
    ''' say nothing about the shape of the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_App_CapturaNotasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The caller must test the runtime type of this value before using it.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to Object does not convert or check anything. It cannot fail, so only the
                ' error check above can throw.
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of the _Eliminar variant, also with an untyped Object reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_App_CapturaNotas_EliminarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns whatever slot 0 holds, without checking it.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of the _Eliminar_V2 variant, with an Object reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_App_CapturaNotas_Eliminar_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' No cast can fail here; a failed or cancelled call is the only case that throws.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_App_CapturaNotas_V2, with an Object reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_App_CapturaNotas_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The value is returned as is. A caller that assumes a type gets its cast error at its own
        ''' conversion, not here.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_App_ConsumosVales, whose reply is one String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_App_ConsumosValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Text from slot 0, converted by VB rules.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_App_FacturasFiliales. It is the first of four invoice queries
    ''' (Filiales, Otros, Otros_V2, Tradicional), all returning clsFacturasFiliales().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_App_FacturasFilialesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the invoice rows. The same row type serves all four queries.
        ''' </summary>
        Public ReadOnly Property Result() As clsFacturasFiliales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsFacturasFiliales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_App_FacturasOtros, with clsFacturasFiliales() rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_App_FacturasOtrosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same cast as the Filiales arguments.
        ''' </summary>
        Public ReadOnly Property Result() As clsFacturasFiliales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsFacturasFiliales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' V2 arguments for the Otros invoice query.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_App_FacturasOtros_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 cast to clsFacturasFiliales().
        ''' </summary>
        Public ReadOnly Property Result() As clsFacturasFiliales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsFacturasFiliales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_App_FacturasTradicional, with the same row type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_App_FacturasTradicionalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the rows, or Nothing if slot 0 held nothing.
        ''' </summary>
        Public ReadOnly Property Result() As clsFacturasFiliales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsFacturasFiliales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_EXVT4130_Sel_Rep_ValesDet as clsValesDelMes().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_EXVT4130_Sel_Rep_ValesDetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Voucher rows from slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As clsValesDelMes()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsValesDelMes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The v2 arguments (lower-case v) for the same clsValesDelMes() reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same cast as the first version.
        ''' </summary>
        Public ReadOnly Property Result() As clsValesDelMes()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsValesDelMes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_Factura_Marino, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Factura_MarinoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the text in slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_Guarda_colecta. It is the first of five collection-saving
    ''' arguments classes in a row, each replying with a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Guarda_colectaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Text reply. A cancelled call throws InvalidOperationException before any conversion.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' V2 arguments for qrySIO8_Guarda_colecta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Guarda_colecta_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same conversion as the first version.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of the manual variant of qrySIO8_Guarda_colecta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Guarda_colecta_manualCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns slot 0 as String.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_Guardar_colecta_FinTurno, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Guardar_colecta_FinTurnoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Text from slot 0, after the failure check.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_Guardar_colecta_FinTurno_V2. frmCapturaColectaFinTurno calls
    ''' this method directly and shows its text reply in a message box as is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Guardar_colecta_FinTurno_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The text the end-of-shift form displays. A Nothing reply would reach MsgBox as Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_MigrarFacturaVales_A_Credito, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_MigrarFacturaVales_A_CreditoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the text from slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_Rep_ListadoNotasCondensado. It is the first of three note
    ''' listing reports (plain, XDIA, detallado) that share the
    ''' clsqrySIO8_Rep_ListadoNotasCondensado() row type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Rep_ListadoNotasCondensadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the listing rows, so one report builder can read any of the three replies.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySIO8_Rep_ListadoNotasCondensado()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySIO8_Rep_ListadoNotasCondensado())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of the XDIA listing, with the same row type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Rep_ListadoNotasCondensadoXDIACompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 cast to the condensed listing row type.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySIO8_Rep_ListadoNotasCondensado()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySIO8_Rep_ListadoNotasCondensado())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of the _detallado listing. It uses the condensed row type too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Rep_ListadoNotasCondensado_detalladoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same cast as the other two listings.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySIO8_Rep_ListadoNotasCondensado()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySIO8_Rep_ListadoNotasCondensado())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_Reporte_OTROS as clsqrySIO8_Reporte_OTROS().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Reporte_OTROSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the report rows, or Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySIO8_Reporte_OTROS()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySIO8_Reporte_OTROS())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_Revision_Polizas_PorCapturar, whose reply is one String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Revision_Polizas_PorCapturarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Text reply, converted by VB rules.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_Revision_Precio_del_MES, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Revision_Precio_del_MESCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns slot 0 as text.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_Sel_ValesxDevengar, whose reply is clsEstacionesVales(), the
    ''' same type as Consulta_Estacion_Vales.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Sel_ValesxDevengarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Rows from slot 0. They have the same shape as the station voucher query.
        ''' </summary>
        Public ReadOnly Property Result() As clsEstacionesVales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsEstacionesVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_Transmitir_Marino, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Transmitir_MarinoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Text from slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_Upd_ValesxDevengar, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_Upd_ValesxDevengarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns slot 0 as String, after the error check.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO8_VentasA30_APP. Its Result is typed Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_VentasA30_APPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The caller decides what the value is. Nothing here checks it.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of the _Act variant, also with an Object reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_VentasA30_APP_ActCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns slot 0 unchanged. This line cannot fail, because the cast is to Object.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO_Marino_Sel_MovtosDetporCte as clsqrySIO_Marino_Sel_MovtosDet().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO_Marino_Sel_MovtosDetporCteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Movement rows from slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySIO_Marino_Sel_MovtosDet()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySIO_Marino_Sel_MovtosDet())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO_Rep_ComisionVales as clsqrySIO_Rep_ComisionVales().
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
        
        ''' <summary>
        ''' Returns the commission rows, or Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySIO_Rep_ComisionVales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySIO_Rep_ComisionVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO_Sel_MovtosDet as clsqrySIO_Sel_MovtosDet(). The _Tradicional
    ''' variant shares this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO_Sel_MovtosDetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 cast to the movement detail row type.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySIO_Sel_MovtosDet()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySIO_Sel_MovtosDet())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of the _Tradicional variant, with the same row type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO_Sel_MovtosDet_TradicionalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same cast as the plain version.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySIO_Sel_MovtosDet()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySIO_Sel_MovtosDet())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qrySIO_Sel_MovtosDetporCte. It uses its own
    ''' clsqrySIO_Sel_MovtosDetporCte() row type, not the one from the plain movement query.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO_Sel_MovtosDetporCteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A reply typed clsqrySIO_Sel_MovtosDet() would fail this cast.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySIO_Sel_MovtosDetporCte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySIO_Sel_MovtosDetporCte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of the _Tradicional per-client variant, with the same row type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO_Sel_MovtosDetporCte_TradicionalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the per-client movement rows.
        ''' </summary>
        Public ReadOnly Property Result() As clsqrySIO_Sel_MovtosDetporCte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsqrySIO_Sel_MovtosDetporCte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of qry_Revision_Denominacion_Colecta, whose reply is one String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qry_Revision_Denominacion_ColectaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Text reply from slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of sp_BalanzaValesDetalladoMensual, which shares
    ''' clsReporteBalanzaDeVales() with the annual and monthly queries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_BalanzaValesDetalladoMensualCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the balance rows, or Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As clsReporteBalanzaDeVales()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsReporteBalanzaDeVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of sp_Envio_Pendientes_1. This class and the six after it reply with one
    ''' String each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_Envio_Pendientes_1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Text from slot 0, converted by VB rules.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of sp_Envio_Pendientes_2, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_Envio_Pendientes_2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns slot 0 as String.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of sp_InsertaTransaccJob_APP_UGSQL, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_InsertaTransaccJob_APP_UGSQLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A failed call throws here, wrapping the original error.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of sp_InsertaTransaccJob_UGSQL_APP, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_InsertaTransaccJob_UGSQL_APPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Text from slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of sp_InsertaTransaccionesPerdidas_APP, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_InsertaTransaccionesPerdidas_APPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the text after the error and cancellation checks.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of sp_TransaccionesPendientes_UPDATE, with a String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_TransaccionesPendientes_UPDATECompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 converted to String. Nothing stays Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of sp_Transacciones_que_no_han_viajado, the last arguments class here,
    ''' with one String reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sp_Transacciones_que_no_han_viajadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the text in slot 0. Reading it on a cancelled call throws
        ''' InvalidOperationException.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
