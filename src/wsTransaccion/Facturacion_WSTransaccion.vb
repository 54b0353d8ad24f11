' Declares the types that callers of the wsTransaccion web service need: a Comandos enumeration
' exchanged as an XML type and one completion delegate per asynchronous operation. Fifteen
' delegates take operation-specific argument classes. The seven others, InsertaInformacion,
' ActualizaComando, InsertaBitacoraTransaccion, ActualizaUltimasFechas, ComandoServicio,
' InsertaEstatusServicio and InsertaEnBitacoraTransmisiones, take the base
' AsyncCompletedEventArgs. Their handlers therefore get only the error, the cancellation flag and
' the user state. Option Strict Off lets handlers call members on the Object sender late-bound.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsTransaccion
    
    ''' <summary>
    ''' The enum's XML type sits in the namespace named here, not the one used for the wsFactura
    ''' enum, so XmlSerializer matches it only against that namespace in the service's schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Galnodor.com/Transmisiones")>  _
    Public Enum Comandos
        
        ''' <summary>
        ''' Implicitly Detener is 0 and Iniciar is 1. XmlSerializer sends the member names rather
        ''' than these numbers, so a renamed member no longer matches the service, while the
        ''' integers matter only inside this program.
        ''' </summary>
        Detener
        
        Iniciar
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub TextoStoreCompletedEventHandler(ByVal sender As Object, ByVal e As TextoStoreCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub StoresCompletedEventHandler(ByVal sender As Object, ByVal e As StoresCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub InsertaTransaccionesCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaTransaccionesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub InsertaTransaccionesUGCompletedEventHandler(ByVal sender As Object, ByVal e As InsertaTransaccionesUGCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub InsertaTransaccionesV2CompletedEventHandler(ByVal sender As Object, ByVal e As InsertaTransaccionesV2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub InsertaTransaccionesUGV2CompletedEventHandler(ByVal sender As Object, ByVal e As InsertaTransaccionesUGV2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub TransferirTransaccionCompletedEventHandler(ByVal sender As Object, ByVal e As TransferirTransaccionCompletedEventArgs)
    
    ''' <summary>
    ''' First of the seven base-args delegates: a handler learns only whether Error is set or
    ''' Cancelled is True, plus the UserState object supplied when the call was started.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub InsertaInformacionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ActualizaComandoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub InsertaBitacoraTransaccionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ActualizaUltimasFechasCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ComandoServicioCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Same name as the delegate in wsFactura but a different type with its own args class; code
    ''' importing both namespaces must qualify it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ValidarUsuarioWSCompletedEventHandler(ByVal sender As Object, ByVal e As ValidarUsuarioWSCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerQuerysTransaccionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerQuerysTransaccionesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerInfoEstacionCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerInfoEstacionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub InsertaEstatusServicioCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub InsertaEnBitacoraTransmisionesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Also declared in wsRep and wsVales; each is bound to its own namespace's args type, so
    ''' handlers written for one cannot be attached to another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerServiciosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerServiciosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneComandoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneComandoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerUltimasFechasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerUltimasFechasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerInformacionAExtraerCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerInformacionAExtraerCompletedEventArgs)
    
End Namespace
