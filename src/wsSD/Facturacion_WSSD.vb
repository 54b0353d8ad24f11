Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSD
    
    ''' <summary>
    ''' Every operation in this namespace returns a value, so each handler takes its own args type
    ''' rather than AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerDVCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerDVCompletedEventArgs)
    
    ''' <summary>
    ''' The parameter types fix which handlers can attach, so a method written for another
    ''' operation's args type will not bind to this delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerServidoresCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerServidoresCompletedEventArgs)
    
    ''' <summary>
    ''' Because sender is typed Object, a handler must cast it before it can use the object that
    ''' raised the completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerProductosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerProductosCompletedEventArgs)
    
    ''' <summary>
    ''' The delegate is a Sub, so a handler hands back nothing to the caller; data flows to the
    ''' handler only through e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerFoliosCorteCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerFoliosCorteCompletedEventArgs)
    
    ''' <summary>
    ''' Each asynchronous call raises its completion once. When calls to the same operation overlap,
    ''' e.UserState is what tells them apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub EjecutarProcesoDiarioUGCompletedEventHandler(ByVal sender As Object, ByVal e As EjecutarProcesoDiarioUGCompletedEventArgs)
    
    ''' <summary>
    ''' Delegates are multicast: with several handlers attached, they run in the order they were
    ''' added, and an exception in one stops the rest from running.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerBDsCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerBDsCompletedEventArgs)
    
    ''' <summary>
    ''' The attribute only records the generating tool and its version; it has no effect on how the
    ''' delegate behaves at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub BuscarTransaccionesCompletedEventHandler(ByVal sender As Object, ByVal e As BuscarTransaccionesCompletedEventArgs)
    
    ''' <summary>
    ''' ObtenerMenu and ObtenerSubMenu complete independently, and nothing fixes the order of their
    ''' events. Code that combines both results must wait for both handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerMenuCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerMenuCompletedEventArgs)
    
    ''' <summary>
    ''' Visual Basic's relaxed delegate conversion lets one method with wider parameters, such as
    ''' two Object parameters, serve both this event and the menu one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerSubMenuCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerSubMenuCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub EliminaNotasMarinasCompletedEventHandler(ByVal sender As Object, ByVal e As EliminaNotasMarinasCompletedEventArgs)
    
    ''' <summary>
    ''' Relaxed conversion also accepts a handler with no parameters at all, but such a handler
    ''' cannot read the result carried in e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ConsultaNotasMarinasCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaNotasMarinasCompletedEventArgs)
    
    ''' <summary>
    ''' A variable of this type that is still Nothing throws if invoked directly, while RaiseEvent
    ''' skips the call when no handler is attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ConsultarFechaTransaccionCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultarFechaTransaccionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ActualizarEstacionCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizarEstacionCompletedEventArgs)
    
    ''' <summary>
    ''' RemoveHandler detaches a handler only when given the same method on the same instance that
    ''' was used when it was added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ConsumosSyriBexCompletedEventHandler(ByVal sender As Object, ByVal e As ConsumosSyriBexCompletedEventArgs)
    
End Namespace
