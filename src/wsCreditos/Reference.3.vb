Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    ''' <summary>
    ''' This file is generated from the service description of the first web reference, so hand
    ''' edits here are lost when the reference is updated. Each delegate is the handler type for the
    ''' matching asynchronous call's completion event, named after the web method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub layoutCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' The V2 method is a separate web method with its own completion event, even though it also
    ''' uses the plain args with no Result. A handler attached to the first layout event does not
    ''' fire when the V2 call completes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub layout_V2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers should check e.Error and e.Cancelled before using any data on e. A failed or
    ''' cancelled call still raises this event, and the result of such a call is not valid. If the
    ''' asynchronous call is started from a Windows Forms UI thread, the event-based pattern posts
    ''' this handler back to that thread, so controls can be updated directly there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Rep_ListadoNotasCondensadoCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Rep_ListadoNotasCondensadoCompletedEventArgs)
    
    ''' <summary>
    ''' The condensed, detailed and per-day variants each have their own args type. A handler
    ''' written for one cannot take another's e parameter unless it declares a common base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Rep_ListadoNotasCondensado_detalladoCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Rep_ListadoNotasCondensado_detalladoCompletedEventArgs)
    
    ''' <summary>
    ''' As a Sub delegate it returns nothing, so a handler cannot pass a value back to the code that
    ''' raises the event. Anything it works out has to be stored in a field, a control or another
    ''' object it can reach.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Rep_ListadoNotasCondensadoXDIACompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Rep_ListadoNotasCondensadoXDIACompletedEventArgs)
    
    ''' <summary>
    ''' If AddHandler runs twice with the same method, the invocation list holds two entries and one
    ''' completion runs the handler twice. A single RemoveHandler then leaves one entry, not zero,
    ''' so pair each AddHandler with exactly one RemoveHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub consultas_colectas_turno_xCompletedEventHandler(ByVal sender As Object, ByVal e As consultas_colectas_turno_xCompletedEventArgs)
    
    ''' <summary>
    ''' Versioned methods (_V2, _V3 and so on) always get a separate delegate and args type. Moving
    ''' callers to a newer method means re-wiring the completion handler to the new event as well,
    ''' not only changing the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub consultas_colectas_turno_x_V2CompletedEventHandler(ByVal sender As Object, ByVal e As consultas_colectas_turno_x_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Handlers in an invocation list run one after another in the order they were added. If one
    ''' throws, the handlers after it are skipped and the exception goes back to the code that
    ''' raised the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub sp_BalanzaValesDetalladoMensualCompletedEventHandler(ByVal sender As Object, ByVal e As sp_BalanzaValesDetalladoMensualCompletedEventArgs)
    
    ''' <summary>
    ''' This monthly delegate and the annual one that follows differ only in the type of e. A single
    ''' routine that serves both events must type its e parameter so that both args classes convert
    ''' to it, for example Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qryBalanzaValesMensualCompletedEventHandler(ByVal sender As Object, ByVal e As qryBalanzaValesMensualCompletedEventArgs)
    
    ''' <summary>
    ''' Delegate types are matched by identity, not by shape. A variable declared as
    ''' qryBalanzaValesMensualCompletedEventHandler cannot hold an instance of this type, although
    ''' both take sender and e in the same order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qryBalanzaValesAnualCompletedEventHandler(ByVal sender As Object, ByVal e As qryBalanzaValesAnualCompletedEventArgs)
    
    ''' <summary>
    ''' GeneratedCode and GeneratedCodeAttribute name the same attribute, because Visual Basic lets
    ''' the Attribute suffix be dropped. The mixed spellings in this file behave the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub colectas_despachador_horarioCompletedEventHandler(ByVal sender As Object, ByVal e As colectas_despachador_horarioCompletedEventArgs)
    
    ''' <summary>
    ''' The consulta_traslado, _V2 and _V3 delegates appear in this file in reverse order. Where a
    ''' declaration sits has no effect on how the type is used. Only its name decides which event it
    ''' belongs to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub consulta_traslado_V3CompletedEventHandler(ByVal sender As Object, ByVal e As consulta_traslado_V3CompletedEventArgs)
    
    ''' <summary>
    ''' Option Strict Off covers the whole file, so a handler may call members on sender without
    ''' casting it first. Those calls are late-bound, and one that names a missing member fails only
    ''' at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Revision_Polizas_PorCapturarCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Revision_Polizas_PorCapturarCompletedEventArgs)
    
    ''' <summary>
    ''' Any handler that needs only the success or failure of a call can declare its e parameter as
    ''' AsyncCompletedEventArgs. Visual Basic relaxed delegate conversion then lets it attach to any
    ''' of these events whose args type derives from that class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub consulta_DenominacionesCompletedEventHandler(ByVal sender As Object, ByVal e As consulta_DenominacionesCompletedEventArgs)
    
    ''' <summary>
    ''' Relaxed delegate conversion also lets a handler leave out both parameters, as in Sub Done(),
    ''' and still attach here. That form suits code that needs only to know the call finished, not
    ''' how.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_MigrarFacturaVales_A_CreditoCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_MigrarFacturaVales_A_CreditoCompletedEventArgs)
    
    ''' <summary>
    ''' qrySIO8_Sel_ValesxDevengar and qrySIO8_Upd_ValesxDevengar complete through two different
    ''' events. Code that starts one only after the other has finished must start the second from
    ''' the first one's handler, and it needs a handler on both events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Sel_ValesxDevengarCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Sel_ValesxDevengarCompletedEventArgs)
    
    ''' <summary>
    ''' A handler attached to this event sees only qrySIO8_Upd_ValesxDevengar completions. The Sel
    ''' call declared just above never raises it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Upd_ValesxDevengarCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Upd_ValesxDevengarCompletedEventArgs)
    
    ''' <summary>
    ''' RemoveHandler detaches a handler only when it names the same event and the same method that
    ''' AddHandler used. Naming the _V2 event, or another method, leaves the original handler
    ''' attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_App_CapturaNotas_EliminarCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_App_CapturaNotas_EliminarCompletedEventArgs)
    
    ''' <summary>
    ''' The _V2 FinTurno delegate is declared before the plain one further down. Check the full
    ''' name, not the position, when choosing which one a handler's signature should follow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Guardar_colecta_FinTurno_V2CompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Guardar_colecta_FinTurno_V2CompletedEventArgs)
    
    ''' <summary>
    ''' A lambda attached with AddHandler can be removed only through that same delegate instance,
    ''' so keep it in a variable. Passing an identical-looking lambda to RemoveHandler creates a new
    ''' delegate and removes nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_App_CapturaNotas_Eliminar_V2CompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_App_CapturaNotas_Eliminar_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Together with the _V2 delegate on the next declaration, guardar_producto yields two handler
    ''' types. A form that calls both needs two handler methods, or one whose e parameter both args
    ''' types convert to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub guardar_productoCompletedEventHandler(ByVal sender As Object, ByVal e As guardar_productoCompletedEventArgs)
    
    ''' <summary>
    ''' A handler here may declare its sender parameter as a type narrower than Object only while
    ''' Option Strict stays Off, because Object to that type is a narrowing conversion. Turning
    ''' Strict On makes such handlers fail to compile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub guardar_producto_V2CompletedEventHandler(ByVal sender As Object, ByVal e As guardar_producto_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Note the spelling Guardar_colecta_FinTurno, which differs from Guarda_colecta further down.
    ''' The two families are separate delegate types, and a handler for one does not match the
    ''' other's args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Guardar_colecta_FinTurnoCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Guardar_colecta_FinTurnoCompletedEventArgs)
    
    ''' <summary>
    ''' sp_Envio_Pendientes_1 and sp_Envio_Pendientes_2 are separate delegate types with separate
    ''' args types. Nothing in the code links the two, even though their names differ only in the
    ''' trailing number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub sp_Envio_Pendientes_1CompletedEventHandler(ByVal sender As Object, ByVal e As sp_Envio_Pendientes_1CompletedEventArgs)
    
    ''' <summary>
    ''' The _1 and _2 completions can share one handler if its e parameter is typed Object, which
    ''' both args types widen to. The handler then has to cast or late-bind e to read anything from
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub sp_Envio_Pendientes_2CompletedEventHandler(ByVal sender As Object, ByVal e As sp_Envio_Pendientes_2CompletedEventArgs)
    
    ''' <summary>
    ''' When an instance method is attached as a handler, the delegate holds a reference to its
    ''' target object. That object stays reachable for as long as the event source does, until
    ''' RemoveHandler runs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qry_Revision_Denominacion_ColectaCompletedEventHandler(ByVal sender As Object, ByVal e As qry_Revision_Denominacion_ColectaCompletedEventArgs)
    
    ''' <summary>
    ''' qrySIO8_App_CapturaNotas_V2 is declared here, well before the plain qrySIO8_App_CapturaNotas
    ''' delegate. Each is still paired with its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_App_CapturaNotas_V2CompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_App_CapturaNotas_V2CompletedEventArgs)
    
    ''' <summary>
    ''' The sp_InsertaTransaccJob_APP_UGSQL and sp_InsertaTransaccJob_UGSQL_APP delegates differ
    ''' only in the order of their name segments. A handler written for one compiles against the
    ''' other only if its e parameter is a type both args classes convert to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub sp_InsertaTransaccJob_APP_UGSQLCompletedEventHandler(ByVal sender As Object, ByVal e As sp_InsertaTransaccJob_APP_UGSQLCompletedEventArgs)
    
    ''' <summary>
    ''' This is the counterpart of the delegate above. Its e parameter is
    ''' sp_InsertaTransaccJob_UGSQL_APPCompletedEventArgs, and a handler's signature must fit that
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub sp_InsertaTransaccJob_UGSQL_APPCompletedEventHandler(ByVal sender As Object, ByVal e As sp_InsertaTransaccJob_UGSQL_APPCompletedEventArgs)
    
    ''' <summary>
    ''' Code outside the class that declares an event cannot clear all its handlers in one step.
    ''' Each handler attached to this event needs its own RemoveHandler with the same method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub sp_InsertaTransaccionesPerdidas_APPCompletedEventHandler(ByVal sender As Object, ByVal e As sp_InsertaTransaccionesPerdidas_APPCompletedEventArgs)
    
    ''' <summary>
    ''' An Async Sub can be attached here, but whoever raises the event does not wait for it. Once
    ''' the handler reaches its first Await, control returns to the raiser, and an exception thrown
    ''' after that point does not reach it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub sp_TransaccionesPendientes_UPDATECompletedEventHandler(ByVal sender As Object, ByVal e As sp_TransaccionesPendientes_UPDATECompletedEventArgs)
    
    ''' <summary>
    ''' Parameter names in a handler are free to differ from sender and e. Only the count, order and
    ''' types of the parameters matter when it is attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub sp_Transacciones_que_no_han_viajadoCompletedEventHandler(ByVal sender As Object, ByVal e As sp_Transacciones_que_no_han_viajadoCompletedEventArgs)
    
    ''' <summary>
    ''' Different args types mean the handler signatures differ per method, even where two methods
    ''' look alike by name. Change the handler's parameter type together with the event it is
    ''' attached to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Revision_Precio_del_MESCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Revision_Precio_del_MESCompletedEventArgs)
    
    ''' <summary>
    ''' qrySIO8_Guarda_colecta, the _V2 below and qrySIO8_Guarda_colecta_manual further down give
    ''' three separate delegate types for similarly named calls. Each needs its own subscription.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Guarda_colectaCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Guarda_colectaCompletedEventArgs)
    
    ''' <summary>
    ''' This is the _V2 counterpart of the delegate above. Its e type is
    ''' qrySIO8_Guarda_colecta_V2CompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Guarda_colecta_V2CompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Guarda_colecta_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Counting the _V2 declared earlier and the two Eliminar delegates, this is one of four
    ''' CapturaNotas delegate types. All four are distinct and cannot be used in place of one
    ''' another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_App_CapturaNotasCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_App_CapturaNotasCompletedEventArgs)
    
    ''' <summary>
    ''' qrySIO8_App_FacturasFiliales, FacturasTradicional, FacturasOtros and FacturasOtros_V2 are
    ''' four separate delegate types. One handler can serve all four only through an e parameter
    ''' broad enough for every args type, such as Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_App_FacturasFilialesCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_App_FacturasFilialesCompletedEventArgs)
    
    ''' <summary>
    ''' Under Option Strict Off, a handler here whose e parameter is some other args class can
    ''' compile. It then throws InvalidCastException when the raiser passes an object that is not of
    ''' that class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_App_FacturasTradicionalCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_App_FacturasTradicionalCompletedEventArgs)
    
    ''' <summary>
    ''' This e parameter is typed qrySIO8_App_FacturasOtrosCompletedEventArgs, not the _V2 args of
    ''' the next delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_App_FacturasOtrosCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_App_FacturasOtrosCompletedEventArgs)
    
    ''' <summary>
    ''' The _V2 delegate for FacturasOtros. Calls made through the plain method never raise an event
    ''' of this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_App_FacturasOtros_V2CompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_App_FacturasOtros_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Every delegate in this file types sender as Object. The e type is the only part of this
    ''' signature that ties it to qrySIO8_App_ConsumosVales.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_App_ConsumosValesCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_App_ConsumosValesCompletedEventArgs)
    
    ''' <summary>
    ''' A handler may declare e as any type that qrySIO8_Reporte_OTROSCompletedEventArgs converts
    ''' to. Declaring a more specific type is narrowing and needs Option Strict Off.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Reporte_OTROSCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Reporte_OTROSCompletedEventArgs)
    
    ''' <summary>
    ''' This type stands alone: no other delegate in this namespace uses
    ''' qrySIO_Rep_ComisionValesCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO_Rep_ComisionValesCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_Rep_ComisionValesCompletedEventArgs)
    
    ''' <summary>
    ''' qrySIO_Sel_MovtosDet, MovtosDetporCte and their _Tradicional forms are four separate
    ''' delegate types. The variant whose name has an extra segment, declared further down, makes a
    ''' fifth.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO_Sel_MovtosDetCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_Sel_MovtosDetCompletedEventArgs)
    
    ''' <summary>
    ''' This is the porCte counterpart of the delegate above. Its args type differs, so the two are
    ''' not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO_Sel_MovtosDetporCteCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_Sel_MovtosDetporCteCompletedEventArgs)
    
    ''' <summary>
    ''' The suffix here is a lowercase _v2. Visual Basic identifiers are not case-sensitive, so code
    ''' spelling it _V2 still resolves to this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2CompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2CompletedEventArgs)
    
    ''' <summary>
    ''' This is the plain consulta_traslado delegate. The _V2 and _V3 forms are separate types, and
    ''' this one's e type is consulta_trasladoCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub consulta_trasladoCompletedEventHandler(ByVal sender As Object, ByVal e As consulta_trasladoCompletedEventArgs)
    
    ''' <summary>
    ''' The _V2 delegate sits between the plain one above and the _V3 declared near the top of the
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub consulta_traslado_V2CompletedEventHandler(ByVal sender As Object, ByVal e As consulta_traslado_V2CompletedEventArgs)
    
    ''' <summary>
    ''' The name has no underscore between qrySIO8 and EXVT4120, unlike the EXVT4130 delegates. Code
    ''' must use the exact name, since only letter case is ignored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8EXVT4120_Sel_Rep_Facturas03CompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8EXVT4120_Sel_Rep_Facturas03CompletedEventArgs)
    
    ''' <summary>
    ''' Apart from its extra name segment, this matches the qrySIO_Sel_MovtosDetporCte delegate
    ''' above, but it is a distinct type with its own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO_Marino_Sel_MovtosDetporCteCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_Marino_Sel_MovtosDetporCteCompletedEventArgs)
    
    ''' <summary>
    ''' This is the _Tradicional form of qrySIO_Sel_MovtosDet. A handler for the plain form does not
    ''' match it unless e is typed broadly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO_Sel_MovtosDet_TradicionalCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_Sel_MovtosDet_TradicionalCompletedEventArgs)
    
    ''' <summary>
    ''' This is the _Tradicional form of the porCte delegate, with an args type of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO_Sel_MovtosDetporCte_TradicionalCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_Sel_MovtosDetporCte_TradicionalCompletedEventArgs)
    
    ''' <summary>
    ''' The plain EXVT4130 ValesDet delegate, declared after its lowercase _v2 counterpart. Each one
    ''' pairs only with its own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_EXVT4130_Sel_Rep_ValesDetCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_EXVT4130_Sel_Rep_ValesDetCompletedEventArgs)
    
    ''' <summary>
    ''' This delegate and the next one share a name segment but have separate e types, so one
    ''' handler needs a broad e parameter to serve both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Factura_MarinoCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Factura_MarinoCompletedEventArgs)
    
    ''' <summary>
    ''' Its e parameter is qrySIO8_Transmitir_MarinoCompletedEventArgs. Nothing else in the
    ''' namespace uses that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Transmitir_MarinoCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Transmitir_MarinoCompletedEventArgs)
    
    ''' <summary>
    ''' This is the third Guarda_colecta delegate, after the plain and _V2 ones, and a separate type
    ''' like them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_Guarda_colecta_manualCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_Guarda_colecta_manualCompletedEventArgs)
    
    ''' <summary>
    ''' qrySIO8_VentasA30_APP and its _Act form on the next declaration are separate delegate types
    ''' with separate args classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_VentasA30_APPCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_VentasA30_APPCompletedEventArgs)
    
    ''' <summary>
    ''' The _Act counterpart of the delegate above. A handler subscribed there is not raised for
    ''' this method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO8_VentasA30_APP_ActCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO8_VentasA30_APP_ActCompletedEventArgs)
    
    ''' <summary>
    ''' qryDetalles_Reporte_IUG and qryDetalles_Reporte_IUG_Servicio, which follows, have different
    ''' e types, so a handler's signature must name the right one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qryDetalles_Reporte_IUGCompletedEventHandler(ByVal sender As Object, ByVal e As qryDetalles_Reporte_IUGCompletedEventArgs)
    
    ''' <summary>
    ''' This is the last delegate in the first namespace. Its e type is
    ''' qryDetalles_Reporte_IUG_ServicioCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qryDetalles_Reporte_IUG_ServicioCompletedEventHandler(ByVal sender As Object, ByVal e As qryDetalles_Reporte_IUG_ServicioCompletedEventArgs)
    
End Namespace

Namespace wsDallavio
    
    ''' <summary>
    ''' The delegates from here down belong to the second web reference and its own namespace. Code
    ''' that handles completions from both services must import or qualify both namespaces.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ExtraerFacturasSIO8CompletedEventHandler(ByVal sender As Object, ByVal e As ExtraerFacturasSIO8CompletedEventArgs)
    
    ''' <summary>
    ''' Clientes, Clientes_V2, Clientes_V3 and Clientes_WEB are distinct web methods, each with its
    ''' own completion event. A handler attached to one of them is not raised by calls to the
    ''' others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ClientesCompletedEventHandler(ByVal sender As Object, ByVal e As ClientesCompletedEventArgs)
    
    ''' <summary>
    ''' Aplicacion_Pago_Dallavio_x1 and the _x2 delegate further down are separate types with
    ''' separate args classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Aplicacion_Pago_Dallavio_x1CompletedEventHandler(ByVal sender As Object, ByVal e As Aplicacion_Pago_Dallavio_x1CompletedEventArgs)
    
    ''' <summary>
    ''' The CFD_SD extraction delegate is one of five ExtraerFacturas delegate types in this
    ''' namespace, alongside the plain form, _SD, _V2 and _CFD. Each has its own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ExtraerFacturas_CFD_SDCompletedEventHandler(ByVal sender As Object, ByVal e As ExtraerFacturas_CFD_SDCompletedEventArgs)
    
    ''' <summary>
    ''' EstatusPedidos_WEB is one of several Estatus delegates here. Each, including
    ''' EstatusRemisiones and EstatusFacturas, has its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub EstatusPedidos_WEBCompletedEventHandler(ByVal sender As Object, ByVal e As EstatusPedidos_WEBCompletedEventArgs)
    
    ''' <summary>
    ''' From here the attribute line has no trailing " _". This compiles only because Visual Basic
    ''' 10 and later allows an implicit line continuation after an attribute's closing bracket. An
    ''' older compiler would treat the attribute and the declaration as separate statements and
    ''' reject them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub DepachoCombustibleCompletedEventHandler(ByVal sender As Object, ByVal e As DepachoCombustibleCompletedEventArgs)
    
    ''' <summary>
    ''' The GeneratedCode version string in this namespace differs from the one in the first
    ''' namespace. It is metadata only and does not change how the delegate is invoked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ExtraerFacturasSIO8_SDCompletedEventHandler(ByVal sender As Object, ByVal e As ExtraerFacturasSIO8_SDCompletedEventArgs)
    
    ''' <summary>
    ''' This is the plain FacturacionXRemision delegate, and its e type is
    ''' FacturacionXRemisionCompletedEventArgs. The V2, V3 and V4 delegates are declared further
    ''' down, out of order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub FacturacionXRemisionCompletedEventHandler(ByVal sender As Object, ByVal e As FacturacionXRemisionCompletedEventArgs)
    
    ''' <summary>
    ''' Its e type is FacturacionDistribuidorCompletedEventArgs, and no other delegate here shares
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub FacturacionDistribuidorCompletedEventHandler(ByVal sender As Object, ByVal e As FacturacionDistribuidorCompletedEventArgs)
    
    ''' <summary>
    ''' EstatusRemisiones is a separate type from EstatusFacturas and EstatusPedidos_WEB, even
    ''' though the three names have the same shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub EstatusRemisionesCompletedEventHandler(ByVal sender As Object, ByVal e As EstatusRemisionesCompletedEventArgs)
    
    ''' <summary>
    ''' The attribute is spelled with its full name again here without the continuation underscore.
    ''' Both spellings and both line forms yield the same delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ExtraerFacturasCompletedEventHandler(ByVal sender As Object, ByVal e As ExtraerFacturasCompletedEventArgs)
    
    ''' <summary>
    ''' A handler may drop both parameters and still attach, but then it cannot tell a failed
    ''' EstatusFacturas call from a successful one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub EstatusFacturasCompletedEventHandler(ByVal sender As Object, ByVal e As EstatusFacturasCompletedEventArgs)
    
    ''' <summary>
    ''' Estructura_Precio takes the usual sender As Object and its own args type. Nothing else in
    ''' the file depends on this delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Estructura_PrecioCompletedEventHandler(ByVal sender As Object, ByVal e As Estructura_PrecioCompletedEventArgs)
    
    ''' <summary>
    ''' Elimina_Nota completes through this type only. Its name differs from the
    ''' qrySIO8_App_CapturaNotas_Eliminar delegates, which sit in the other namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Elimina_NotaCompletedEventHandler(ByVal sender As Object, ByVal e As Elimina_NotaCompletedEventArgs)
    
    ''' <summary>
    ''' FacturacionDirectaV2 has no underscore before V2, unlike Clientes_V2. Code that refers to
    ''' the type must follow the spelling as written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub FacturacionDirectaV2CompletedEventHandler(ByVal sender As Object, ByVal e As FacturacionDirectaV2CompletedEventArgs)
    
    ''' <summary>
    ''' The V3 form follows V2 directly. The plain FacturacionDirecta delegate closes the file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub FacturacionDirectaV3CompletedEventHandler(ByVal sender As Object, ByVal e As FacturacionDirectaV3CompletedEventArgs)
    
    ''' <summary>
    ''' The SIO8 extraction methods (plain, _SD and _V2) each complete through their own event. Code
    ''' that starts more than one of them must subscribe to each event it waits on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ExtraerFacturasSIO8_V2CompletedEventHandler(ByVal sender As Object, ByVal e As ExtraerFacturasSIO8_V2CompletedEventArgs)
    
    ''' <summary>
    ''' FacturacionXRemision through V4 each have their own delegate and args type. A single shared
    ''' handler works only if it declares the common base args type and uses nothing beyond Error,
    ''' Cancelled and UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub FacturacionXRemisionV2CompletedEventHandler(ByVal sender As Object, ByVal e As FacturacionXRemisionV2CompletedEventArgs)
    
    ''' <summary>
    ''' ClientesAreas, V2, V3, V4 and _WEB make five separate delegate types, declared in scattered
    ''' places in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ClientesAreasCompletedEventHandler(ByVal sender As Object, ByVal e As ClientesAreasCompletedEventArgs)
    
    ''' <summary>
    ''' This is the _CFD extraction delegate. Its args type is not the one used by
    ''' ExtraerFacturas_CFD_SD.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ExtraerFacturas_CFDCompletedEventHandler(ByVal sender As Object, ByVal e As ExtraerFacturas_CFDCompletedEventArgs)
    
    ''' <summary>
    ''' The V3 delegate of FacturacionXRemision, with FacturacionXRemisionV3CompletedEventArgs as
    ''' its e type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub FacturacionXRemisionV3CompletedEventHandler(ByVal sender As Object, ByVal e As FacturacionXRemisionV3CompletedEventArgs)
    
    ''' <summary>
    ''' This is the V2 form of ClientesAreas. A handler attached to the plain ClientesAreas event is
    ''' not raised for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ClientesAreasV2CompletedEventHandler(ByVal sender As Object, ByVal e As ClientesAreasV2CompletedEventArgs)
    
    ''' <summary>
    ''' Anios takes the standard two-parameter shape with its own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub AniosCompletedEventHandler(ByVal sender As Object, ByVal e As AniosCompletedEventArgs)
    
    ''' <summary>
    ''' AutoconsumosCliente and the plain Autoconsumos delegate further down are unrelated delegate
    ''' types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub AutoconsumosClienteCompletedEventHandler(ByVal sender As Object, ByVal e As AutoconsumosClienteCompletedEventArgs)
    
    ''' <summary>
    ''' A handler here should reference Direcciones_EntregaCompletedEventArgs in its signature, or a
    ''' type that class converts to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Direcciones_EntregaCompletedEventHandler(ByVal sender As Object, ByVal e As Direcciones_EntregaCompletedEventArgs)
    
    ''' <summary>
    ''' Calendario's e type is CalendarioCompletedEventArgs, and it is shared with no other delegate
    ''' here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub CalendarioCompletedEventHandler(ByVal sender As Object, ByVal e As CalendarioCompletedEventArgs)
    
    ''' <summary>
    ''' This V4 delegate is the last of the FacturacionXRemision family in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub FacturacionXRemisionV4CompletedEventHandler(ByVal sender As Object, ByVal e As FacturacionXRemisionV4CompletedEventArgs)
    
    ''' <summary>
    ''' AccesoPlanta has the standard shape. As with every delegate here, more than one handler can
    ''' be attached to its event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub AccesoPlantaCompletedEventHandler(ByVal sender As Object, ByVal e As AccesoPlantaCompletedEventArgs)
    
    ''' <summary>
    ''' Antiguedad, AntiguedadXDIA and Antiguedad_WEB are three separate delegate types with three
    ''' args classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub AntiguedadCompletedEventHandler(ByVal sender As Object, ByVal e As AntiguedadCompletedEventArgs)
    
    ''' <summary>
    ''' This is the XDIA form of Antiguedad, with an args type of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub AntiguedadXDIACompletedEventHandler(ByVal sender As Object, ByVal e As AntiguedadXDIACompletedEventArgs)
    
    ''' <summary>
    ''' The _WEB form of Antiguedad. Handlers for the plain form do not receive its completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Antiguedad_WEBCompletedEventHandler(ByVal sender As Object, ByVal e As Antiguedad_WEBCompletedEventArgs)
    
    ''' <summary>
    ''' The _x2 counterpart of the x1 delegate near the top of this namespace, with a different args
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Aplicacion_Pago_Dallavio_x2CompletedEventHandler(ByVal sender As Object, ByVal e As Aplicacion_Pago_Dallavio_x2CompletedEventArgs)
    
    ''' <summary>
    ''' Like every other event here, this one is raised on failure too. Check e.Error before reading
    ''' anything else from e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ArchivoenBytesCompletedEventHandler(ByVal sender As Object, ByVal e As ArchivoenBytesCompletedEventArgs)
    
    ''' <summary>
    ''' This is the plain Autoconsumos delegate. AutoconsumosCliente, declared earlier, is a
    ''' different type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub AutoconsumosCompletedEventHandler(ByVal sender As Object, ByVal e As AutoconsumosCompletedEventArgs)
    
    ''' <summary>
    ''' Bancos uses the standard signature, and its e is typed BancosCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub BancosCompletedEventHandler(ByVal sender As Object, ByVal e As BancosCompletedEventArgs)
    
    ''' <summary>
    ''' Cancelacion_Factura, Cancelacion_Pedido and Consulta_Cancelacion_Facturas are three separate
    ''' delegate types that share no args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Cancelacion_FacturaCompletedEventHandler(ByVal sender As Object, ByVal e As Cancelacion_FacturaCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Cancelacion_Pedido delegate. Its args type differs from the Cancelacion_Factura
    ''' one above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Cancelacion_PedidoCompletedEventHandler(ByVal sender As Object, ByVal e As Cancelacion_PedidoCompletedEventArgs)
    
    ''' <summary>
    ''' Ciudades is separate from ClientesCiudades further down, and each has its own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub CiudadesCompletedEventHandler(ByVal sender As Object, ByVal e As CiudadesCompletedEventArgs)
    
    ''' <summary>
    ''' The V3 form of ClientesAreas, declared well after V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ClientesAreasV3CompletedEventHandler(ByVal sender As Object, ByVal e As ClientesAreasV3CompletedEventArgs)
    
    ''' <summary>
    ''' The V4 form of ClientesAreas, with ClientesAreasV4CompletedEventArgs as its e type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ClientesAreasV4CompletedEventHandler(ByVal sender As Object, ByVal e As ClientesAreasV4CompletedEventArgs)
    
    ''' <summary>
    ''' ClientesAreas_WEB closes the ClientesAreas family and has its own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ClientesAreas_WEBCompletedEventHandler(ByVal sender As Object, ByVal e As ClientesAreas_WEBCompletedEventArgs)
    
    ''' <summary>
    ''' ClientesCiudades, ClientesCondiciones, ClientesEstados and ClientesEstatus follow in
    ''' sequence. Each is a distinct delegate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ClientesCiudadesCompletedEventHandler(ByVal sender As Object, ByVal e As ClientesCiudadesCompletedEventArgs)
    
    ''' <summary>
    ''' ClientesCondiciones is a separate type from CondicionesKM and CondicionesProf, declared
    ''' further down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ClientesCondicionesCompletedEventHandler(ByVal sender As Object, ByVal e As ClientesCondicionesCompletedEventArgs)
    
    ''' <summary>
    ''' The e type of ClientesEstados is ClientesEstadosCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ClientesEstadosCompletedEventHandler(ByVal sender As Object, ByVal e As ClientesEstadosCompletedEventArgs)
    
    ''' <summary>
    ''' ClientesEstatus is separate from the Estatus delegates whose names start with Estatus.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ClientesEstatusCompletedEventHandler(ByVal sender As Object, ByVal e As ClientesEstatusCompletedEventArgs)
    
    ''' <summary>
    ''' This is Clientes_V2. It shares no event with the plain Clientes delegate near the top of
    ''' this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Clientes_V2CompletedEventHandler(ByVal sender As Object, ByVal e As Clientes_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Clientes_V3 follows V2 directly, with an args class of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Clientes_V3CompletedEventHandler(ByVal sender As Object, ByVal e As Clientes_V3CompletedEventArgs)
    
    ''' <summary>
    ''' Clientes_WEB is the last of the Clientes family in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Clientes_WEBCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes_WEBCompletedEventArgs)
    
    ''' <summary>
    ''' This delegate is typed to its own args class. A handler written for any other delegate here
    ''' needs its e parameter changed before it can attach.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ComprasPemexCompletedEventHandler(ByVal sender As Object, ByVal e As ComprasPemexCompletedEventArgs)
    
    ''' <summary>
    ''' CondicionesKM and CondicionesProf, which follows, are distinct types with distinct args
    ''' classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub CondicionesKMCompletedEventHandler(ByVal sender As Object, ByVal e As CondicionesKMCompletedEventArgs)
    
    ''' <summary>
    ''' Its e type is CondicionesProfCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub CondicionesProfCompletedEventHandler(ByVal sender As Object, ByVal e As CondicionesProfCompletedEventArgs)
    
    ''' <summary>
    ''' ConsultaLlantaHistorico is separate from EstatusLlantas, declared further down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ConsultaLlantaHistoricoCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaLlantaHistoricoCompletedEventArgs)
    
    ''' <summary>
    ''' Consulta_Cancelacion_Facturas uses its own args type, not those of the Cancelacion_
    ''' delegates above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Consulta_Cancelacion_FacturasCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Cancelacion_FacturasCompletedEventArgs)
    
    ''' <summary>
    ''' Consulta_DatoNotas has the standard two-parameter signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Consulta_DatoNotasCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_DatoNotasCompletedEventArgs)
    
    ''' <summary>
    ''' Consulta_Remision and its _ITLOG form on the next declaration are separate types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Consulta_RemisionCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_RemisionCompletedEventArgs)
    
    ''' <summary>
    ''' This is the _ITLOG form of Consulta_Remision, and a handler for the plain form does not
    ''' match it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Consulta_Remision_ITLOGCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Remision_ITLOGCompletedEventArgs)
    
    ''' <summary>
    ''' Consulta_Variable's e type is Consulta_VariableCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Consulta_VariableCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_VariableCompletedEventArgs)
    
    ''' <summary>
    ''' The name mixes a qry segment into the Consulta_ prefix. Code must use it exactly as written,
    ''' letter case aside.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Consulta_qrySaldos_consignacionCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_qrySaldos_consignacionCompletedEventArgs)
    
    ''' <summary>
    ''' Consulta_qry_Revision_Unidades has the standard signature and its own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Consulta_qry_Revision_UnidadesCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_qry_Revision_UnidadesCompletedEventArgs)
    
    ''' <summary>
    ''' Consulta_x_Disposicion_Tanque and Consulta_x_Psitoleosx_Tanque share a trailing segment, but
    ''' they are different delegate types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Consulta_x_Disposicion_TanqueCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_x_Disposicion_TanqueCompletedEventArgs)
    
    ''' <summary>
    ''' Consulta_x_Psitoleosx_Remision and its _Tanque form on the next declaration have separate
    ''' args types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Consulta_x_Psitoleosx_RemisionCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_x_Psitoleosx_RemisionCompletedEventArgs)
    
    ''' <summary>
    ''' This is the _Tanque form of Consulta_x_Psitoleosx, and its e type is
    ''' Consulta_x_Psitoleosx_TanqueCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Consulta_x_Psitoleosx_TanqueCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_x_Psitoleosx_TanqueCompletedEventArgs)
    
    ''' <summary>
    ''' Desmarca_Remision is the third delegate here whose name ends in Remision, alongside the two
    ''' Consulta_Remision forms.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub Desmarca_RemisionCompletedEventHandler(ByVal sender As Object, ByVal e As Desmarca_RemisionCompletedEventArgs)
    
    ''' <summary>
    ''' This delegate's e type is DallaviosCompletedEventArgs, the plural form, and it is used by no
    ''' other delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub DallaviosCompletedEventHandler(ByVal sender As Object, ByVal e As DallaviosCompletedEventArgs)
    
    ''' <summary>
    ''' EstatusLlantas has its own args class, separate from the other Estatus delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub EstatusLlantasCompletedEventHandler(ByVal sender As Object, ByVal e As EstatusLlantasCompletedEventArgs)
    
    ''' <summary>
    ''' ExtraerFacturas_SD is separate from ExtraerFacturasSIO8_SD, whose name has no underscore
    ''' before SIO8.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ExtraerFacturas_SDCompletedEventHandler(ByVal sender As Object, ByVal e As ExtraerFacturas_SDCompletedEventArgs)
    
    ''' <summary>
    ''' This is ExtraerFacturas_V2. ExtraerFacturasSIO8_V2, declared earlier, is a different type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub ExtraerFacturas_V2CompletedEventHandler(ByVal sender As Object, ByVal e As ExtraerFacturas_V2CompletedEventArgs)
    
    ''' <summary>
    ''' FacturacionConsignacion has the standard signature. The FacturacionDirecta delegate that
    ''' follows is the last in the file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub FacturacionConsignacionCompletedEventHandler(ByVal sender As Object, ByVal e As FacturacionConsignacionCompletedEventArgs)
    
    ''' <summary>
    ''' FacturacionDirecta, V2 and V3 are separate web methods with separate completion events.
    ''' Wiring one handler does not cover the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.1086.0")>  
    Public Delegate Sub FacturacionDirectaCompletedEventHandler(ByVal sender As Object, ByVal e As FacturacionDirectaCompletedEventArgs)
    
End Namespace
