Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSSD1
    
    ''' <summary>
    ''' Signature of the callback that learns when an asynchronous ActualizaField request has ended.
    ''' The handler receives the object that raised the event and an argument object that carries
    ''' either the String answer or the reason the call did not finish.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub ActualizaFieldCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizaFieldCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for ActualizaField. It keeps Error, Cancelled and UserState from
    ''' AsyncCompletedEventArgs and adds a typed Result. The attributes make the debugger step over
    ''' its members and make Visual Studio open the class as code rather than as a design surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ActualizaFieldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values of the finished call, held as an untyped array. Slot 0 holds the
        ''' operation's return value, and the Result property below is the only member that reads
        ''' it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so code outside this assembly can receive these arguments but can never
        ''' construct them. The base constructor records the exception, the cancelled flag and
        ''' userState, which is the token supplied when the call was started and lets one handler
        ''' tell parallel requests apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the caller's array reference without copying it. A later change to that
            ' array's contents would therefore change what Result returns.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' This check has to run before the index on the next line. If the call failed, it
                ' throws a TargetInvocationException that wraps e.Error, and if the call was
                ' cancelled, it throws an InvalidOperationException. A failed call therefore
                ' reports its real cause instead of an index or null error from a missing results
                ' array.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is cast to String. A missing value comes back as Nothing, which callers
                ' have to tell apart from an empty string returned by the service.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for EstaActivo completions. The handler receives an EstaActivoCompletedEventArgs
    ''' instead of the bare base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)
    
    ''' <summary>
    ''' GuardarBitacoraDet completes with a plain AsyncCompletedEventArgs, so there is no Result to
    ''' read. Success can only be judged as Error being Nothing and Cancelled being False. UserState
    ''' is still available to match the event to its request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub GuardarBitacoraDetCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for GuardarBitacoraEnc. Unlike the detail call just above, this one reports back an
    ''' Integer through its own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub GuardarBitacoraEncCompletedEventHandler(ByVal sender As Object, ByVal e As GuardarBitacoraEncCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for GuardarBitacoraEnc. It follows the same construction and guarded-read
    ''' pattern as the ActualizaField arguments, with the result typed as Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardarBitacoraEncCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading this property rethrows any failure or cancellation before a value is produced,
        ''' so wrap it in a Try block or check e.Error first.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Under VB conversion rules, CType from Object to Integer turns Nothing into 0, so
                ' a missing value cannot be told apart from a real zero. With Option Strict Off a
                ' numeric string such as "12" would also be converted, while a non-numeric one
                ' throws InvalidCastException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for LiberaVale, whose argument object exposes a String result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub LiberaValeCompletedEventHandler(ByVal sender As Object, ByVal e As LiberaValeCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for LiberaVale. The only difference from the ActualizaField arguments is the
    ''' operation it belongs to; the String result and the guard behave the same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LiberaValeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws instead of returning when the request failed or was cancelled, so
                ' handlers that only log the outcome should test e.Error before reading Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' LiberaValeCentral reports only its outcome: there is no Result, so Error and Cancelled are
    ''' all a handler can inspect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub LiberaValeCentralCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Same no-result shape as LiberaValeCentral, used for the consumption variant of the release
    ''' call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub LiberaValeConsumosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completion of LiberarValeZonas, which also uses the plain base arguments with no return
    ''' value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub LiberarValeZonasCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for ObtenerInfoCentral, which delivers a ResultadoInfo object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub ObtenerInfoCentralCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerInfoCentralCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for ObtenerInfoCentral. The result is a single ResultadoInfo object rather
    ''' than an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerInfoCentralCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ResultadoInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds for Nothing and for any ResultadoInfo instance, and throws
                ' InvalidCastException for any other type stored in slot 0.
                Return CType(Me.results(0),ResultadoInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for ObtenerInfoConsumos. Its Result has the same ResultadoInfo type as the Central
    ''' and Zonas calls, so one routine can process the answer of any of the three.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub ObtenerInfoConsumosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerInfoConsumosCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for ObtenerInfoConsumos. It is identical in shape to the Central arguments
    ''' and differs only in which request raised it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerInfoConsumosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ResultadoInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' The guard comes first, so a cancelled Consumos request raises
                ' InvalidOperationException here instead of yielding Nothing.
                Return CType(Me.results(0),ResultadoInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for ObtenerInfoZonas, the third operation that returns ResultadoInfo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub ObtenerInfoZonasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerInfoZonasCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for ObtenerInfoZonas, built by the same Friend constructor pattern as its
    ''' two siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerInfoZonasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ResultadoInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns whatever object sits in slot 0. Because the array was stored by
                ' reference, this is exactly what the constructor was given.
                Return CType(Me.results(0),ResultadoInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for ObtenerValesDia, whose result is an array of ResultadoVales.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub ObtenerValesDiaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerValesDiaCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for ObtenerValesDia. Result is typed as an array, so handlers iterate it
    ''' rather than reading a single object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerValesDiaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A zero-length array and Nothing are different outcomes here. A For Each over Nothing
        ''' throws NullReferenceException, so check for Nothing before looping.
        ''' </summary>
        Public ReadOnly Property Result() As ResultadoVales()
            Get
                Me.RaiseExceptionIfNecessary
                ' An array cast succeeds only if the stored array's element type is ResultadoVales
                ' or a type derived from it; any other array throws InvalidCastException.
                Return CType(Me.results(0),ResultadoVales())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for ObtieneValesALiberar, which returns tblValesRecibidos rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub ObtieneValesALiberarCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneValesALiberarCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for ObtieneValesALiberar, carrying an array of tblValesRecibidos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneValesALiberarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As tblValesRecibidos()
            Get
                ' Throws on failure or cancellation, so the array cast below runs only for
                ' requests that ended normally.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),tblValesRecibidos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' SD_ActualizaEstacionIUG has no return value, so the handler sees only the outcome flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ActualizaEstacionIUGCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Same no-result shape, raised when SD_ActualizaEstacionesAutorizadas finishes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ActualizaEstacionesAutorizadasCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for SD_AutorizaTransacc. It receives SD_AutorizaTransaccCompletedEventArgs rather
    ''' than the plain base arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_AutorizaTransaccCompletedEventHandler(ByVal sender As Object, ByVal e As SD_AutorizaTransaccCompletedEventArgs)
    
    ''' <summary>
    ''' SD_BorraVehiculo completes with plain arguments; Error being Nothing and Cancelled being
    ''' False is the only sign the deletion finished.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_BorraVehiculoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for SD_Busqueda, which receives its own typed argument object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_BusquedaCompletedEventHandler(ByVal sender As Object, ByVal e As SD_BusquedaCompletedEventArgs)
    
    ''' <summary>
    ''' The end of SD_EliminaObservacionesEstaciones is reported without any result value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_EliminaObservacionesEstacionesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for SD_EliminaTransaccion. Unlike the other deletion calls here, it reports back a
    ''' String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_EliminaTransaccionCompletedEventHandler(ByVal sender As Object, ByVal e As SD_EliminaTransaccionCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_EliminaTransaccion, holding the String that the service returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_EliminaTransaccionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing passes through this cast unchanged, so a handler comparing the answer
                ' with a literal should allow for Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_EstadoCtaDebito, whose result is an array of SD_EstadoCtaDebito records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_EstadoCtaDebitoCompletedEventHandler(ByVal sender As Object, ByVal e As SD_EstadoCtaDebitoCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_EstadoCtaDebito. The result element type shares the operation's name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_EstadoCtaDebitoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_EstadoCtaDebito()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the array stored in slot 0 without copying it. Several handlers attached
                ' to the same event therefore see, and can alter, one shared array.
                Return CType(Me.results(0),SD_EstadoCtaDebito())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' SD_InsertaBitacoraOperacion completes with no result, only the outcome flags and UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_InsertaBitacoraOperacionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completion of SD_InsertaBitacoraVehiculo, which also has no result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_InsertaBitacoraVehiculoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SD_InsertaDeptos reports no result, so success is judged solely from Error and Cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_InsertaDeptosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completion of SD_InsertaObservaciones, likewise without a returned value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_InsertaObservacionesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completion of SD_InsertaVehiculo, without a returned value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_InsertaVehiculoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SD_ModificaCliente signals the end of the update through the plain base arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ModificaClienteCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' SD_ModificaVehiculo uses the same plain-argument shape as the other update calls above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ModificaVehiculoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for SD_ObtieneAplicaciones, which receives its own typed argument object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneAplicacionesCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneAplicacionesCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for SD_ObtieneBitacoraVehiculo, which returns SD_BitacoraVehiculo entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneBitacoraVehiculoCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneBitacoraVehiculoCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneBitacoraVehiculo, whose Result is an array of log entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneBitacoraVehiculoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_BitacoraVehiculo()
            Get
                Me.RaiseExceptionIfNecessary
                ' The result could be Nothing or an empty array, and callers should handle both
                ' before binding it to a grid or a loop.
                Return CType(Me.results(0),SD_BitacoraVehiculo())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_ObtieneCliente, which receives SD_ObtieneClienteCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneClienteCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneClienteCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for the lookup of departments by key.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneDepartamentosXClaveCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneDepartamentosXClaveCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneDepartamentosXClave. Its Result type is shared with the lookup
    ''' by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneDepartamentosXClaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_Departamentos()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds for Nothing and for SD_Departamentos arrays. Any other content
                ' of slot 0 throws InvalidCastException.
                Return CType(Me.results(0),SD_Departamentos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for the lookup of departments by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneDepartamentosXNombreCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneDepartamentosXNombreCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneDepartamentosXNombre. Both lookup variants return
    ''' SD_Departamentos(), so one display routine can serve either.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneDepartamentosXNombreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_Departamentos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Departamentos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_ObtieneEmpleadoAValidar, which receives its own typed argument object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneEmpleadoAValidarCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneEmpleadoAValidarCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for SD_ObtieneEstacioneIUG.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneEstacioneIUGCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneEstacioneIUGCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneEstacioneIUG, returning SD_EstacionesAfiliadasIUG records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneEstacioneIUGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_EstacionesAfiliadasIUG()
            Get
                Me.RaiseExceptionIfNecessary
                ' The element type matches the one returned by SD_ObtieneEstacionesMapa, so code
                ' written for one result also compiles against the other.
                Return CType(Me.results(0),SD_EstacionesAfiliadasIUG())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_ObtieneEstaciones, which receives SD_ObtieneEstacionesCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneEstacionesCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneEstacionesCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for SD_ObtieneEstacionesAutorizadas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneEstacionesAutorizadasCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneEstacionesAutorizadasCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneEstacionesAutorizadas, carrying SD_EstacionesAutorizadas
    ''' records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneEstacionesAutorizadasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_EstacionesAutorizadas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_EstacionesAutorizadas())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_ObtieneEstacionesMapa.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneEstacionesMapaCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneEstacionesMapaCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneEstacionesMapa. Its Result is typed exactly like
    ''' SD_ObtieneEstacioneIUG's, namely SD_EstacionesAfiliadasIUG().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneEstacionesMapaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_EstacionesAfiliadasIUG()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_EstacionesAfiliadasIUG())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_ObtieneFolioDepto, whose answer is a single Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneFolioDeptoCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneFolioDeptoCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneFolioDepto, with an Integer result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneFolioDeptoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing value converts to 0 here. A folio of 0 can therefore mean either a
                ' real zero or no value at all.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_ObtieneIncidencias.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneIncidenciasCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneIncidenciasCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneIncidencias, returning an array of SD_Incidencias.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneIncidenciasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_Incidencias()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Incidencias())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_ObtieneMotivos, which receives its own typed argument object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneMotivosCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneMotivosCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for SD_ObtieneObservacionesEstaciones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneObservacionesEstacionesCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneObservacionesEstacionesCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneObservacionesEstaciones, typed as
    ''' SD_ObservacionesEstaciones().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneObservacionesEstacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_ObservacionesEstaciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_ObservacionesEstaciones())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_ObtieneOperaciones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneOperacionesCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneOperacionesCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneOperaciones, returning SD_Operaciones records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneOperacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_Operaciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Operaciones())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_ObtieneProductos, which receives SD_ObtieneProductosCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneProductosCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneProductosCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for SD_ObtieneProductosAutorizados.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneProductosAutorizadosCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneProductosAutorizadosCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneProductosAutorizados, carrying SD_ProductosAutorizados
    ''' records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneProductosAutorizadosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_ProductosAutorizados()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_ProductosAutorizados())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for the lookup of restrictions by key.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneRestriccionesXClaveCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneRestriccionesXClaveCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneRestriccionesXClave. It returns SD_Restricciones(), the same
    ''' type as the lookup by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneRestriccionesXClaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_Restricciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Restricciones())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for the lookup of restrictions by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneRestriccionesXNombreCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneRestriccionesXNombreCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneRestriccionesXNombre. Aside from the operation it belongs to,
    ''' it matches the by-key arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneRestriccionesXNombreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_Restricciones()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_Restricciones())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_ObtieneTipoOperaciones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneTipoOperacionesCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneTipoOperacionesCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ObtieneTipoOperaciones, whose Result is an array of
    ''' SD_TiposOperacion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ObtieneTipoOperacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_TiposOperacion()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_TiposOperacion())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_ObtieneTransaccion, which receives its own typed argument object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneTransaccionCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneTransaccionCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for SD_ObtieneTransacciones, which receives its own typed argument object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneTransaccionesCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneTransaccionesCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for SD_ObtieneVales, which receives its own typed argument object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneValesCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneValesCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for SD_ObtieneVehiculo, which receives its own typed argument object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ObtieneVehiculoCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ObtieneVehiculoCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for SD_RegistraSesion, which answers with an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_RegistraSesionCompletedEventHandler(ByVal sender As Object, ByVal e As SD_RegistraSesionCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_RegistraSesion, holding an Integer result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_RegistraSesionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' As with the other Integer results, a missing value reads as 0. Reading this
                ' property from a failed request throws rather than returning 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_ReporteVehiculos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ReporteVehiculosCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ReporteVehiculosCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ReporteVehiculos, returning an array of SD_ReporteVehiculos rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ReporteVehiculosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SD_ReporteVehiculos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SD_ReporteVehiculos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_ValidaCapturaTransaccionEstacio, which reports back a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_ValidaCapturaTransaccionEstacioCompletedEventHandler(ByVal sender As Object, ByVal e As SD_ValidaCapturaTransaccionEstacioCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for SD_ValidaCapturaTransaccionEstacio, carrying the service's String
    ''' answer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SD_ValidaCapturaTransaccionEstacioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The string is returned as stored. Nothing stays Nothing, so trim or compare it
                ' only after a null check.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Callback for SD_VerificaClienteValidaEmpleado, which receives its own typed argument object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub SD_VerificaClienteValidaEmpleadoCompletedEventHandler(ByVal sender As Object, ByVal e As SD_VerificaClienteValidaEmpleadoCompletedEventArgs)
    
    ''' <summary>
    ''' Callback for qrySIO8_ReporteTransacciones, whose rows share the operation's name as their
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_ReporteTransaccionesCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_ReporteTransaccionesCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for qrySIO8_ReporteTransacciones, the last of the typed argument classes,
    ''' with the same guarded Result pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class qrySIO8_ReporteTransaccionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result rethrows the request's failure or cancellation before any rows are
        ''' returned.
        ''' </summary>
        Public ReadOnly Property Result() As qrySIO8_ReporteTransacciones()
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is cast to qrySIO8_ReporteTransacciones(). Nothing passes through the
                ' cast, so check for it before counting or looping over the rows.
                Return CType(Me.results(0),qrySIO8_ReporteTransacciones())
            End Get
        End Property
    End Class
End Namespace
