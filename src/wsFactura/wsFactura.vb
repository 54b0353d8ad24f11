' Declares a set of public events on wsFactura, a client proxy that inherits
' SoapHttpClientProtocol, so it exchanges SOAP messages with an XML web service over HTTP. Each
' event is typed by its own delegate, and that delegate fixes the signature any handler must have.
' The class is Partial, so these declarations merge at compile time with any other Partial
' declaration of wsFactura in the same namespace and assembly. Callers subscribe with AddHandler,
' or with a WithEvents field and Handles. In VB, RaiseEvent on an event with no subscribers does
' nothing, so subscribing is optional. Option Strict Off covers this whole file and allows
' implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The delegate type after As sets the handler signature, and any method attached with
        ''' AddHandler must match it. Renaming either the event or its delegate breaks every
        ''' subscriber or Handles clause that names the old one.
        ''' </summary>
        Public Event ObtieneVersionMinimaCompleted As ObtieneVersionMinimaCompletedEventHandler
        
        Public Event ObtenerAvisoCompleted As ObtenerAvisoCompletedEventHandler
        
        Public Event ObtieneServicio1Completed As ObtieneServicio1CompletedEventHandler
        
        ''' <summary>
        ''' ObtieneServicio1Completed and this event are independent members with separate delegate
        ''' types, so a handler attached to one is never called for the other.
        ''' </summary>
        Public Event ObtieneServicio2Completed As ObtieneServicio2CompletedEventHandler
        
        Public Event GuardarRazonSocialCompleted As GuardarRazonSocialCompletedEventHandler
        
        Public Event PrecioUnitarioCompleted As PrecioUnitarioCompletedEventHandler
        
        Public Event PrecioProductoCompleted As PrecioProductoCompletedEventHandler
        
        Public Event AgregarPagoCompleted As AgregarPagoCompletedEventHandler
        
        Public Event GuardarValesCompleted As GuardarValesCompletedEventHandler
        
        Public Event GuardarValesPreimpresosCompleted As GuardarValesPreimpresosCompletedEventHandler
        
        Public Event ObtenerFoliosAEntregarPreCompleted As ObtenerFoliosAEntregarPreCompletedEventHandler
        
        Public Event ObtenerFoliosADispersarPreCompleted As ObtenerFoliosADispersarPreCompletedEventHandler
        
        Public Event ObtieneValesDisponiblesADispersarCompleted As ObtieneValesDisponiblesADispersarCompletedEventHandler
        
        Public Event ObtenerValesXEstacionCompleted As ObtenerValesXEstacionCompletedEventHandler
        
        Public Event ObtenerBancosCompleted As ObtenerBancosCompletedEventHandler
        
        Public Event ObtieneValesDatosImpCompleted As ObtieneValesDatosImpCompletedEventHandler
        
        Public Event ListaEstacionesCompleted As ListaEstacionesCompletedEventHandler
        
        ''' <summary>
        ''' VB names are case-insensitive, so a new event whose name differs from an existing one
        ''' only by letter case would not compile. This event and ListaEstacionesCompleted stay
        ''' distinct only through the _Desktop suffix.
        ''' </summary>
        Public Event ListaEstaciones_DesktopCompleted As ListaEstaciones_DesktopCompletedEventHandler
        
        Public Event ListaClientesCompleted As ListaClientesCompletedEventHandler
        
        Public Event ListaFacturaCreditosCompleted As ListaFacturaCreditosCompletedEventHandler
        
        Public Event BuscaClientesCompleted As BuscaClientesCompletedEventHandler
        
        Public Event ListaCatalogoCompleted As ListaCatalogoCompletedEventHandler
        
        Public Event ListaCiudadesCompleted As ListaCiudadesCompletedEventHandler
        
        Public Event ListaPaisesCompleted As ListaPaisesCompletedEventHandler
        
        Public Event ListaEstadosCompleted As ListaEstadosCompletedEventHandler
        
        Public Event ListaCiudades2Completed As ListaCiudades2CompletedEventHandler
        
        Public Event ObtenerDatsCiudadCompleted As ObtenerDatsCiudadCompletedEventHandler
        
        Public Event ObtieneDireccionesCompleted As ObtieneDireccionesCompletedEventHandler
        
        Public Event ObtieneCorreosCompleted As ObtieneCorreosCompletedEventHandler
        
        Public Event ObtieneCorreosCBCompleted As ObtieneCorreosCBCompletedEventHandler
        
        Public Event ObtieneClienteCompleted As ObtieneClienteCompletedEventHandler
        
        Public Event ObtieneClienteSIO8Completed As ObtieneClienteSIO8CompletedEventHandler
        
        Public Event ObtieneEmpresaCompleted As ObtieneEmpresaCompletedEventHandler
        
        Public Event EmiteFacturaCompleted As EmiteFacturaCompletedEventHandler
        
        Public Event ObtieneTicketCompleted As ObtieneTicketCompletedEventHandler
        
        Public Event GuardaFacturaCompleted As GuardaFacturaCompletedEventHandler
        
        ''' <summary>
        ''' GuardaFacturaCompleted and this event are separate members with separate delegates, so
        ''' code that needs both notifications must subscribe to each one.
        ''' </summary>
        Public Event GuardaFacturaCreditoCompleted As GuardaFacturaCreditoCompletedEventHandler
        
        Public Event ListaTiposCompleted As ListaTiposCompletedEventHandler
        
        Public Event ObtieneHistorialFacturaCompleted As ObtieneHistorialFacturaCompletedEventHandler
        
        Public Event ObtieneDetalleHistorialFacturaCompleted As ObtieneDetalleHistorialFacturaCompletedEventHandler
        
        Public Event ObtieneHistorialFacturaWEBCompleted As ObtieneHistorialFacturaWEBCompletedEventHandler
        
        Public Event ObtieneDatosFacturaImpCompleted As ObtieneDatosFacturaImpCompletedEventHandler
        
        Public Event ObtieneDatosFacturaImpIUGCompleted As ObtieneDatosFacturaImpIUGCompletedEventHandler
        
        Public Event RegistrarMovimientosCompleted As RegistrarMovimientosCompletedEventHandler
        
        Public Event AltaClienteCompleted As AltaClienteCompletedEventHandler
        
        Public Event AltaSoloClienteCompleted As AltaSoloClienteCompletedEventHandler
        
        Public Event AltaDireccionCompleted As AltaDireccionCompletedEventHandler
        
        Public Event ModificaDireccionCompleted As ModificaDireccionCompletedEventHandler
        
        Public Event AltaCorreoCompleted As AltaCorreoCompletedEventHandler
        
        Public Event ModificaCorreosCompleted As ModificaCorreosCompletedEventHandler
        
        ''' <summary>
        ''' A new event must be declared before End Class and needs a delegate type in its As clause
        ''' to compile. Any existing Handles clause keeps working only while the event names it
        ''' refers to stay unchanged.
        ''' </summary>
        Public Event AltaCorreoIndCompleted As AltaCorreoIndCompletedEventHandler
    End Class
    
End Namespace
