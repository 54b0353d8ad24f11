' Declares the types that code calling the wsFactura web service uses for XML exchange and for
' asynchronous completion. It holds one enumeration mapped to an XML schema type and a completion
' delegate for each operation, each taking a sender and an event-argument object. Under the
' event-based asynchronous pattern these names follow, a handler of the matching type runs when
' its operation completes, fails or is cancelled. Option Strict Off allows late binding and
' implicit narrowing, so type mismatches inside handlers show up at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    ''' <summary>
    ''' XmlTypeAttribute binds the enum to an XML type in the namespace given, so XmlSerializer
    ''' reads and writes these values only against that namespace in the service's schema;
    ''' SerializableAttribute separately permits runtime formatter serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum TipoArchivos
        
        ''' <summary>
        ''' Values are implicit, so PDF is 0, XML is 1 and PDFTicket is 2. XmlSerializer writes the
        ''' member name, such as the text XML, rather than the number. Renaming a member therefore
        ''' changes what the service receives, while reordering only shifts the integers seen in
        ''' code.
        ''' </summary>
        PDF
        
        XML
        
        PDFTicket
    End Enum
    
    ''' <summary>
    ''' Handlers get sender typed as Object; with Option Strict Off, member calls on it compile
    ''' without a cast and bind late, so a misspelled member fails only when the handler runs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub RecepcionValesCompletedEventHandler(ByVal sender As Object, ByVal e As RecepcionValesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ValidaValesCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaValesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub RFCExcluirIEPSValesCompletedEventHandler(ByVal sender As Object, ByVal e As RFCExcluirIEPSValesCompletedEventArgs)
    
    ''' <summary>
    ''' A delegate with this exact name is also declared in wsTransaccion; the two are distinct
    ''' types that cannot be assigned to each other, so a file importing both namespaces must
    ''' qualify the name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ValidarUsuarioWSCompletedEventHandler(ByVal sender As Object, ByVal e As ValidarUsuarioWSCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub RegenerarFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As RegenerarFacturaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ReemiteFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As ReemiteFacturaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub PrecioUnitarioCompletedEventHandler(ByVal sender As Object, ByVal e As PrecioUnitarioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub PrecioProductoCompletedEventHandler(ByVal sender As Object, ByVal e As PrecioProductoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub RegresaValesCompletedEventHandler(ByVal sender As Object, ByVal e As RegresaValesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ValidaClienteCreditoCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaClienteCreditoCompletedEventArgs)
    
    ''' <summary>
    ''' Takes the base AsyncCompletedEventArgs, which exposes only Error, Cancelled and UserState
    ''' and no result, so a handler judges success by Error being Nothing and Cancelled being False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ReenviarFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ReportesValesCompletedEventHandler(ByVal sender As Object, ByVal e As ReportesValesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ReporteClientesValesCompletedEventHandler(ByVal sender As Object, ByVal e As ReporteClientesValesCompletedEventArgs)
    
    ''' <summary>
    ''' Same result-less base args as ReenviarFactura: completion carries only the error, the cancel
    ''' flag and the user state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub QuitarCodigosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ReservarFoliosValesCompletedEventHandler(ByVal sender As Object, ByVal e As ReservarFoliosValesCompletedEventArgs)
    
    ''' <summary>
    ''' RegistrarMovimientos and the four Quitar delegates after it share that same base-args
    ''' signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub RegistrarMovimientosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub QuitarPermisoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub QuitarPermisoEstacionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub QuitaApoderadoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub QuitaAnexoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ValidarValeACancelarCompletedEventHandler(ByVal sender As Object, ByVal e As ValidarValeACancelarCompletedEventArgs)
    
End Namespace
