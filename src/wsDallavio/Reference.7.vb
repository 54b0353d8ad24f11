' Each class here carries the outcome of one asynchronous remote call to the handler of that
' call's completion event. Every class follows the same path. The creator passes in the raw
' results array, the error, the cancellation flag and the user state, and the base
' AsyncCompletedEventArgs keeps the last three. Later, Result rethrows any recorded error or
' cancellation before it reads element 0 of the stored array. The classes share no state with each
' other, and each instance holds only its own array reference. Handlers that must not throw should
' test the base Error and Cancelled properties before reading Result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class qry_MovimientosBancarios_ClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw outcome array handed in by the creator. Result only ever reads element 0, so any
        ''' further elements are carried but ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope means only code in this assembly can build these arguments. That code
        ''' decides the array layout, with the payload at index 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor runs first and records exception, cancelled and userState,
            ' which RaiseExceptionIfNecessary consults later. The array itself is not inspected
            ' here, so a Nothing or empty array is accepted and only fails when Result is read.
            MyBase.New(exception, cancelled, userState)
            ' Arrays are reference types, so this stores the creator's array itself rather than a
            ' copy. If the creator later changes its elements, Result sees the change.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the typed payload. On a failed or cancelled call, reading it throws instead of
        ''' returning data.
        ''' </summary>
        Public ReadOnly Property Result() As clsMovimientosCliente()
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled. Only when neither holds does
                ' control reach the index below. Example: Cancelled = True with a valid array
                ' still throws here.
                Me.RaiseExceptionIfNecessary
                ' This is a reference cast of an array. Nothing passes through as Nothing, and an
                ' array whose elements derive from clsMovimientosCliente passes by array
                ' covariance; any other object raises InvalidCastException. Example: element 0
                ' holding a three-item clsMovimientosCliente array returns that same three-item
                ' array.
                Return CType(Me.results(0),clsMovimientosCliente())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class clientes_reporteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the previous class: index 0 carries the Clientes_Reporte array, and
        ''' nothing else in the array is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Does nothing beyond passing the three status values to the base class and keeping the
        ''' array, so all validation is deferred to Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Clientes_Reporte()
            Get
                ' The check comes before the index, so a failure surfaces as its own exception.
                ' Otherwise a caller could get an IndexOutOfRangeException or a
                ' NullReferenceException from whatever array was stored.
                Me.RaiseExceptionIfNecessary
                ' No length or null check precedes the index. On a successful call, an empty
                ' results array throws IndexOutOfRangeException here and a Nothing array throws
                ' NullReferenceException.
                Return CType(Me.results(0),Clientes_Reporte())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Vehiculos_WEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Written once by the constructor and only read afterwards; nothing in this class writes
        ''' it again.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The property caches nothing. Each read repeats the status check and the cast, and
        ''' returns the same array reference from element 0.
        ''' </summary>
        Public ReadOnly Property Result() As TiposVehiculo()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be a TiposVehiculo array or Nothing. A single TiposVehiculo
                ' object that is not wrapped in an array fails this cast with
                ' InvalidCastException.
                Return CType(Me.results(0),TiposVehiculo())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListaPedidosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the ListaPedidos payload at index 0, following the same one-element convention as
        ''' every other class here.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is passed through untouched to the base class. Through the base UserState
        ''' property, a handler can match this completion to the call that started it when several
        ''' calls are in flight.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListaPedidos()
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty ListaPedidos array stored at index 0 is returned as is and does not
                ' raise; only an empty outer results array does.
                Return CType(Me.results(0),ListaPedidos())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single-slot convention; element 0 is the only entry Result reads.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction cannot fail on bad data, because neither the array nor its element type is
        ''' checked until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The element type carries the operation's own name. The next class returns this same
        ''' element type, so code consuming these arrays can serve both operations.
        ''' </summary>
        Public ReadOnly Property Result() As qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1()
            Get
                Me.RaiseExceptionIfNecessary
                ' A qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1 array or Nothing passes this cast;
                ' anything else raises InvalidCastException.
                Return CType(Me.results(0),qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Follows the same layout as the class above it, with the payload at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The operation differs from the previous class, but the payload uses the same element
        ''' type, qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1. Changing that type affects both
        ''' completions.
        ''' </summary>
        Public ReadOnly Property Result() As qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1()
            Get
                Me.RaiseExceptionIfNecessary
                ' An array of any other element type stored at index 0 raises InvalidCastException
                ' here, even if its elements have the same fields.
                Return CType(Me.results(0),qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Direcciones_EntregaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Payload slot for the clsDireccionesEntrega array; index 0 only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing checks here that exception and cancelled agree. A non-null exception with
        ''' cancelled = False still makes Result throw, because the base check looks at the error
        ''' first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsDireccionesEntrega()
            Get
                ' When both an error and a cancellation are recorded, the error wins. The wrapped
                ' exception is thrown, and the cancellation exception is never raised.
                Me.RaiseExceptionIfNecessary
                ' Returns the clsDireccionesEntrega array exactly as stored, with no filtering,
                ' copying or reordering.
                Return CType(Me.results(0),clsDireccionesEntrega())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Consulta_DatoNotasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the clsDatosNotaCredito array at index 0. The element type's name differs from the
        ''' operation name; the cast below, not the name, decides what must be stored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor shape as every class in the namespace: results first, then the three
        ''' values the base class keeps.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As clsDatosNotaCredito()
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing payload is returned as Nothing, so handlers must test for it before
                ' iterating.
                Return CType(Me.results(0),clsDatosNotaCredito())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Consulta_qrySaldos_consignacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the clsSaldosConsignacion array in element 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The handler gets exactly what the creator placed at index 0, with no filtering or
        ''' ordering applied.
        ''' </summary>
        Public ReadOnly Property Result() As clsSaldosConsignacion()
            Get
                Me.RaiseExceptionIfNecessary
                ' On success with an empty outer array, this index raises IndexOutOfRangeException
                ' rather than returning an empty clsSaldosConsignacion array.
                Return CType(Me.results(0),clsSaldosConsignacion())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Consulta_qry_Revision_UnidadesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Payload slot for the clsCalendarioUnidades array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' clsCalendarioUnidades is a different type from the Calendario type returned further
        ''' down. The two results cannot be cast to each other's array type.
        ''' </summary>
        Public ReadOnly Property Result() As clsCalendarioUnidades()
            Get
                Me.RaiseExceptionIfNecessary
                ' Only the first element is converted; an array of clsCalendarioUnidades or
                ' Nothing passes, and anything else raises InvalidCastException.
                Return CType(Me.results(0),clsCalendarioUnidades())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class qrySIE_App_NotasCreditoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Unlike most classes here, the single slot holds a String rather than an array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns one String value, not an array of records.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String uses the Visual Basic runtime conversion rather than
                ' a plain cast. A boxed number such as 42 becomes "42", and Nothing stays Nothing;
                ' a value that conversion cannot handle raises InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ArchivoenBytesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single slot whose content is converted to String on read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The result type is String, like the previous class, and nothing here converts it into
        ''' any other form for the caller.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Uses the same runtime String conversion as the class above, so a boxed Char at
                ' index 0 also converts, to a one-character String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ExtraerFacturasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This class and the four that follow (_V2, _SD, _CFD, _CFD_SD) all return ExtraerFacturas
        ''' arrays and differ only in name. A handler shared between those five completions can read
        ''' Result the same way.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' As elsewhere, the results array is kept as a reference and checked only when Result is
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ExtraerFacturas()
            Get
                Me.RaiseExceptionIfNecessary
                ' ExtraerFacturas arrays and Nothing pass; an ExtraerFacturasSIO8 array, used by a
                ' later family, raises InvalidCastException here.
                Return CType(Me.results(0),ExtraerFacturas())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ExtraerFacturas_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same payload type as the class above, so its consumers can be reused unchanged.
        ''' </summary>
        Public ReadOnly Property Result() As ExtraerFacturas()
            Get
                ' The status check is not remembered between reads. On a failed call, reading
                ' Result twice throws twice, with the same wrapped error each time.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ExtraerFacturas())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ExtraerFacturas_SDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Cancellation is reported through the base Cancelled flag, not through the array. Testing
        ''' Cancelled first avoids the exception this property would throw.
        ''' </summary>
        Public ReadOnly Property Result() As ExtraerFacturas()
            Get
                Me.RaiseExceptionIfNecessary
                ' Same reference cast as the other ExtraerFacturas classes; the array in element 0
                ' is returned, not copied.
                Return CType(Me.results(0),ExtraerFacturas())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ExtraerFacturas_CFDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Example: element 0 holding an ExtraerFacturas array of length 0 returns that empty
        ''' array, while element 0 holding Nothing returns Nothing. Callers must handle both.
        ''' </summary>
        Public ReadOnly Property Result() As ExtraerFacturas()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ExtraerFacturas())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ExtraerFacturas_CFD_SDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Last of the five classes sharing the ExtraerFacturas payload; its body matches the other
        ''' four.
        ''' </summary>
        Public ReadOnly Property Result() As ExtraerFacturas()
            Get
                Me.RaiseExceptionIfNecessary
                ' As with its siblings, an error recorded at construction prevents this line from
                ' running at all.
                Return CType(Me.results(0),ExtraerFacturas())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ExtraerFacturasSIO8CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This class and the _V2 and _SD classes after it share the ExtraerFacturasSIO8 element
        ''' type. It is a different type from ExtraerFacturas, so the two families' results are not
        ''' interchangeable.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the ExtraerFacturasSIO8 array stored at index 0.
        ''' </summary>
        Public ReadOnly Property Result() As ExtraerFacturasSIO8()
            Get
                Me.RaiseExceptionIfNecessary
                ' An ExtraerFacturas array stored here by mistake raises InvalidCastException,
                ' even though both families describe invoice extracts by name.
                Return CType(Me.results(0),ExtraerFacturasSIO8())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ExtraerFacturasSIO8_V2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single-slot layout as its sibling above.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Identical to the previous class's Result; only the event this class belongs to differs.
        ''' </summary>
        Public ReadOnly Property Result() As ExtraerFacturasSIO8()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ExtraerFacturasSIO8())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ExtraerFacturasSIO8_SDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Third class in the ExtraerFacturasSIO8 group.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ExtraerFacturasSIO8()
            Get
                Me.RaiseExceptionIfNecessary
                ' Reached only when Error is Nothing and Cancelled is False.
                Return CType(Me.results(0),ExtraerFacturasSIO8())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RellenosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Rellenos array at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the Rellenos array after the status check; a handler sees either the data or an
        ''' exception, never both.
        ''' </summary>
        Public ReadOnly Property Result() As Rellenos()
            Get
                Me.RaiseExceptionIfNecessary
                ' The array is returned directly, so changes the handler makes to its elements are
                ' visible to anyone else holding the same array.
                Return CType(Me.results(0),Rellenos())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ResumenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the Resumen array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Like every typed Result here, it rethrows a stored failure before touching the array.
        ''' </summary>
        Public ReadOnly Property Result() As Resumen()
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing or a Resumen array passes; any other object raises InvalidCastException.
                Return CType(Me.results(0),Resumen())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CalendarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the Calendario array; this is a different type from clsCalendarioUnidades above.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the Calendario array in element 0 with no transformation.
        ''' </summary>
        Public ReadOnly Property Result() As Calendario()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Calendario())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Consulta_x_Psitoleosx_RemisionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the Pistoleos_x_remision array; the element type's spelling differs from the
        ''' class name, and the cast uses the element type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Pistoleos_x_remision differs from the Pistoleos_x_Tanque type used by the next two
        ''' classes.
        ''' </summary>
        Public ReadOnly Property Result() As Pistoleos_x_remision()
            Get
                Me.RaiseExceptionIfNecessary
                ' Arrays of Pistoleos_x_Tanque fail this cast, even though the names are similar.
                Return CType(Me.results(0),Pistoleos_x_remision())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Consulta_x_Psitoleosx_TanqueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This class and the next share the Pistoleos_x_Tanque element type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the Pistoleos_x_Tanque array stored at index 0.
        ''' </summary>
        Public ReadOnly Property Result() As Pistoleos_x_Tanque()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Pistoleos_x_Tanque())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Consulta_x_Disposicion_TanqueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Although the operation name differs from the previous class, the payload is the same
        ''' Pistoleos_x_Tanque array type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Code written for the previous class's Result can consume this one unchanged, since the
        ''' types match.
        ''' </summary>
        Public ReadOnly Property Result() As Pistoleos_x_Tanque()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Pistoleos_x_Tanque())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PozosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the Pozos array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns Pozos records after the usual error and cancellation check.
        ''' </summary>
        Public ReadOnly Property Result() As Pozos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Pozos())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProveedoresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the clsProveedor array; the class is named in the plural, while the element type
        ''' is singular.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the clsProveedor array; an empty array here is a valid, non-throwing result.
        ''' </summary>
        Public ReadOnly Property Result() As clsProveedor()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsProveedor())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GruposCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the Grupos array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each access re-runs RaiseExceptionIfNecessary, so a handler can read Result in several
        ''' places without extra checks of its own.
        ''' </summary>
        Public ReadOnly Property Result() As Grupos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Grupos())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MenuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the Menu array at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The element type is the Menu type visible from this namespace; the cast below requires
        ''' an array of exactly that type or a derived one.
        ''' </summary>
        Public ReadOnly Property Result() As Menu()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Menu())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Menu_PermisosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the Permisos array; the element type name differs from the operation name.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns Permisos records, not Menu records, even though the class name starts with Menu.
        ''' </summary>
        Public ReadOnly Property Result() As Permisos()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Permisos())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class FacturacionXRemision_galonesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries a FacturacionXRemision array. This class and the FacturacionXRemision, V2, V3,
        ''' V4 and V5 classes below all share that element type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Shares its payload type with the FacturacionXRemision classes at the end of this
        ''' namespace.
        ''' </summary>
        Public ReadOnly Property Result() As FacturacionXRemision()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FacturacionXRemision())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class FacturacionXRemision_PistoleoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single slot whose content is returned untyped.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Declared As Object, so no cast happens here. Whatever sits at index 0, including
        ''' Nothing, is handed back, and the caller must convert it.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' A type mismatch cannot fail here; it appears only where the caller casts the
                ' returned value.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Aplicacion_Pago_Dallavio_x1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion data for the Aplicacion_Pago_Dallavio_x1 call. Result is a plain Object.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor as the typed classes; the array is stored without inspection.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                ' Even with an untyped payload, errors and cancellation still throw before the
                ' value is read.
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Aplicacion_Pago_Dallavio_x2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped single slot, like the class above it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the raw element 0 without conversion. A caller that casts it must handle Nothing
        ''' and unexpected types itself.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty results array on a successful call throws IndexOutOfRangeException
                ' here, just as in the typed classes.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class FacturacionXRemision_PistoleoAutoConsumoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped slot; the Result below is declared As Object, like the two classes above it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns element 0 untouched; there is no String conversion, unlike the String-typed
        ''' classes earlier.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class FacturacionXRemisionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' First of five classes here (plain, V2, V3, V4, V5) that return FacturacionXRemision
        ''' arrays.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the FacturacionXRemision array stored at index 0.
        ''' </summary>
        Public ReadOnly Property Result() As FacturacionXRemision()
            Get
                Me.RaiseExceptionIfNecessary
                ' A FacturacionXRemision array or Nothing passes; any other object raises
                ' InvalidCastException.
                Return CType(Me.results(0),FacturacionXRemision())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class FacturacionXRemisionV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout and payload as the previous class.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Body identical to the unversioned class; only the event it belongs to differs.
        ''' </summary>
        Public ReadOnly Property Result() As FacturacionXRemision()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FacturacionXRemision())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class FacturacionXRemisionV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single-slot layout.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the same array type as V2 and V4.
        ''' </summary>
        Public ReadOnly Property Result() As FacturacionXRemision()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FacturacionXRemision())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class FacturacionXRemisionV4CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single-slot layout.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Identical shape to V3; consumers can share handling code.
        ''' </summary>
        Public ReadOnly Property Result() As FacturacionXRemision()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FacturacionXRemision())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class FacturacionXRemisionV5CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Last of the FacturacionXRemision-typed classes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on a recorded error or cancellation. Otherwise it returns the stored
        ''' FacturacionXRemision array or Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As FacturacionXRemision()
            Get
                Me.RaiseExceptionIfNecessary
                ' The array at index 0 is returned by reference, as in every class here.
                Return CType(Me.results(0),FacturacionXRemision())
            End Get
        End Property
    End Class
    
End Namespace
