Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    ''' <summary>
    ''' Each delegate in this file is the callback signature for one service operation's completion
    ''' event. The first parameter is typed only as Object, and the second is that operation's own
    ''' args type. The GeneratedCodeAttribute marks these as produced by the System.Web.Services
    ''' proxy tool, so regenerating the web reference rewrites this file and hand edits here are
    ''' lost.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub FacturacionXRemisionV5CompletedEventHandler(ByVal sender As Object, ByVal e As FacturacionXRemisionV5CompletedEventArgs)
    
    ''' <summary>
    ''' The _PistoleoAutoConsumo, _Pistoleo and _galones variants are separate operations from
    ''' FacturacionXRemisionV5. Each has its own args type, so a handler written against one args
    ''' type does not match the others' delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub FacturacionXRemision_PistoleoAutoConsumoCompletedEventHandler(ByVal sender As Object, ByVal e As FacturacionXRemision_PistoleoAutoConsumoCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for this delegate must take FacturacionXRemision_PistoleoCompletedEventArgs, or a
    ''' wider type such as Object, as its second parameter. Through relaxed delegate conversion, a
    ''' method with no parameters at all can also be attached with AddressOf.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub FacturacionXRemision_PistoleoCompletedEventHandler(ByVal sender As Object, ByVal e As FacturacionXRemision_PistoleoCompletedEventArgs)
    
    ''' <summary>
    ''' The delegate is a Sub, so no value flows back to whoever invokes it. Anything a handler
    ''' needs from the _galones completion has to be read from
    ''' FacturacionXRemision_galonesCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub FacturacionXRemision_galonesCompletedEventHandler(ByVal sender As Object, ByVal e As FacturacionXRemision_galonesCompletedEventArgs)
    
    ''' <summary>
    ''' Facturas and FacturasOrdenadasPor have distinct args types. Moving a caller between them
    ''' means changing the handler's second parameter as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub FacturasCompletedEventHandler(ByVal sender As Object, ByVal e As FacturasCompletedEventArgs)
    
    ''' <summary>
    ''' Two delegate types with identical parameter lists still do not convert into each other. A
    ''' FacturasCompletedEventHandler instance cannot be stored in a variable of this type; build a
    ''' new one from the same method with AddressOf instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub FacturasOrdenadasPorCompletedEventHandler(ByVal sender As Object, ByVal e As FacturasOrdenadasPorCompletedEventArgs)
    
    ''' <summary>
    ''' Delegates are multicast. When several handlers are attached, one invocation calls them in
    ''' the order they were added, and an exception from one handler stops the handlers after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GruposCompletedEventHandler(ByVal sender As Object, ByVal e As GruposCompletedEventArgs)
    
    ''' <summary>
    ''' Because sender is typed Object, a handler that needs the raising object has to cast it.
    ''' DirectCast throws InvalidCastException on a mismatch, while TryCast returns Nothing instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaCiudadCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaCiudadCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaClienteAreas and V2 through V9 are nine distinct delegate types over nine distinct
    ''' args types. Switching a caller to another version requires changing its handler's second
    ''' parameter to that version's args type, unless the handler takes a wider type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaClienteAreasCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaClienteAreasCompletedEventArgs)
    
    ''' <summary>
    ''' RemoveHandler detaches a handler only when both the target method and the instance it
    ''' belongs to match. Passing AddressOf the same method on a different object leaves the
    ''' original attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaClienteAreasV2CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaClienteAreasV2CompletedEventArgs)
    
    ''' <summary>
    ''' A lambda such as Sub(s, args) can be attached to this type. The compiler infers args as
    ''' GuardaClienteAreasV3CompletedEventArgs from this signature, so the lambda needs no declared
    ''' parameter types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaClienteAreasV3CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaClienteAreasV3CompletedEventArgs)
    
    ''' <summary>
    ''' To detach a lambda later, keep the GuardaClienteAreasV4CompletedEventHandler instance it was
    ''' converted into. A second, textually identical lambda becomes a new delegate that
    ''' RemoveHandler will not match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaClienteAreasV4CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaClienteAreasV4CompletedEventArgs)
    
    ''' <summary>
    ''' The type sits directly in the wsDallavio namespace and not inside a class. Code elsewhere
    ''' needs an Imports of that namespace or the wsDallavio qualifier to name it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaClienteAreasV5CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaClienteAreasV5CompletedEventArgs)
    
    ''' <summary>
    ''' Combining instances through System.Delegate.Combine returns a plain Delegate. It must be
    ''' cast back with DirectCast to GuardaClienteAreasV6CompletedEventHandler before it can be
    ''' called with this typed signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaClienteAreasV6CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaClienteAreasV6CompletedEventArgs)
    
    ''' <summary>
    ''' Invoking an instance directly runs every attached handler synchronously, on the calling
    ''' thread, with the same sender and args objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaClienteAreasV7CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaClienteAreasV7CompletedEventArgs)
    
    ''' <summary>
    ''' An exception thrown inside a handler of this type is not caught by the delegate. It
    ''' propagates to whatever code invoked the delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaClienteAreasV8CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaClienteAreasV8CompletedEventArgs)
    
    ''' <summary>
    ''' Option Strict Off at the top of this file governs only this file. Handlers written in other
    ''' files follow their own setting, so late-bound calls on the Object sender compile there only
    ''' where strict checking is also off.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaClienteAreasV9CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaClienteAreasV9CompletedEventArgs)
    
    ''' <summary>
    ''' In this family the version suffix follows an underscore (GuardaCliente_V2), unlike
    ''' GuardaClienteAreasV2. The underscore is part of the identifier, so both spellings must be
    ''' kept exactly as declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaClienteCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaClienteCompletedEventArgs)
    
    ''' <summary>
    ''' The Handles clause can bind a handler only to an object held in a WithEvents field. For any
    ''' other object, AddHandler with AddressOf attaches a method of this delegate's shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaCliente_V2CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaCliente_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Attaching the same method twice adds two entries, so it runs twice per invocation. One
    ''' RemoveHandler removes only the last matching entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaCliente_V3CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaCliente_V3CompletedEventArgs)
    
    ''' <summary>
    ''' GetInvocationList on an instance returns each attached handler separately. A caller can then
    ''' invoke them one by one and catch failures per handler instead of stopping at the first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaCliente_V4CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaCliente_V4CompletedEventArgs)
    
    ''' <summary>
    ''' GuardaCondicionKM and GuardaCondicionProf are unrelated types despite the shared
    ''' GuardaCondicion start. A handler for one is rejected by the other unless it declares e As
    ''' Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaCondicionKMCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaCondicionKMCompletedEventArgs)
    
    ''' <summary>
    ''' The parameter names sender and e bind nothing in handlers. A method attached here may name
    ''' its parameters freely, as long as their types are compatible.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaCondicionProfCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaCondicionProfCompletedEventArgs)
    
    ''' <summary>
    ''' A delegate does not choose a thread. Handlers run on whichever thread invokes the instance,
    ''' so a handler that touches thread-bound objects must check that itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaDescargaFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaDescargaFacturaCompletedEventArgs)
    
    ''' <summary>
    ''' Invoking a variable of this type that holds Nothing throws NullReferenceException.
    ''' RaiseEvent on an event with no handlers does nothing, but a direct call on the field does
    ''' not get that check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaDesechoLlantaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaDesechoLlantaCompletedEventArgs)
    
    ''' <summary>
    ''' Both parameters are ByVal. A handler that assigns a new object to e replaces only its own
    ''' reference, while changes to members of the args object are seen by handlers that run after
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaDesmontaLlantaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaDesmontaLlantaCompletedEventArgs)
    
    ''' <summary>
    ''' A handler declared with both parameters As Object widens to this delegate and to every other
    ''' delegate in this file. One method can therefore serve several completions, at the cost of
    ''' casting e itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaDireccionEntregaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaDireccionEntregaCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaDireccionEntrega and GuardaDireccionEntrega_V2 have separate args types. A handler for
    ''' one does not match the other's delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaDireccionEntrega_V2CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaDireccionEntrega_V2CompletedEventArgs)
    
    ''' <summary>
    ''' Delegate instances are immutable. AddHandler and RemoveHandler produce a new combined
    ''' instance, so a copy taken before a change still calls the old set of handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaDisposicionEfectivoCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaDisposicionEfectivoCompletedEventArgs)
    
    ''' <summary>
    ''' Copy the delegate into a local before checking it for Nothing and invoking it. Otherwise
    ''' another thread removing the last handler between the check and the call leaves Nothing to
    ''' invoke.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaEstadoCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaEstadoCompletedEventArgs)
    
    ''' <summary>
    ''' The Target and Method properties of an instance show which object and method it will call.
    ''' This helps trace what is attached when behavior is unexpected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaGrupoCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaGrupoCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaKMSPEMEXCompletedEventHandler and KMSPEMEXCompletedEventHandler are separate types
    ''' with separate args types. The Guarda prefix is the only difference in name, but handlers are
    ''' not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaKMSPEMEXCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaKMSPEMEXCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaLecturaGarza, GuardaLecturaInventario, GuardaLecturaKM and GuardaLecturaKMUnidad share
    ''' only the System.MulticastDelegate base. They have no common type a handler could target
    ''' other than Object parameters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaLecturaGarzaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaLecturaGarzaCompletedEventArgs)
    
    ''' <summary>
    ''' This type is unrelated to Lecturas_InventarioCompletedEventHandler, though both names
    ''' contain Lectura and Inventario. Their args types do not convert into each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaLecturaInventarioCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaLecturaInventarioCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaLecturaKM and GuardaLecturaKMUnidad differ only by the Unidad suffix. The compiler
    ''' rejects a mix-up only because the handler's second parameter names the other args type; a
    ''' handler taking e As Object is accepted by both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaLecturaKMCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaLecturaKMCompletedEventArgs)
    
    ''' <summary>
    ''' This delegate pairs only with GuardaLecturaKMUnidadCompletedEventArgs. Code moved from a
    ''' GuardaLecturaKM handler needs its second parameter type changed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaLecturaKMUnidadCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaLecturaKMUnidadCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaLlantaAsignada, GuardaLlanta and LlantasAsignadasXUnidad are three separate delegate
    ''' types with their own args types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaLlantaAsignadaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaLlantaAsignadaCompletedEventArgs)
    
    ''' <summary>
    ''' A handler of GuardaLlantaCompletedEventHandler cannot be assigned to a
    ''' GuardaLlantaAsignadaCompletedEventHandler variable. The types are distinct even though one
    ''' name starts the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaLlantaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaLlantaCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaMantenimiento and Mantenimientos are separate types. Singular against plural here is a
    ''' different identifier, not an alias.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaMantenimientoCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaMantenimientoCompletedEventArgs)
    
    ''' <summary>
    ''' This type is distinct from MarcasLlantasCompletedEventHandler declared later, despite the
    ''' shared Marca and Llanta parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaMarcaLlantaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaMarcaLlantaCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaMedidaLlanta is unrelated to both Medidas and MedidasLlantas. Each of the three has
    ''' its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaMedidaLlantaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaMedidaLlantaCompletedEventArgs)
    
    ''' <summary>
    ''' This type is distinct from ModelosLlantasCompletedEventHandler. Handlers must declare the
    ''' matching args type of whichever one they serve.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaModeloLlantaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaModeloLlantaCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaOperador and Operadores each need their own handler signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaOperadorCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaOperadorCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaPedido, ListaPedidos and Pedidos_Programados are three unrelated delegate types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaPedidoCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaPedidoCompletedEventArgs)
    
    ''' <summary>
    ''' This type is unrelated to Permisos_Periodo_CobranzaCompletedEventHandler, despite the shared
    ''' Permiso and Cobranza parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaPermisoCobranzaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaPermisoCobranzaCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaPersonal and PersonalMantenimtieno are separate types with separate args types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaPersonalCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaPersonalCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaPistoleo and GuardaPistoleo_AutConsumo are separate delegate types. Note the spelling
    ''' AutConsumo here against AutoConsumo in FacturacionXRemision_PistoleoAutoConsumo; each name
    ''' must be used as written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaPistoleoCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaPistoleoCompletedEventArgs)
    
    ''' <summary>
    ''' As with every delegate here, a handler attached to this type runs once per invocation for
    ''' each time it was added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaPistoleo_AutConsumoCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaPistoleo_AutConsumoCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaPozo and Pozos are distinct delegate types. A handler for one does not compile against
    ''' the other's args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaPozoCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaPozoCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaProducto, V2 and V3 each carry a different args type. Changing which one a caller uses
    ''' means changing the handler signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaProductoCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaProductoCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaProductoV2 puts its version digit directly after the name with a V and no underscore,
    ''' the same form as GuardaClienteAreasV2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaProductoV2CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaProductoV2CompletedEventArgs)
    
    ''' <summary>
    ''' V3 has its own args type, GuardaProductoV3CompletedEventArgs. Moving a caller here from V2
    ''' requires the handler's second parameter to change as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaProductoV3CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaProductoV3CompletedEventArgs)
    
    ''' <summary>
    ''' GuardaProveedor and Proveedores are separate delegate types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaProveedorCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaProveedorCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaRelleno is unrelated to Rellenos and Rellenos_anterior. Each takes its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaRellenoCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaRellenoCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaResumen and Resumen are two different delegate types. The Guarda prefix is part of the
    ''' identifier, not a modifier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaResumenCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaResumenCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaSalidaCombustible and its _V suffixed variants are each a separate delegate over a
    ''' separate args type. A handler matches only the variant whose args type it declares, or a
    ''' wider type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaSalidaCombustibleCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaSalidaCombustibleCompletedEventArgs)
    
    ''' <summary>
    ''' _V2 takes GuardaSalidaCombustible_V2CompletedEventArgs. Passing a base
    ''' GuardaSalidaCombustible args object where this type is invoked does not compile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaSalidaCombustible_V2CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaSalidaCombustible_V2CompletedEventArgs)
    
    ''' <summary>
    ''' An instance of this type can be stored in a variable typed System.Delegate or
    ''' System.MulticastDelegate. Invoking it from there needs DynamicInvoke or a cast back to this
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaSalidaCombustible_V3CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaSalidaCombustible_V3CompletedEventArgs)
    
    ''' <summary>
    ''' DynamicInvoke on an instance checks argument types only at run time. Passing an args object
    ''' of another variant fails then rather than at compile time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaSalidaCombustible_V4CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaSalidaCombustible_V4CompletedEventArgs)
    
    ''' <summary>
    ''' Each _V variant must be attached with a handler whose second parameter is that variant's own
    ''' args type or Object. Widening to another variant's args type is not allowed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaSalidaCombustible_V5CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaSalidaCombustible_V5CompletedEventArgs)
    
    ''' <summary>
    ''' Equality between two instances of this type compares their invocation lists. Two separately
    ''' created delegates for the same method on the same object are equal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaSalidaCombustible_V6CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaSalidaCombustible_V6CompletedEventArgs)
    
    ''' <summary>
    ''' _V8 is its own type with its own args type, unrelated to _V6 or _V9 apart from the shared
    ''' name root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaSalidaCombustible_V8CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaSalidaCombustible_V8CompletedEventArgs)
    
    ''' <summary>
    ''' _V9 is the last variant in this family here. Its handlers declare
    ''' GuardaSalidaCombustible_V9CompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaSalidaCombustible_V9CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaSalidaCombustible_V9CompletedEventArgs)
    
    ''' <summary>
    ''' The digit directly after the name (GuardaTipoVehiculo2, GuardaVehiculo2 to 4) is part of the
    ''' type name with no V, unlike the other versioned families in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaTipoVehiculo2CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaTipoVehiculo2CompletedEventArgs)
    
    ''' <summary>
    ''' GuardaTipoVehiculo is declared after GuardaTipoVehiculo2. Declaration order in a namespace
    ''' does not affect name lookup, so either type can be used from anywhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaTipoVehiculoCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaTipoVehiculoCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaTransaccionesITLOG, ITLOG and Ultima_Transaccion_ITLOG_Dallavio are three unrelated
    ''' delegate types despite the shared ITLOG part. Each needs its own matching handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaTransaccionesITLOGCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaTransaccionesITLOGCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaUsuario and Usuarios are separate delegate types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaUsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaVehiculo2 has its own args type, GuardaVehiculo2CompletedEventArgs, and does not
    ''' accept handlers written for the undigited GuardaVehiculo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaVehiculo2CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaVehiculo2CompletedEventArgs)
    
    ''' <summary>
    ''' GuardaVehiculo3 is a separate type from both 2 and 4. Each variant's handler must name that
    ''' variant's args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaVehiculo3CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaVehiculo3CompletedEventArgs)
    
    ''' <summary>
    ''' GuardaVehiculo4CompletedEventHandler takes GuardaVehiculo4CompletedEventArgs. It does not
    ''' convert to or from the other GuardaVehiculo variants.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaVehiculo4CompletedEventHandler(ByVal sender As Object, ByVal e As GuardaVehiculo4CompletedEventArgs)
    
    ''' <summary>
    ''' The undigited GuardaVehiculo is declared after its numbered variants. This order has no
    ''' effect on how any of them resolve.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaVehiculoCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaVehiculoCompletedEventArgs)
    
    ''' <summary>
    ''' ITLOGCompletedEventHandler shares none of its signature with GuardaTransaccionesITLOG apart
    ''' from the Object sender.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ITLOGCompletedEventHandler(ByVal sender As Object, ByVal e As ITLOGCompletedEventArgs)
    
    ''' <summary>
    ''' KMSPEMEX takes KMSPEMEXCompletedEventArgs. A handler written for GuardaKMSPEMEX does not fit
    ''' here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub KMSPEMEXCompletedEventHandler(ByVal sender As Object, ByVal e As KMSPEMEXCompletedEventArgs)
    
    ''' <summary>
    ''' Lecturas, Lecturas_Inventario, Lecturas_anterior and Lecturas_movimientos are four distinct
    ''' types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub LecturasCompletedEventHandler(ByVal sender As Object, ByVal e As LecturasCompletedEventArgs)
    
    ''' <summary>
    ''' Lecturas_Inventario has a capital I, while Lecturas_anterior and Lecturas_movimientos use
    ''' lower case. Because VB ignores case, only the letters distinguish these names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Lecturas_InventarioCompletedEventHandler(ByVal sender As Object, ByVal e As Lecturas_InventarioCompletedEventArgs)
    
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so a new type that differs from
    ''' Lecturas_anterior only in letter case would clash with it. The same holds for every name
    ''' here, including Salidas_consignacion and TURNOS_ENTREGA_WEB.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Lecturas_anteriorCompletedEventHandler(ByVal sender As Object, ByVal e As Lecturas_anteriorCompletedEventArgs)
    
    ''' <summary>
    ''' Lecturas_movimientos is distinct from Lecturas and Lecturas_anterior and has its own args
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Lecturas_movimientosCompletedEventHandler(ByVal sender As Object, ByVal e As Lecturas_movimientosCompletedEventArgs)
    
    ''' <summary>
    ''' LetraFolio has no other variant in this file. Its handlers take
    ''' LetraFolioCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub LetraFolioCompletedEventHandler(ByVal sender As Object, ByVal e As LetraFolioCompletedEventArgs)
    
    ''' <summary>
    ''' ListaPedidos starts like ListadoFacturas but is unrelated to it. The two have different args
    ''' types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListaPedidosCompletedEventHandler(ByVal sender As Object, ByVal e As ListaPedidosCompletedEventArgs)
    
    ''' <summary>
    ''' ListadoFacturas has five separate handler types: the base, _V2, _WEB, _PEMEX and _PEMEX_V2.
    ''' _PEMEX_V2 is its own type and not a variant of _V2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListadoFacturasCompletedEventHandler(ByVal sender As Object, ByVal e As ListadoFacturasCompletedEventArgs)
    
    ''' <summary>
    ''' ListadoFacturas_PEMEX is not convertible to the base ListadoFacturas delegate, even though
    ''' its parameter list has the same shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListadoFacturas_PEMEXCompletedEventHandler(ByVal sender As Object, ByVal e As ListadoFacturas_PEMEXCompletedEventArgs)
    
    ''' <summary>
    ''' A method written for ListadoFacturas_PEMEX must change its second parameter before it can be
    ''' attached here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListadoFacturas_PEMEX_V2CompletedEventHandler(ByVal sender As Object, ByVal e As ListadoFacturas_PEMEX_V2CompletedEventArgs)
    
    ''' <summary>
    ''' ListadoFacturas_V2 takes its own args type, so base ListadoFacturas handlers do not fit it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListadoFacturas_V2CompletedEventHandler(ByVal sender As Object, ByVal e As ListadoFacturas_V2CompletedEventArgs)
    
    ''' <summary>
    ''' ListadoFacturas_WEB is unrelated to Productos_WEB and Productos_WEB_ALL; the shared _WEB
    ''' suffix links nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListadoFacturas_WEBCompletedEventHandler(ByVal sender As Object, ByVal e As ListadoFacturas_WEBCompletedEventArgs)
    
    ''' <summary>
    ''' The capital X in LlantasAsignadasXUnidad is part of the identifier. The lowercase _x_ in
    ''' Notas_x_remision is the same character to VB, which ignores case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub LlantasAsignadasXUnidadCompletedEventHandler(ByVal sender As Object, ByVal e As LlantasAsignadasXUnidadCompletedEventArgs)
    
    ''' <summary>
    ''' Llantas and LlantasAsignadasXUnidad are separate delegate types with separate args types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub LlantasCompletedEventHandler(ByVal sender As Object, ByVal e As LlantasCompletedEventArgs)
    
    ''' <summary>
    ''' Mantenimientos handlers take MantenimientosCompletedEventArgs and do not fit
    ''' GuardaMantenimiento.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub MantenimientosCompletedEventHandler(ByVal sender As Object, ByVal e As MantenimientosCompletedEventArgs)
    
    ''' <summary>
    ''' MarcasLlantas is plural in both parts, unlike GuardaMarcaLlanta. The two names are different
    ''' identifiers and different types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub MarcasLlantasCompletedEventHandler(ByVal sender As Object, ByVal e As MarcasLlantasCompletedEventArgs)
    
    ''' <summary>
    ''' Medidas and MedidasLlantas are two delegate types. A handler for one is rejected by the
    ''' other unless it takes e As Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub MedidasCompletedEventHandler(ByVal sender As Object, ByVal e As MedidasCompletedEventArgs)
    
    ''' <summary>
    ''' MedidasLlantas takes MedidasLlantasCompletedEventArgs. It is distinct from
    ''' GuardaMedidaLlanta as well as Medidas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub MedidasLlantasCompletedEventHandler(ByVal sender As Object, ByVal e As MedidasLlantasCompletedEventArgs)
    
    ''' <summary>
    ''' Menu, Menu_Permisos, ObtenerMenu and ObtenerSubMenu are four unrelated delegate types. Their
    ''' args types are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub MenuCompletedEventHandler(ByVal sender As Object, ByVal e As MenuCompletedEventArgs)
    
    ''' <summary>
    ''' Menu_Permisos takes its own args type. The underscore is part of the name and must be kept
    ''' when referencing it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Menu_PermisosCompletedEventHandler(ByVal sender As Object, ByVal e As Menu_PermisosCompletedEventArgs)
    
    ''' <summary>
    ''' ModelosLlantas handlers take ModelosLlantasCompletedEventArgs and do not fit
    ''' GuardaModeloLlanta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ModelosLlantasCompletedEventHandler(ByVal sender As Object, ByVal e As ModelosLlantasCompletedEventArgs)
    
    ''' <summary>
    ''' Modifica_Remision is the only delegate in this file with the Modifica prefix. Its handlers
    ''' take Modifica_RemisionCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Modifica_RemisionCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_RemisionCompletedEventArgs)
    
    ''' <summary>
    ''' Notas_x_remision and Notas_x_tanque differ only after the second underscore. They are
    ''' separate types with separate args types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Notas_x_remisionCompletedEventHandler(ByVal sender As Object, ByVal e As Notas_x_remisionCompletedEventArgs)
    
    ''' <summary>
    ''' Notas_x_tanque handlers cannot be attached to Notas_x_remision, and the reverse holds as
    ''' well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Notas_x_tanqueCompletedEventHandler(ByVal sender As Object, ByVal e As Notas_x_tanqueCompletedEventArgs)
    
    ''' <summary>
    ''' ObtenerMenu is unrelated to Menu despite containing it. Each takes its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerMenuCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerMenuCompletedEventArgs)
    
    ''' <summary>
    ''' ObtenerSubMenu is a separate type from ObtenerMenu, not a subtype of it. Delegate types in
    ''' VB cannot inherit from one another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerSubMenuCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerSubMenuCompletedEventArgs)
    
    ''' <summary>
    ''' ObtenerZonas handlers take ObtenerZonasCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerZonasCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerZonasCompletedEventArgs)
    
    ''' <summary>
    ''' Operadores takes OperadoresCompletedEventArgs and does not accept handlers written for
    ''' GuardaOperador.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub OperadoresCompletedEventHandler(ByVal sender As Object, ByVal e As OperadoresCompletedEventArgs)
    
    ''' <summary>
    ''' Pedidos_Programados is separate from ListaPedidos and GuardaPedido.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Pedidos_ProgramadosCompletedEventHandler(ByVal sender As Object, ByVal e As Pedidos_ProgramadosCompletedEventArgs)
    
    ''' <summary>
    ''' Permisos_Periodo_Cobranza has two underscores in its name. Both belong to the identifier and
    ''' must appear in every reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Permisos_Periodo_CobranzaCompletedEventHandler(ByVal sender As Object, ByVal e As Permisos_Periodo_CobranzaCompletedEventArgs)
    
    ''' <summary>
    ''' The spelling PersonalMantenimtieno is part of the identifier and differs from
    ''' Mantenimientos. References must use it exactly as declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub PersonalMantenimtienoCompletedEventHandler(ByVal sender As Object, ByVal e As PersonalMantenimtienoCompletedEventArgs)
    
    ''' <summary>
    ''' Posiciones handlers take PosicionesCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub PosicionesCompletedEventHandler(ByVal sender As Object, ByVal e As PosicionesCompletedEventArgs)
    
    ''' <summary>
    ''' Pozos is distinct from GuardaPozo; plural and singular are different identifiers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub PozosCompletedEventHandler(ByVal sender As Object, ByVal e As PozosCompletedEventArgs)
    
    ''' <summary>
    ''' Productos is the base name for Productos_WEB and Productos_WEB_ALL. It shares no type
    ''' relation with them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ProductosCompletedEventHandler(ByVal sender As Object, ByVal e As ProductosCompletedEventArgs)
    
    ''' <summary>
    ''' Productos, Productos_WEB and Productos_WEB_ALL each have their own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Productos_WEBCompletedEventHandler(ByVal sender As Object, ByVal e As Productos_WEBCompletedEventArgs)
    
    ''' <summary>
    ''' Productos_WEB_ALL extends the name Productos_WEB only textually. Handlers for the two are
    ''' not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Productos_WEB_ALLCompletedEventHandler(ByVal sender As Object, ByVal e As Productos_WEB_ALLCompletedEventArgs)
    
    ''' <summary>
    ''' Proveedores is a separate type from GuardaProveedor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ProveedoresCompletedEventHandler(ByVal sender As Object, ByVal e As ProveedoresCompletedEventArgs)
    
    ''' <summary>
    ''' Reenvio_Factura_Dallavio is unrelated to Facturas and the ListadoFacturas family. It takes
    ''' its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Reenvio_Factura_DallavioCompletedEventHandler(ByVal sender As Object, ByVal e As Reenvio_Factura_DallavioCompletedEventArgs)
    
    ''' <summary>
    ''' Rellenos and Rellenos_anterior are separate types, in the same pattern as Lecturas and
    ''' Lecturas_anterior.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub RellenosCompletedEventHandler(ByVal sender As Object, ByVal e As RellenosCompletedEventArgs)
    
    ''' <summary>
    ''' Rellenos_anterior takes Rellenos_anteriorCompletedEventArgs. Base Rellenos handlers do not
    ''' fit it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Rellenos_anteriorCompletedEventHandler(ByVal sender As Object, ByVal e As Rellenos_anteriorCompletedEventArgs)
    
    ''' <summary>
    ''' ReporteAutconsumos uses the singular Reporte, unlike the Reportes family below. The
    ''' difference of one letter makes it a separate identifier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ReporteAutconsumosCompletedEventHandler(ByVal sender As Object, ByVal e As ReporteAutconsumosCompletedEventArgs)
    
    ''' <summary>
    ''' Reporte_ListadoCobranza and Reporte_ListadoCobranzaMes are two separate types. The Mes
    ''' suffix is part of the name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Reporte_ListadoCobranzaCompletedEventHandler(ByVal sender As Object, ByVal e As Reporte_ListadoCobranzaCompletedEventArgs)
    
    ''' <summary>
    ''' Reporte_ListadoCobranzaMes handlers take Reporte_ListadoCobranzaMesCompletedEventArgs, not
    ''' the args type of Reporte_ListadoCobranza.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Reporte_ListadoCobranzaMesCompletedEventHandler(ByVal sender As Object, ByVal e As Reporte_ListadoCobranzaMesCompletedEventArgs)
    
    ''' <summary>
    ''' ReportesCombustibles, ReportesGraficos, ReportesIEPS, ReportesIVACobrado and ReportesLlantas
    ''' are five unrelated delegate types, each with its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ReportesCombustiblesCompletedEventHandler(ByVal sender As Object, ByVal e As ReportesCombustiblesCompletedEventArgs)
    
    ''' <summary>
    ''' ReportesGraficos handlers take ReportesGraficosCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ReportesGraficosCompletedEventHandler(ByVal sender As Object, ByVal e As ReportesGraficosCompletedEventArgs)
    
    ''' <summary>
    ''' ReportesIEPS takes ReportesIEPSCompletedEventArgs. Handlers from the other Reportes types do
    ''' not fit it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ReportesIEPSCompletedEventHandler(ByVal sender As Object, ByVal e As ReportesIEPSCompletedEventArgs)
    
    ''' <summary>
    ''' ReportesIVACobrado is a separate type from ReportesIEPS.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ReportesIVACobradoCompletedEventHandler(ByVal sender As Object, ByVal e As ReportesIVACobradoCompletedEventArgs)
    
    ''' <summary>
    ''' ReportesLlantas is unrelated to Llantas and GuardaLlanta despite the shared word.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ReportesLlantasCompletedEventHandler(ByVal sender As Object, ByVal e As ReportesLlantasCompletedEventArgs)
    
    ''' <summary>
    ''' Resumen is distinct from GuardaResumen and takes ResumenCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ResumenCompletedEventHandler(ByVal sender As Object, ByVal e As ResumenCompletedEventArgs)
    
    ''' <summary>
    ''' SIICS handlers take SIICSCompletedEventArgs. The all-capital name is matched
    ''' case-insensitively by VB.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub SIICSCompletedEventHandler(ByVal sender As Object, ByVal e As SIICSCompletedEventArgs)
    
    ''' <summary>
    ''' SaldosCteDeptoArea handlers take SaldosCteDeptoAreaCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub SaldosCteDeptoAreaCompletedEventHandler(ByVal sender As Object, ByVal e As SaldosCteDeptoAreaCompletedEventArgs)
    
    ''' <summary>
    ''' Salidas, Salidas_Pistoleos, Salidas_Reporte and Salidas_consignacion are distinct delegate
    ''' types, each over its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub SalidasCompletedEventHandler(ByVal sender As Object, ByVal e As SalidasCompletedEventArgs)
    
    ''' <summary>
    ''' Salidas_Pistoleos is unrelated to GuardaPistoleo and the FacturacionXRemision_Pistoleo
    ''' types, despite the shared word.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Salidas_PistoleosCompletedEventHandler(ByVal sender As Object, ByVal e As Salidas_PistoleosCompletedEventArgs)
    
    ''' <summary>
    ''' Salidas_Reporte is distinct from the Reporte and Reportes delegates as well as from base
    ''' Salidas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Salidas_ReporteCompletedEventHandler(ByVal sender As Object, ByVal e As Salidas_ReporteCompletedEventArgs)
    
    ''' <summary>
    ''' Salidas_consignacion takes Salidas_consignacionCompletedEventArgs. Base Salidas handlers do
    ''' not fit it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Salidas_consignacionCompletedEventHandler(ByVal sender As Object, ByVal e As Salidas_consignacionCompletedEventArgs)
    
    ''' <summary>
    ''' TADS handlers take TADSCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub TADSCompletedEventHandler(ByVal sender As Object, ByVal e As TADSCompletedEventArgs)
    
    ''' <summary>
    ''' TURNOS_ENTREGA_WEB is unrelated to GuardaDireccionEntrega despite the shared Entrega. It
    ''' takes its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub TURNOS_ENTREGA_WEBCompletedEventHandler(ByVal sender As Object, ByVal e As TURNOS_ENTREGA_WEBCompletedEventArgs)
    
    ''' <summary>
    ''' Tanques and its _Foraneos, _Inventario and _Nivel variants are four separate types. A
    ''' handler written for one does not match the others' delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub TanquesCompletedEventHandler(ByVal sender As Object, ByVal e As TanquesCompletedEventArgs)
    
    ''' <summary>
    ''' Tanques_Foraneos handlers take Tanques_ForaneosCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Tanques_ForaneosCompletedEventHandler(ByVal sender As Object, ByVal e As Tanques_ForaneosCompletedEventArgs)
    
    ''' <summary>
    ''' Tanques_Inventario is unrelated to Lecturas_Inventario and GuardaLecturaInventario.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Tanques_InventarioCompletedEventHandler(ByVal sender As Object, ByVal e As Tanques_InventarioCompletedEventArgs)
    
    ''' <summary>
    ''' Tanques_Nivel takes Tanques_NivelCompletedEventArgs. Base Tanques handlers do not fit it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Tanques_NivelCompletedEventHandler(ByVal sender As Object, ByVal e As Tanques_NivelCompletedEventArgs)
    
    ''' <summary>
    ''' TiposClientes, TiposFacturas, TiposPagos and TiposRemisiones are four unrelated delegate
    ''' types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub TiposClientesCompletedEventHandler(ByVal sender As Object, ByVal e As TiposClientesCompletedEventArgs)
    
    ''' <summary>
    ''' TiposFacturas is separate from Facturas and the ListadoFacturas family.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub TiposFacturasCompletedEventHandler(ByVal sender As Object, ByVal e As TiposFacturasCompletedEventArgs)
    
    ''' <summary>
    ''' TiposPagos handlers take TiposPagosCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub TiposPagosCompletedEventHandler(ByVal sender As Object, ByVal e As TiposPagosCompletedEventArgs)
    
    ''' <summary>
    ''' TiposRemisiones is unrelated to Modifica_Remision and Notas_x_remision.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub TiposRemisionesCompletedEventHandler(ByVal sender As Object, ByVal e As TiposRemisionesCompletedEventArgs)
    
    ''' <summary>
    ''' Ultima_Transaccion_ITLOG_Dallavio takes its own args type, distinct from ITLOG and
    ''' GuardaTransaccionesITLOG.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Ultima_Transaccion_ITLOG_DallavioCompletedEventHandler(ByVal sender As Object, ByVal e As Ultima_Transaccion_ITLOG_DallavioCompletedEventArgs)
    
    ''' <summary>
    ''' Usuarios is distinct from GuardaUsuario. Like every delegate here, it accepts a handler with
    ''' both parameters As Object through widening.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub UsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As UsuariosCompletedEventArgs)
    
End Namespace
