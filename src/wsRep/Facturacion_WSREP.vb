' Declares the completion delegate types for asynchronous calls to the wsRep web service, one per
' operation. Each takes the sender and an operation-specific event-argument class, and none here
' uses the bare AsyncCompletedEventArgs. Any handler for an operation must match its delegate
' exactly. Option Strict Off lets handlers use the Object sender late-bound.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsRep
    
    ''' <summary>
    ''' Both parameters are passed ByVal, but both are reference types, so the handler sees the same
    ''' args object that was created when the call completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub pa_RResumenDebitoCompletedEventHandler(ByVal sender As Object, ByVal e As pa_RResumenDebitoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO_Rep_ObtieneClientesEfectivoCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_Rep_ObtieneClientesEfectivoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO_REP_CuadreTelvarexCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_REP_CuadreTelvarexCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO_REP_CuadreFennoniaDiferenciasCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_REP_CuadreFennoniaDiferenciasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO_REP_CuadreTelvarexPolizaCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_REP_CuadreTelvarexPolizaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO_Rep_NotasCobradaCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_Rep_NotasCobradaCompletedEventArgs)
    
    ''' <summary>
    ''' Also declared in wsTransaccion and wsVales; each is a separate type tied to its own
    ''' namespace's args class, so importing more than one of these namespaces requires qualified
    ''' names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub ObtenVehiculosXClienteCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenVehiculosXClienteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub pa_RPagosCompletedEventHandler(ByVal sender As Object, ByVal e As pa_RPagosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub pa_RObtenECuentaCompletedEventHandler(ByVal sender As Object, ByVal e As pa_RObtenECuentaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub pa_RTransaccionesCompletedEventHandler(ByVal sender As Object, ByVal e As pa_RTransaccionesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub qrySIO_Rep_ComisionValesCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIO_Rep_ComisionValesCompletedEventArgs)
    
End Namespace
