' Declares the completion delegates for asynchronous calls to the wsVales web service, one per
' operation. ActualizaVales, RegresaVale and ConsumeVale take the base AsyncCompletedEventArgs, so
' their handlers see only the error, the cancellation flag and the user state. The other five
' receive operation-specific argument classes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVales
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0")>  _
    Public Delegate Sub ActualizaValesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0")>  _
    Public Delegate Sub RegresaValeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Third declaration of this name across the service namespaces; write
    ''' wsVales.EstaActivoCompletedEventHandler when the other namespaces are also imported.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0")>  _
    Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0")>  _
    Public Delegate Sub DigitoVerificadorCompletedEventHandler(ByVal sender As Object, ByVal e As DigitoVerificadorCompletedEventArgs)
    
    ''' <summary>
    ''' ValidaVale, ValidaValeV2 and ValidaVale_V3 are three separate delegate types with separate
    ''' args classes, so a handler for one cannot be used for another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0")>  _
    Public Delegate Sub ValidaValeV2CompletedEventHandler(ByVal sender As Object, ByVal e As ValidaValeV2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0")>  _
    Public Delegate Sub ValidaValeCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaValeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0")>  _
    Public Delegate Sub ValidaVale_V3CompletedEventHandler(ByVal sender As Object, ByVal e As ValidaVale_V3CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1038.0")>  _
    Public Delegate Sub ConsumeValeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
End Namespace
