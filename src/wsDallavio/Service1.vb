Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each field below holds the completion callback for one remote operation. As a reference
        ''' field it starts as Nothing until something stores a delegate in it. A SendOrPostCallback
        ''' takes a single Object state argument and is meant to run through a
        ''' SynchronizationContext. Under Windows Forms that context posts it onto the thread that
        ''' owns the message loop, so a handler reached this way may touch controls directly. The
        ''' fields are instance members, not Shared, so each Service1 object keeps its own
        ''' callbacks. Handlers attached to one proxy's Completed events are never raised by another
        ''' proxy. The class carries DebuggerStepThrough, so the debugger steps over its members;
        ''' break inside the event handlers instead.
        ''' </summary>
        Private ObtenerMenuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The events further down follow this same field order, so the ObtenerSubMenuCompleted
        ''' event sits right after ObtenerMenuCompleted, as this field follows
        ''' ObtenerMenuOperationCompleted.
        ''' </summary>
        Private ObtenerSubMenuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its matching event, ObtenerZonasCompleted, is declared with the handler type
        ''' ObtenerZonasCompletedEventHandler.
        ''' </summary>
        Private ObtenerZonasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The name begins with a lowercase rpt prefix. Visual Basic ignores case in identifiers,
        ''' so a new field spelled RptIVAxRepercutirOperationCompleted would clash with this one
        ''' instead of adding a second field.
        ''' </summary>
        Private rptIVAxRepercutirOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs by name with rptNotasCreditoCompleted. Its lowercase prefix also ignores case, so
        ''' renaming it to RptNotasCredito would not count as a new identifier.
        ''' </summary>
        Private rptNotasCreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its matching event, rptRetencionesCompleted, uses the handler type
        ''' rptRetencionesCompletedEventHandler, which repeats the prefix exactly.
        ''' </summary>
        Private rptRetencionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural CondicionesKM is a separate field from the singular
        ''' GuardaCondicionKMOperationCompleted declared later, so a change to one leaves the other
        ''' alone.
        ''' </summary>
        Private CondicionesKMOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches CondicionesProfCompleted. Keep it distinct from
        ''' GuardaCondicionProfOperationCompleted, which belongs to another operation.
        ''' </summary>
        Private CondicionesProfOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Declared apart from the MedidasOperationCompleted and
        ''' GuardaMedidaLlantaOperationCompleted fields further down. The three names refer to three
        ''' separate callbacks.
        ''' </summary>
        Private MedidasLlantasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural ModelosLlantas has its own field, separate from the singular
        ''' GuardaModeloLlantaOperationCompleted declared later in the list.
        ''' </summary>
        Private ModelosLlantasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with the TiposRemisionesCompleted event. EstatusRemisionesOperationCompleted near
        ''' the end of the list is a different field.
        ''' </summary>
        Private TiposRemisionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' First of a Tanques-prefixed group. The _Inventario, _Nivel and _Foraneos fields that
        ''' follow are separate operations, not versions of this one.
        ''' </summary>
        Private TanquesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Distinct from Lecturas_InventarioOperationCompleted and
        ''' GuardaLecturaInventarioOperationCompleted further down, even though the suffix is
        ''' shared.
        ''' </summary>
        Private Tanques_InventarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs by name with the Tanques_NivelCompleted event and its handler type
        ''' Tanques_NivelCompletedEventHandler.
        ''' </summary>
        Private Tanques_NivelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches the Tanques_ForaneosCompleted event, declared at the same position in the event
        ''' list.
        ''' </summary>
        Private Tanques_ForaneosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Singular Vehiculo is a different identifier from the plural VehiculosOperationCompleted
        ''' and from Vehiculos_WEBOperationCompleted, both declared later.
        ''' </summary>
        Private VehiculoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' First of a Salidas-prefixed group. The fuel-dispatch GuardaSalidaCombustible fields
        ''' further down are a separate family.
        ''' </summary>
        Private SalidasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Salidas_ReporteCompleted, whose handler type is
        ''' Salidas_ReporteCompletedEventHandler.
        ''' </summary>
        Private Salidas_ReporteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The suffix is lowercase consignacion. Because Visual Basic identifiers ignore case, a
        ''' Salidas_Consignacion field added beside it would not compile as a second member.
        ''' </summary>
        Private Salidas_consignacionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Keep it distinct from the Salidas_Pistoleos-like names elsewhere, such as
        ''' GuardaPistoleoOperationCompleted and FacturacionXRemision_PistoleoOperationCompleted,
        ''' which are separate fields.
        ''' </summary>
        Private Salidas_PistoleosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural Autoconsumos differs from AutoconsumosClienteOperationCompleted and from the
        ''' differently spelled ReporteAutconsumosOperationCompleted, so a text search for one name
        ''' will not find all three.
        ''' </summary>
        Private AutoconsumosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches the ComprasPemexCompleted event. Here Pemex is mixed case, while GuardaKMSPEMEX
        ''' and ListadoFacturas_PEMEX are uppercase; the spellings are kept as declared.
        ''' </summary>
        Private ComprasPemexOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with VentasXLitroCompleted, declared with handler type
        ''' VentasXLitroCompletedEventHandler.
        ''' </summary>
        Private VentasXLitroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The _V2 variant is declared before the base VentasXProduct field two entries later. Each
        ''' one is found by name, so the order causes no mix-up.
        ''' </summary>
        Private VentasXProducto_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The qry_ prefix is part of the identifier, and its event qry_Rpt_VentasCompleted keeps
        ''' the same prefix and underscores.
        ''' </summary>
        Private qry_Rpt_VentasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Base VentasXProduct field. It is separate from VentasXProducto_V2OperationCompleted,
        ''' declared two fields earlier.
        ''' </summary>
        Private VentasXProductoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Consulta_RemisionCompleted. Modifica_Remision, Desmarca_Remision and
        ''' Verifica_remision further down are separate fields.
        ''' </summary>
        Private Consulta_RemisionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Consulta_Remision_ITLOGCompleted. It is not the same field as
        ''' ITLOGOperationCompleted or the other ITLOG-suffixed callbacks below.
        ''' </summary>
        Private Consulta_Remision_ITLOGOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ListadoFacturas and its _V2, _WEB, _PEMEX and _PEMEX_V2 variants are separate
        ''' operations. Each has its own field and its own Completed event, so one variant's
        ''' completion state is never stored in another's field.
        ''' </summary>
        Private ListadoFacturasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Here the version suffix has an underscore, _V2. An underscore counts as a character in a
        ''' Visual Basic identifier, so ListadoFacturasV2 would be a different name.
        ''' </summary>
        Private ListadoFacturas_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with the ListadoFacturas_WEBCompleted event. Other _WEB fields, such as
        ''' Vehiculos_WEB and Productos_WEB, belong to unrelated operations.
        ''' </summary>
        Private ListadoFacturas_WEBOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PEMEX is uppercase here. Case does not matter to Visual Basic, but the matching event
        ''' and handler type repeat the name as written.
        ''' </summary>
        Private ListadoFacturas_PEMEXOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Combines both suffixes, _PEMEX and _V2. It is a separate identifier from
        ''' ListadoFacturas_V2OperationCompleted, declared three fields earlier.
        ''' </summary>
        Private ListadoFacturas_PEMEX_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaTipoVehiculoCompleted. The TiposClientes and TiposPagos fields below are
        ''' unrelated operations that share a prefix.
        ''' </summary>
        Private GuardaTipoVehiculoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The version mark is a bare trailing 2, with no V or underscore, as in GuardaVehiculo2.
        ''' Match that form exactly when referring to it.
        ''' </summary>
        Private GuardaTipoVehiculo2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaPermisoCobranzaCompleted. Permisos_Periodo_CobranzaOperationCompleted
        ''' further down is another field.
        ''' </summary>
        Private GuardaPermisoCobranzaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches the GuardaLecturaGarzaCompleted event, declared with handler type
        ''' GuardaLecturaGarzaCompletedEventHandler.
        ''' </summary>
        Private GuardaLecturaGarzaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Distinct from Lecturas_InventarioOperationCompleted and
        ''' Tanques_InventarioOperationCompleted; the shared Inventario ending does not link them.
        ''' </summary>
        Private GuardaLecturaInventarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Singular GuardaResumen has a different field from ResumenOperationCompleted, declared
        ''' later in the list.
        ''' </summary>
        Private GuardaResumenOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from RellenosOperationCompleted and Rellenos_anteriorOperationCompleted, which
        ''' come later.
        ''' </summary>
        Private GuardaRellenoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaGrupoCompleted. GruposOperationCompleted further down is a distinct
        ''' field.
        ''' </summary>
        Private GuardaGrupoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaTransaccionesITLOGCompleted. It is one of several ITLOG-named fields, each
        ''' tied to its own event.
        ''' </summary>
        Private GuardaTransaccionesITLOGOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Singular GuardaPistoleo is separate from GuardaPistoleo_AutConsumoOperationCompleted
        ''' three fields below.
        ''' </summary>
        Private GuardaPistoleoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Base GuardaDireccionEntrega field. The _V2 variant that follows has its own field and
        ''' event.
        ''' </summary>
        Private GuardaDireccionEntregaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaDireccionEntrega_V2Completed. Direcciones_EntregaOperationCompleted
        ''' further down is a third, unrelated field.
        ''' </summary>
        Private GuardaDireccionEntrega_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AutConsumo is spelled as it stands. Its event, GuardaPistoleo_AutConsumoCompleted, uses
        ''' the same spelling, so a search for Autoconsumo will miss it.
        ''' </summary>
        Private GuardaPistoleo_AutConsumoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaDisposicionEfectivoCompleted.
        ''' Consulta_x_Disposicion_TanqueOperationCompleted further down is separate.
        ''' </summary>
        Private GuardaDisposicionEfectivoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from GuardaLecturaKMUnidadOperationCompleted, which follows. One name extends
        ''' the other, but they are two distinct identifiers.
        ''' </summary>
        Private GuardaLecturaKMOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaLecturaKMUnidadCompleted, declared with handler type
        ''' GuardaLecturaKMUnidadCompletedEventHandler.
        ''' </summary>
        Private GuardaLecturaKMUnidadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' First of three GuardaLlanta-related fields in a row: Desecho, Desmonta and Asignada.
        ''' Each has its own event.
        ''' </summary>
        Private GuardaDesechoLlantaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaDesmontaLlantaCompleted. It sits between the Desecho and Asignada fields;
        ''' their order has no effect.
        ''' </summary>
        Private GuardaDesmontaLlantaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Distinct from LlantasAsignadasXUnidadOperationCompleted near the end of the list,
        ''' despite the similar wording.
        ''' </summary>
        Private GuardaLlantaAsignadaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Reenvio_Factura_DallavioCompleted. The Dallavio suffix is part of the
        ''' identifier and appears again in the event and handler type names.
        ''' </summary>
        Private Reenvio_Factura_DallavioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Ultima_Transaccion_ITLOG_DallavioCompleted, whose handler type repeats the whole
        ''' name with CompletedEventHandler appended.
        ''' </summary>
        Private Ultima_Transaccion_ITLOG_DallavioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Base GuardaClienteAreas field. It comes before the V2 to V9 variants below, whose suffix
        ''' is a bare V with no underscore.
        ''' </summary>
        Private GuardaClienteAreasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GuardaClienteAreas through V9 each keep a separate callback field and Completed event. A
        ''' single shared field would hold only the delegate stored last. Removing one version's
        ''' field and event pair leaves the other versions' declarations untouched.
        ''' </summary>
        Private GuardaClienteAreasV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaClienteAreasV3Completed. Writing GuardaClienteAreas_V3 would name a
        ''' different, undeclared identifier.
        ''' </summary>
        Private GuardaClienteAreasV3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches the GuardaClienteAreasV4Completed event, at the same position in the event list.
        ''' </summary>
        Private GuardaClienteAreasV4OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaClienteAreasV5Completed and its handler type
        ''' GuardaClienteAreasV5CompletedEventHandler.
        ''' </summary>
        Private GuardaClienteAreasV5OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaClienteAreasV6Completed. Unlike the GuardaSalidaCombustible family, this
        ''' run has no gap between V2 and V9.
        ''' </summary>
        Private GuardaClienteAreasV6OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with the GuardaClienteAreasV7Completed event; a V7 exists in this family, unlike
        ''' in GuardaSalidaCombustible.
        ''' </summary>
        Private GuardaClienteAreasV7OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaClienteAreasV8Completed, declared with handler type
        ''' GuardaClienteAreasV8CompletedEventHandler.
        ''' </summary>
        Private GuardaClienteAreasV8OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the GuardaClienteAreas run. Its event, GuardaClienteAreasV9Completed, closes the
        ''' matching run in the event list.
        ''' </summary>
        Private GuardaClienteAreasV9OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GuardaCliente and its _V2 to _V4 variants each have their own field. GuardaPedido sits
        ''' between them in the list; field order in a class has no effect on behaviour.
        ''' </summary>
        Private GuardaClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaPedidoCompleted. Cancelacion_PedidoOperationCompleted and
        ''' ListaPedidosOperationCompleted are separate fields.
        ''' </summary>
        Private GuardaPedidoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This GuardaCliente family uses an underscore before the version, _V2, unlike
        ''' GuardaClienteAreasV2, so copy the form exactly.
        ''' </summary>
        Private GuardaCliente_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches the GuardaCliente_V3Completed event, declared with handler type
        ''' GuardaCliente_V3CompletedEventHandler.
        ''' </summary>
        Private GuardaCliente_V3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the GuardaCliente_V run. Its event GuardaCliente_V4Completed follows
        ''' GuardaCliente_V3Completed in the event list.
        ''' </summary>
        Private GuardaCliente_V4OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Singular GuardaOperador is separate from OperadoresOperationCompleted further down.
        ''' </summary>
        Private GuardaOperadorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaPozoCompleted. PozosOperationCompleted, declared later, is a distinct
        ''' field.
        ''' </summary>
        Private GuardaPozoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaProveedorCompleted. ProveedoresOperationCompleted below is a separate
        ''' callback.
        ''' </summary>
        Private GuardaProveedorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Modifica_RemisionCompleted, one of several Remision-suffixed operations that
        ''' keep their own fields.
        ''' </summary>
        Private Modifica_RemisionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Elimina_NotaCompleted. Notas_x_remision and Notas_x_tanque further down are
        ''' separate fields.
        ''' </summary>
        Private Elimina_NotaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with the Desmarca_RemisionCompleted event, declared with handler type
        ''' Desmarca_RemisionCompletedEventHandler.
        ''' </summary>
        Private Desmarca_RemisionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Singular GuardaMantenimiento is separate from MantenimientosOperationCompleted and
        ''' PersonalMantenimtienoOperationCompleted further down.
        ''' </summary>
        Private GuardaMantenimientoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaPersonalCompleted. It is a different field from
        ''' PersonalMantenimtienoOperationCompleted.
        ''' </summary>
        Private GuardaPersonalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaUsuarioCompleted. UsuariosOperationCompleted near the end of the list
        ''' is distinct.
        ''' </summary>
        Private GuardaUsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Singular GuardaLlanta is separate from LlantasOperationCompleted and from the other
        ''' GuardaLlanta-prefixed fields, such as GuardaLlantaAsignada.
        ''' </summary>
        Private GuardaLlantaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' All lowercase after Verifica_, unlike Verifica_Serie. Its event keeps the same casing:
        ''' Verifica_fecha_movimiento_llantaCompleted.
        ''' </summary>
        Private Verifica_fecha_movimiento_llantaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Verifica_SerieCompleted, declared with handler type
        ''' Verifica_SerieCompletedEventHandler.
        ''' </summary>
        Private Verifica_SerieOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The lowercase r in remision is kept in Verifica_remisionCompleted. Visual Basic ignores
        ''' the case, but the declared spelling is what appears in member lists.
        ''' </summary>
        Private Verifica_remisionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The leading v is lowercase here, unlike the other Verifica fields. Since Visual Basic
        ''' ignores case, a new Verifica_factura field would collide with this one.
        ''' </summary>
        Private verifica_facturaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Verifica_ultima_facturaCompleted. The V2 variant that follows is a separate
        ''' field.
        ''' </summary>
        Private Verifica_ultima_facturaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Here the version is appended as V2 straight after the lowercase factura, with no
        ''' underscore, and the event Verifica_ultima_facturaV2Completed matches that form.
        ''' </summary>
        Private Verifica_ultima_facturaV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Verifica_ultima_notacreditoCompleted. rptNotasCredito and
        ''' qrySIE_App_NotasCredito are unrelated fields.
        ''' </summary>
        Private Verifica_ultima_notacreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Singular GuardaCondicionKM is separate from the plural CondicionesKMOperationCompleted
        ''' near the top.
        ''' </summary>
        Private GuardaCondicionKMOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaCondicionProfCompleted. CondicionesProfOperationCompleted is a distinct
        ''' field.
        ''' </summary>
        Private GuardaCondicionProfOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Singular GuardaMarcaLlanta is separate from MarcasLlantasOperationCompleted further
        ''' down.
        ''' </summary>
        Private GuardaMarcaLlantaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The qry prefix and the KMSEESS spelling belong to the identifier. Its event is
        ''' qryGuardarKMSEESSCompleted, with Guardar rather than Guarda.
        ''' </summary>
        Private qryGuardarKMSEESSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaKMSPEMEXCompleted. KMSPEMEXOperationCompleted further down is a separate
        ''' field.
        ''' </summary>
        Private GuardaKMSPEMEXOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Singular GuardaCiudad is distinct from CiudadesOperationCompleted and
        ''' ClientesCiudadesOperationCompleted.
        ''' </summary>
        Private GuardaCiudadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaEstadoCompleted. ClientesEstadosOperationCompleted below is another
        ''' field.
        ''' </summary>
        Private GuardaEstadoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaDescargaFacturaCompleted, declared with handler type
        ''' GuardaDescargaFacturaCompletedEventHandler.
        ''' </summary>
        Private GuardaDescargaFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GuardaProductoV2 and V3 are declared before the base GuardaProducto. Declaration order
        ''' carries no meaning here, so the list need not be re-sorted when a version is added.
        ''' </summary>
        Private GuardaProductoV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaProductoV3Completed. The version suffix is V3 with no underscore, as in
        ''' V2 just above.
        ''' </summary>
        Private GuardaProductoV3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Base GuardaProducto field. It is separate from ProductosOperationCompleted and the
        ''' Productos_WEB fields further down.
        ''' </summary>
        Private GuardaProductoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This fuel-dispatch family runs _V2, _V3, _V4, then _V8 and _V9, and only then _V5 and
        ''' _V6. There are no _V7 declarations. The out-of-order listing changes nothing, because
        ''' each version is looked up by its own field name, not by position.
        ''' </summary>
        Private GuardaSalidaCombustibleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaSalidaCombustible_V2Completed; this family writes the version with an
        ''' underscore.
        ''' </summary>
        Private GuardaSalidaCombustible_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with the GuardaSalidaCombustible_V3Completed event, declared at the same position
        ''' in the event list.
        ''' </summary>
        Private GuardaSalidaCombustible_V3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaSalidaCombustible_V4Completed, whose handler type is
        ''' GuardaSalidaCombustible_V4CompletedEventHandler.
        ''' </summary>
        Private GuardaSalidaCombustible_V4OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' _V8 follows _V4 directly, here and in the event list. _V5 and _V6 come two fields later.
        ''' </summary>
        Private GuardaSalidaCombustible_V8OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaSalidaCombustible_V9Completed. It sits before _V5 and _V6, with no
        ''' bearing on how it is found.
        ''' </summary>
        Private GuardaSalidaCombustible_V9OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaSalidaCombustible_V5Completed, which is also listed after the _V9 event.
        ''' </summary>
        Private GuardaSalidaCombustible_V5OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the GuardaSalidaCombustible fields. Its event
        ''' GuardaSalidaCombustible_V6Completed closes that run of events.
        ''' </summary>
        Private GuardaSalidaCombustible_V6OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Singular GuardaModeloLlanta is separate from ModelosLlantasOperationCompleted near the
        ''' top.
        ''' </summary>
        Private GuardaModeloLlantaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The qry prefix and VS in qryGuardaLigarITLOGVSRemision are part of the name, repeated in
        ''' its event qryGuardaLigarITLOGVSRemisionCompleted.
        ''' </summary>
        Private qryGuardaLigarITLOGVSRemisionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Cancelacion_FacturaCompleted. Consulta_Cancelacion_FacturasOperationCompleted
        ''' further down is a different field.
        ''' </summary>
        Private Cancelacion_FacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Cancelacion_PedidoCompleted, declared with handler type
        ''' Cancelacion_PedidoCompletedEventHandler.
        ''' </summary>
        Private Cancelacion_PedidoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Singular GuardaMedidaLlanta is separate from MedidasLlantasOperationCompleted and
        ''' MedidasOperationCompleted.
        ''' </summary>
        Private GuardaMedidaLlantaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GuardaVehiculo through GuardaVehiculo4 are four distinct operations with four distinct
        ''' callback fields.
        ''' </summary>
        Private GuardaVehiculoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The version is a bare trailing 2, like GuardaTipoVehiculo2, not V2 or _V2.
        ''' </summary>
        Private GuardaVehiculo2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GuardaVehiculo3Completed and its handler type
        ''' GuardaVehiculo3CompletedEventHandler.
        ''' </summary>
        Private GuardaVehiculo3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches GuardaVehiculo4Completed, the last of the GuardaVehiculo events.
        ''' </summary>
        Private GuardaVehiculo4OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with AccesoPlantaCompleted, declared with handler type
        ''' AccesoPlantaCompletedEventHandler.
        ''' </summary>
        Private AccesoPlantaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Depacho is spelled as it stands. The DepachoCombustibleCompleted event and its handler
        ''' type use the same spelling, so keep both in step if either is renamed.
        ''' </summary>
        Private DepachoCombustibleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural Vehiculos is separate from singular VehiculoOperationCompleted near the top and
        ''' from Vehiculos_WEB a few fields down.
        ''' </summary>
        Private VehiculosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Distinct from SaldosCteDeptoAreaOperationCompleted further down. Both names end in
        ''' SaldosCteDeptoArea, but the qrySIE_Sel_ prefix makes them different identifiers.
        ''' </summary>
        Private qrySIE_Sel_SaldosCteDeptoAreaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The _01_L ending is part of the name and is repeated exactly in
        ''' qrySIE_Sel_Facturas_01_LCompleted.
        ''' </summary>
        Private qrySIE_Sel_Facturas_01_LOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches qry_MovimientosBancarios_ClienteCompleted, declared with handler type
        ''' qry_MovimientosBancarios_ClienteCompletedEventHandler.
        ''' </summary>
        Private qry_MovimientosBancarios_ClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begins with a lowercase c. Because Visual Basic identifiers ignore case, adding a
        ''' Clientes_reporte field would clash with this one.
        ''' </summary>
        Private clientes_reporteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Vehiculos_WEBCompleted. It is not the same field as
        ''' VehiculosOperationCompleted.
        ''' </summary>
        Private Vehiculos_WEBOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches ListaPedidosCompleted. Pedidos_Programados and EstatusPedidos_WEB further down
        ''' are separate fields.
        ''' </summary>
        Private ListaPedidosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The long qryEXCC4040 name ends in _C1. Its event and handler type repeat it in full, so
        ''' a rename has to touch three declarations.
        ''' </summary>
        Private qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Differs from the field above only in its ending, CtesDet instead of Ctes_C1. Check the
        ''' exact suffix when wiring its event.
        ''' </summary>
        Private qryEXCC4040_Sel_Rep_Antiguedad_CtesDetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Direcciones_EntregaCompleted. The GuardaDireccionEntrega fields are a
        ''' separate pair of operations.
        ''' </summary>
        Private Direcciones_EntregaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Consulta_DatoNotasCompleted, declared with handler type
        ''' Consulta_DatoNotasCompletedEventHandler.
        ''' </summary>
        Private Consulta_DatoNotasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The lowercase consignacion matches Salidas_consignacion. Its event,
        ''' Consulta_qrySaldos_consignacionCompleted, keeps that casing.
        ''' </summary>
        Private Consulta_qrySaldos_consignacionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Consulta_qry_Revision_UnidadesCompleted, whose handler type repeats the full
        ''' name.
        ''' </summary>
        Private Consulta_qry_Revision_UnidadesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Distinct from rptNotasCreditoOperationCompleted and
        ''' Verifica_ultima_notacreditoOperationCompleted, despite the shared NotasCredito wording.
        ''' </summary>
        Private qrySIE_App_NotasCreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with ArchivoenBytesCompleted. The lowercase en inside the name is kept in the
        ''' event and handler type.
        ''' </summary>
        Private ArchivoenBytesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The ExtraerFacturas variants (_V2, _SD, _CFD, _CFD_SD) and the ExtraerFacturasSIO8
        ''' variants (_V2, _SD) are separate operations. Keep their fields distinct even where the
        ''' names differ only by suffix.
        ''' </summary>
        Private ExtraerFacturasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Uses the underscore form _V2, like ListadoFacturas_V2. Its event is
        ''' ExtraerFacturas_V2Completed.
        ''' </summary>
        Private ExtraerFacturas_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches ExtraerFacturas_SDCompleted. ExtraerFacturasSIO8_SD further down is a different
        ''' field with the same ending.
        ''' </summary>
        Private ExtraerFacturas_SDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with ExtraerFacturas_CFDCompleted, declared with handler type
        ''' ExtraerFacturas_CFDCompletedEventHandler.
        ''' </summary>
        Private ExtraerFacturas_CFDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Combines the _CFD and _SD endings and is separate from both fields just above it.
        ''' </summary>
        Private ExtraerFacturas_CFD_SDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Base ExtraerFacturasSIO8 field. SIO8 joins the name with no underscore, while its own
        ''' variants add _V2 and _SD.
        ''' </summary>
        Private ExtraerFacturasSIO8OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches ExtraerFacturasSIO8_V2Completed. It is a different field from
        ''' ExtraerFacturas_V2OperationCompleted.
        ''' </summary>
        Private ExtraerFacturasSIO8_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with ExtraerFacturasSIO8_SDCompleted, the last of the ExtraerFacturas events.
        ''' </summary>
        Private ExtraerFacturasSIO8_SDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural Rellenos is separate from GuardaRellenoOperationCompleted and
        ''' Rellenos_anteriorOperationCompleted.
        ''' </summary>
        Private RellenosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with ResumenCompleted. GuardaResumenOperationCompleted near the top is a different
        ''' field.
        ''' </summary>
        Private ResumenOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches CalendarioCompleted, declared with handler type CalendarioCompletedEventHandler.
        ''' </summary>
        Private CalendarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The names Consulta_x_Psitoleosx_Remision and Consulta_x_Psitoleosx_Tanque are spelled as
        ''' they stand. The matching Completed events use the same spelling, so renaming one side
        ''' alone breaks the pairing by name.
        ''' </summary>
        Private Consulta_x_Psitoleosx_RemisionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shares the Psitoleosx spelling with the field above. Consulta_x_Disposicion_Tanque,
        ''' which follows, uses another pattern.
        ''' </summary>
        Private Consulta_x_Psitoleosx_TanqueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Consulta_x_Disposicion_TanqueCompleted.
        ''' GuardaDisposicionEfectivoOperationCompleted is unrelated.
        ''' </summary>
        Private Consulta_x_Disposicion_TanqueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural Pozos is separate from GuardaPozoOperationCompleted declared earlier.
        ''' </summary>
        Private PozosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches ProveedoresCompleted. GuardaProveedorOperationCompleted is a distinct field.
        ''' </summary>
        Private ProveedoresOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with GruposCompleted. It differs from GuardaGrupoOperationCompleted earlier in the
        ''' list.
        ''' </summary>
        Private GruposOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Menu stands alone here, distinct from ObtenerMenu and ObtenerSubMenu at the top of the
        ''' list and from Menu_Permisos below.
        ''' </summary>
        Private MenuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Menu_PermisosCompleted, declared with handler type
        ''' Menu_PermisosCompletedEventHandler.
        ''' </summary>
        Private Menu_PermisosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The lowercase galones suffix belongs to this FacturacionXRemision variant. It is listed
        ''' apart from the V2 to V5 versions.
        ''' </summary>
        Private FacturacionXRemision_galonesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with FacturacionXRemision_PistoleoCompleted. The _PistoleoAutoConsumo variant a
        ''' few fields down is separate.
        ''' </summary>
        Private FacturacionXRemision_PistoleoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The _x1 ending is part of the name. Its sibling _x2 follows with its own field and
        ''' event.
        ''' </summary>
        Private Aplicacion_Pago_Dallavio_x1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Aplicacion_Pago_Dallavio_x2Completed, declared with handler type
        ''' Aplicacion_Pago_Dallavio_x2CompletedEventHandler.
        ''' </summary>
        Private Aplicacion_Pago_Dallavio_x2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AutoConsumo has a capital C here, unlike GuardaPistoleo_AutConsumo. Visual Basic ignores
        ''' case, but the letters themselves differ between the two names.
        ''' </summary>
        Private FacturacionXRemision_PistoleoAutoConsumoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FacturacionXRemision and V2 to V5 each own a field. The _galones, _Pistoleo and
        ''' _PistoleoAutoConsumo variants are declared apart from them, a few fields earlier;
        ''' position does not matter.
        ''' </summary>
        Private FacturacionXRemisionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The suffix is V2 with no underscore. FacturacionXRemision_V2 would be a different,
        ''' undeclared name.
        ''' </summary>
        Private FacturacionXRemisionV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with FacturacionXRemisionV3Completed and its handler type
        ''' FacturacionXRemisionV3CompletedEventHandler.
        ''' </summary>
        Private FacturacionXRemisionV3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches the FacturacionXRemisionV4Completed event at the same position in the event
        ''' list.
        ''' </summary>
        Private FacturacionXRemisionV4OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the FacturacionXRemisionV run. Its event is FacturacionXRemisionV5Completed.
        ''' </summary>
        Private FacturacionXRemisionV5OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with FacturacionDistribuidorCompleted. It is not a version of FacturacionXRemision
        ''' or FacturacionDirecta.
        ''' </summary>
        Private FacturacionDistribuidorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FacturacionDirecta, V2 and V3 are separate operations, as is FacturacionConsignacion
        ''' that follows.
        ''' </summary>
        Private FacturacionDirectaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches FacturacionDirectaV2Completed. The version suffix has no underscore.
        ''' </summary>
        Private FacturacionDirectaV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with FacturacionDirectaV3Completed, declared with handler type
        ''' FacturacionDirectaV3CompletedEventHandler.
        ''' </summary>
        Private FacturacionDirectaV3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches FacturacionConsignacionCompleted. Capital C here differs in case from the
        ''' lowercase consignacion fields, which Visual Basic treats as the same letters.
        ''' </summary>
        Private FacturacionConsignacionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with TADSCompleted. qryKMS_X_Estacion_TADS further down is a separate field.
        ''' </summary>
        Private TADSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches SIICSCompleted, declared with handler type SIICSCompletedEventHandler.
        ''' </summary>
        Private SIICSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural Facturas here, unlike the singular Cancelacion_Factura field declared earlier,
        ''' which is a separate callback.
        ''' </summary>
        Private Consulta_Cancelacion_FacturasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural MarcasLlantas is separate from GuardaMarcaLlantaOperationCompleted.
        ''' </summary>
        Private MarcasLlantasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with qryKMS_X_Estacion_TADSCompleted. The capital X segments are part of the
        ''' identifier.
        ''' </summary>
        Private qryKMS_X_Estacion_TADSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches KMSPEMEXCompleted. GuardaKMSPEMEXOperationCompleted earlier is a different
        ''' field.
        ''' </summary>
        Private KMSPEMEXOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Anios is spelled as it stands, and its event AniosCompleted uses the same spelling.
        ''' </summary>
        Private AniosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural Dallavios has its own field, separate from the fields that merely end in
        ''' _Dallavio.
        ''' </summary>
        Private DallaviosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Permisos_Periodo_CobranzaCompleted. GuardaPermisoCobranza is a separate
        ''' operation.
        ''' </summary>
        Private Permisos_Periodo_CobranzaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Base Lecturas field. The _Inventario, _anterior and _movimientos variants below each
        ''' keep their own field.
        ''' </summary>
        Private LecturasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Lecturas_InventarioCompleted. It is not the same field as Tanques_Inventario or
        ''' GuardaLecturaInventario.
        ''' </summary>
        Private Lecturas_InventarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lowercase anterior also appears in Rellenos_anterior below, but the two names belong to
        ''' separate fields.
        ''' </summary>
        Private Lecturas_anteriorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Rellenos_anteriorCompleted, declared with handler type
        ''' Rellenos_anteriorCompletedEventHandler.
        ''' </summary>
        Private Rellenos_anteriorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Lecturas_movimientosCompleted. The lowercase movimientos is kept in the event
        ''' and handler type.
        ''' </summary>
        Private Lecturas_movimientosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural Productos is separate from the GuardaProducto family earlier in the list.
        ''' </summary>
        Private ProductosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Productos_WEBCompleted. Productos_WEB_ALL, which follows, extends the name
        ''' but is a different field.
        ''' </summary>
        Private Productos_WEBOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Productos_WEB_ALLCompleted, declared with handler type
        ''' Productos_WEB_ALLCompletedEventHandler.
        ''' </summary>
        Private Productos_WEB_ALLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Written entirely in capitals except WEB's position. Its event
        ''' TURNOS_ENTREGA_WEBCompleted keeps the same form.
        ''' </summary>
        Private TURNOS_ENTREGA_WEBOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with LetraFolioCompleted, declared with handler type
        ''' LetraFolioCompletedEventHandler.
        ''' </summary>
        Private LetraFolioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SEL is uppercase here, while qrySIE_Sel_ fields above use Sel. Visual Basic ignores that
        ''' difference, but each event keeps its own spelling.
        ''' </summary>
        Private qrySIE_SEL_FacturaNotaCreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural Medidas is separate from MedidasLlantas and GuardaMedidaLlanta.
        ''' </summary>
        Private MedidasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches ReportesGraficosCompleted. The Reportes-prefixed fields below are separate
        ''' operations.
        ''' </summary>
        Private ReportesGraficosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Autconsumos is spelled as it stands, without the o that Autoconsumos has. The event
        ''' ReporteAutconsumosCompleted matches that spelling.
        ''' </summary>
        Private ReporteAutconsumosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Base Antiguedad field. AntiguedadXDIA and Antiguedad_WEB each keep their own field and
        ''' event.
        ''' </summary>
        Private AntiguedadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with AntiguedadXDIACompleted. The uppercase DIA is kept in the handler type name.
        ''' </summary>
        Private AntiguedadXDIAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Pedidos_ProgramadosCompleted. It sits between two Antiguedad fields without
        ''' being one of them.
        ''' </summary>
        Private Pedidos_ProgramadosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Antiguedad_WEBCompleted, declared with handler type
        ''' Antiguedad_WEBCompletedEventHandler.
        ''' </summary>
        Private Antiguedad_WEBOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches ReportesLlantasCompleted. ConsultaLlantaHistoricoOperationCompleted further down
        ''' is separate.
        ''' </summary>
        Private ReportesLlantasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Distinct from rptIVAxRepercutirOperationCompleted near the top, although both names
        ''' mention IVA.
        ''' </summary>
        Private ReportesIVACobradoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with ReportesIEPSCompleted, declared with handler type
        ''' ReportesIEPSCompletedEventHandler.
        ''' </summary>
        Private ReportesIEPSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Singular Reporte_ is used here, not Reportes. Reporte_ListadoCobranzaMes, which follows,
        ''' extends this name as a separate field.
        ''' </summary>
        Private Reporte_ListadoCobranzaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Reporte_ListadoCobranzaMesCompleted. The Mes ending makes it a separate
        ''' identifier from the field above.
        ''' </summary>
        Private Reporte_ListadoCobranzaMesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with ReportesCombustiblesCompleted. GuardaSalidaCombustible and DepachoCombustible
        ''' are unrelated fields.
        ''' </summary>
        Private ReportesCombustiblesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches ConsultaLlantaHistoricoCompleted. Unlike many Consulta fields, this one has no
        ''' underscore after Consulta.
        ''' </summary>
        Private ConsultaLlantaHistoricoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural Operadores is separate from GuardaOperadorOperationCompleted.
        ''' </summary>
        Private OperadoresOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches MantenimientosCompleted. GuardaMantenimiento is a separate operation.
        ''' </summary>
        Private MantenimientosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lowercase x and remision are part of the name and are kept in Notas_x_remisionCompleted.
        ''' </summary>
        Private Notas_x_remisionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Notas_x_tanqueCompleted, declared with handler type
        ''' Notas_x_tanqueCompletedEventHandler.
        ''' </summary>
        Private Notas_x_tanqueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Clientes, _V2, _V3 and _WEB each have their own callback field. ClientesEstatus and the
        ''' other Clientes-prefixed fields below are further separate operations, not versions of
        ''' this one.
        ''' </summary>
        Private ClientesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Clientes_V2Completed. The underscore form differs from the ClientesAreasV2
        ''' style further down.
        ''' </summary>
        Private Clientes_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Clientes_V3Completed, declared with handler type
        ''' Clientes_V3CompletedEventHandler.
        ''' </summary>
        Private Clientes_V3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Clientes_WEBCompleted. ClientesAreas_WEB below is a different field.
        ''' </summary>
        Private Clientes_WEBOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches ClientesEstatusCompleted. EstatusLlantas, EstatusRemisiones and EstatusFacturas
        ''' put Estatus first and are separate fields.
        ''' </summary>
        Private ClientesEstatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with Consulta_VariableCompleted and sits among the Clientes-prefixed fields
        ''' without belonging to them.
        ''' </summary>
        Private Consulta_VariableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches ClientesCondicionesCompleted. CondicionesKM and CondicionesProf are separate
        ''' fields.
        ''' </summary>
        Private ClientesCondicionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Distinct from CiudadesOperationCompleted, which follows, and from
        ''' GuardaCiudadOperationCompleted.
        ''' </summary>
        Private ClientesCiudadesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural Ciudades has no Clientes prefix, so it is a different identifier from
        ''' ClientesCiudades just above.
        ''' </summary>
        Private CiudadesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with ClientesEstadosCompleted. GuardaEstadoOperationCompleted is a separate field.
        ''' </summary>
        Private ClientesEstadosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches BancosCompleted, declared with handler type BancosCompletedEventHandler.
        ''' </summary>
        Private BancosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Ends in the same words as qrySIE_Sel_SaldosCteDeptoAreaOperationCompleted but has no
        ''' prefix, so the two are separate fields.
        ''' </summary>
        Private SaldosCteDeptoAreaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with TiposPagosCompleted. TiposClientes, which follows, is a different operation.
        ''' </summary>
        Private TiposPagosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches TiposClientesCompleted, declared with handler type
        ''' TiposClientesCompletedEventHandler.
        ''' </summary>
        Private TiposClientesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The bare ITLOG field. The fields that only contain ITLOG within a longer name keep their
        ''' own callbacks.
        ''' </summary>
        Private ITLOGOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with VendedoresCompleted, declared with handler type
        ''' VendedoresCompletedEventHandler.
        ''' </summary>
        Private VendedoresOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches ZonaCobranzaCompleted. ObtenerZonas at the top of the list is a separate field.
        ''' </summary>
        Private ZonaCobranzaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with AutoconsumosClienteCompleted. It is a different identifier from
        ''' AutoconsumosOperationCompleted near the top.
        ''' </summary>
        Private AutoconsumosClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches ClientesAreas_WEBCompleted. The underscore _WEB form sets it apart from the
        ''' ClientesAreasV2 to V4 fields below.
        ''' </summary>
        Private ClientesAreas_WEBOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with EstatusPedidos_WEBCompleted, declared with handler type
        ''' EstatusPedidos_WEBCompletedEventHandler.
        ''' </summary>
        Private EstatusPedidos_WEBOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ClientesAreas and V2 to V4 are read-side operations distinct from the GuardaClienteAreas
        ''' family above. Each side keeps its own fields, so changing one family leaves the other's
        ''' declarations alone.
        ''' </summary>
        Private ClientesAreasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches ClientesAreasV2Completed. This family writes the version without an underscore,
        ''' as GuardaClienteAreas does.
        ''' </summary>
        Private ClientesAreasV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with ClientesAreasV3Completed, declared at the same position in the event list.
        ''' </summary>
        Private ClientesAreasV3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the ClientesAreas versions. Its event ClientesAreasV4Completed follows
        ''' ClientesAreasV3Completed.
        ''' </summary>
        Private ClientesAreasV4OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural Facturas standing alone is separate from ListadoFacturas, ExtraerFacturas and the
        ''' other Facturas-bearing fields.
        ''' </summary>
        Private FacturasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches PosicionesCompleted, declared with handler type PosicionesCompletedEventHandler.
        ''' </summary>
        Private PosicionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PersonalMantenimtieno is spelled as it stands, and its Completed event matches that
        ''' spelling.
        ''' </summary>
        Private PersonalMantenimtienoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural Usuarios is separate from GuardaUsuarioOperationCompleted.
        ''' </summary>
        Private UsuariosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lowercase validacion begins the name. Since Visual Basic ignores case, a Validacion
        ''' field added beside it would clash with this one.
        ''' </summary>
        Private validacionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with validacion_sio8Completed. The lowercase sio8 here differs in case from SIO8
        ''' in ExtraerFacturasSIO8, which Visual Basic ignores.
        ''' </summary>
        Private validacion_sio8OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plural Llantas is separate from GuardaLlanta and from LlantasAsignadasXUnidad, two
        ''' fields down.
        ''' </summary>
        Private LlantasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches Estructura_PrecioCompleted, declared with handler type
        ''' Estructura_PrecioCompletedEventHandler.
        ''' </summary>
        Private Estructura_PrecioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with LlantasAsignadasXUnidadCompleted. GuardaLlantaAsignada is a separate
        ''' operation.
        ''' </summary>
        Private LlantasAsignadasXUnidadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches EstatusLlantasCompleted. It is not a version of ClientesEstatus.
        ''' </summary>
        Private EstatusLlantasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with EstatusRemisionesCompleted. TiposRemisiones near the top is a different
        ''' field.
        ''' </summary>
        Private EstatusRemisionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Matches TiposFacturasCompleted, declared with handler type
        ''' TiposFacturasCompletedEventHandler.
        ''' </summary>
        Private TiposFacturasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with EstatusFacturasCompleted, one of three Estatus-prefixed fields near the end.
        ''' </summary>
        Private EstatusFacturasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last completion callback in the list. Its event, FacturasOrdenadasPorCompleted, is also
        ''' the last event declared in the class.
        ''' </summary>
        Private FacturasOrdenadasPorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the only field here that is not a completion callback. Because Boolean fields
        ''' default to False, it reads False on every new instance until something assigns it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Event ObtenerMenuCompleted As ObtenerMenuCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtenerSubMenuCompleted As ObtenerSubMenuCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtenerZonasCompleted As ObtenerZonasCompletedEventHandler
        
        '''<remarks/>
        Public Event rptIVAxRepercutirCompleted As rptIVAxRepercutirCompletedEventHandler
        
        '''<remarks/>
        Public Event rptNotasCreditoCompleted As rptNotasCreditoCompletedEventHandler
        
        '''<remarks/>
        Public Event rptRetencionesCompleted As rptRetencionesCompletedEventHandler
        
        '''<remarks/>
        Public Event CondicionesKMCompleted As CondicionesKMCompletedEventHandler
        
        '''<remarks/>
        Public Event CondicionesProfCompleted As CondicionesProfCompletedEventHandler
        
        '''<remarks/>
        Public Event MedidasLlantasCompleted As MedidasLlantasCompletedEventHandler
        
        '''<remarks/>
        Public Event ModelosLlantasCompleted As ModelosLlantasCompletedEventHandler
        
        '''<remarks/>
        Public Event TiposRemisionesCompleted As TiposRemisionesCompletedEventHandler
        
        '''<remarks/>
        Public Event TanquesCompleted As TanquesCompletedEventHandler
        
        '''<remarks/>
        Public Event Tanques_InventarioCompleted As Tanques_InventarioCompletedEventHandler
        
        '''<remarks/>
        Public Event Tanques_NivelCompleted As Tanques_NivelCompletedEventHandler
        
        '''<remarks/>
        Public Event Tanques_ForaneosCompleted As Tanques_ForaneosCompletedEventHandler
        
        '''<remarks/>
        Public Event VehiculoCompleted As VehiculoCompletedEventHandler
        
        '''<remarks/>
        Public Event SalidasCompleted As SalidasCompletedEventHandler
        
        '''<remarks/>
        Public Event Salidas_ReporteCompleted As Salidas_ReporteCompletedEventHandler
        
        '''<remarks/>
        Public Event Salidas_consignacionCompleted As Salidas_consignacionCompletedEventHandler
        
        '''<remarks/>
        Public Event Salidas_PistoleosCompleted As Salidas_PistoleosCompletedEventHandler
        
        '''<remarks/>
        Public Event AutoconsumosCompleted As AutoconsumosCompletedEventHandler
        
        '''<remarks/>
        Public Event ComprasPemexCompleted As ComprasPemexCompletedEventHandler
        
        '''<remarks/>
        Public Event VentasXLitroCompleted As VentasXLitroCompletedEventHandler
        
        '''<remarks/>
        Public Event VentasXProducto_V2Completed As VentasXProducto_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event qry_Rpt_VentasCompleted As qry_Rpt_VentasCompletedEventHandler
        
        '''<remarks/>
        Public Event VentasXProductoCompleted As VentasXProductoCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_RemisionCompleted As Consulta_RemisionCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_Remision_ITLOGCompleted As Consulta_Remision_ITLOGCompletedEventHandler
        
        '''<remarks/>
        Public Event ListadoFacturasCompleted As ListadoFacturasCompletedEventHandler
        
        '''<remarks/>
        Public Event ListadoFacturas_V2Completed As ListadoFacturas_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event ListadoFacturas_WEBCompleted As ListadoFacturas_WEBCompletedEventHandler
        
        '''<remarks/>
        Public Event ListadoFacturas_PEMEXCompleted As ListadoFacturas_PEMEXCompletedEventHandler
        
        '''<remarks/>
        Public Event ListadoFacturas_PEMEX_V2Completed As ListadoFacturas_PEMEX_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaTipoVehiculoCompleted As GuardaTipoVehiculoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaTipoVehiculo2Completed As GuardaTipoVehiculo2CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaPermisoCobranzaCompleted As GuardaPermisoCobranzaCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaLecturaGarzaCompleted As GuardaLecturaGarzaCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaLecturaInventarioCompleted As GuardaLecturaInventarioCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaResumenCompleted As GuardaResumenCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaRellenoCompleted As GuardaRellenoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaGrupoCompleted As GuardaGrupoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaTransaccionesITLOGCompleted As GuardaTransaccionesITLOGCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaPistoleoCompleted As GuardaPistoleoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaDireccionEntregaCompleted As GuardaDireccionEntregaCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaDireccionEntrega_V2Completed As GuardaDireccionEntrega_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaPistoleo_AutConsumoCompleted As GuardaPistoleo_AutConsumoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaDisposicionEfectivoCompleted As GuardaDisposicionEfectivoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaLecturaKMCompleted As GuardaLecturaKMCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaLecturaKMUnidadCompleted As GuardaLecturaKMUnidadCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaDesechoLlantaCompleted As GuardaDesechoLlantaCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaDesmontaLlantaCompleted As GuardaDesmontaLlantaCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaLlantaAsignadaCompleted As GuardaLlantaAsignadaCompletedEventHandler
        
        '''<remarks/>
        Public Event Reenvio_Factura_DallavioCompleted As Reenvio_Factura_DallavioCompletedEventHandler
        
        '''<remarks/>
        Public Event Ultima_Transaccion_ITLOG_DallavioCompleted As Ultima_Transaccion_ITLOG_DallavioCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaClienteAreasCompleted As GuardaClienteAreasCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaClienteAreasV2Completed As GuardaClienteAreasV2CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaClienteAreasV3Completed As GuardaClienteAreasV3CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaClienteAreasV4Completed As GuardaClienteAreasV4CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaClienteAreasV5Completed As GuardaClienteAreasV5CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaClienteAreasV6Completed As GuardaClienteAreasV6CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaClienteAreasV7Completed As GuardaClienteAreasV7CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaClienteAreasV8Completed As GuardaClienteAreasV8CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaClienteAreasV9Completed As GuardaClienteAreasV9CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaClienteCompleted As GuardaClienteCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaPedidoCompleted As GuardaPedidoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaCliente_V2Completed As GuardaCliente_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaCliente_V3Completed As GuardaCliente_V3CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaCliente_V4Completed As GuardaCliente_V4CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaOperadorCompleted As GuardaOperadorCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaPozoCompleted As GuardaPozoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaProveedorCompleted As GuardaProveedorCompletedEventHandler
        
        '''<remarks/>
        Public Event Modifica_RemisionCompleted As Modifica_RemisionCompletedEventHandler
        
        '''<remarks/>
        Public Event Elimina_NotaCompleted As Elimina_NotaCompletedEventHandler
        
        '''<remarks/>
        Public Event Desmarca_RemisionCompleted As Desmarca_RemisionCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaMantenimientoCompleted As GuardaMantenimientoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaPersonalCompleted As GuardaPersonalCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaUsuarioCompleted As GuardaUsuarioCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaLlantaCompleted As GuardaLlantaCompletedEventHandler
        
        '''<remarks/>
        Public Event Verifica_fecha_movimiento_llantaCompleted As Verifica_fecha_movimiento_llantaCompletedEventHandler
        
        '''<remarks/>
        Public Event Verifica_SerieCompleted As Verifica_SerieCompletedEventHandler
        
        '''<remarks/>
        Public Event Verifica_remisionCompleted As Verifica_remisionCompletedEventHandler
        
        '''<remarks/>
        Public Event verifica_facturaCompleted As verifica_facturaCompletedEventHandler
        
        '''<remarks/>
        Public Event Verifica_ultima_facturaCompleted As Verifica_ultima_facturaCompletedEventHandler
        
        '''<remarks/>
        Public Event Verifica_ultima_facturaV2Completed As Verifica_ultima_facturaV2CompletedEventHandler
        
        '''<remarks/>
        Public Event Verifica_ultima_notacreditoCompleted As Verifica_ultima_notacreditoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaCondicionKMCompleted As GuardaCondicionKMCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaCondicionProfCompleted As GuardaCondicionProfCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaMarcaLlantaCompleted As GuardaMarcaLlantaCompletedEventHandler
        
        '''<remarks/>
        Public Event qryGuardarKMSEESSCompleted As qryGuardarKMSEESSCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaKMSPEMEXCompleted As GuardaKMSPEMEXCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaCiudadCompleted As GuardaCiudadCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaEstadoCompleted As GuardaEstadoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaDescargaFacturaCompleted As GuardaDescargaFacturaCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaProductoV2Completed As GuardaProductoV2CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaProductoV3Completed As GuardaProductoV3CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaProductoCompleted As GuardaProductoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaSalidaCombustibleCompleted As GuardaSalidaCombustibleCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaSalidaCombustible_V2Completed As GuardaSalidaCombustible_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaSalidaCombustible_V3Completed As GuardaSalidaCombustible_V3CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaSalidaCombustible_V4Completed As GuardaSalidaCombustible_V4CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaSalidaCombustible_V8Completed As GuardaSalidaCombustible_V8CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaSalidaCombustible_V9Completed As GuardaSalidaCombustible_V9CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaSalidaCombustible_V5Completed As GuardaSalidaCombustible_V5CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaSalidaCombustible_V6Completed As GuardaSalidaCombustible_V6CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaModeloLlantaCompleted As GuardaModeloLlantaCompletedEventHandler
        
        '''<remarks/>
        Public Event qryGuardaLigarITLOGVSRemisionCompleted As qryGuardaLigarITLOGVSRemisionCompletedEventHandler
        
        '''<remarks/>
        Public Event Cancelacion_FacturaCompleted As Cancelacion_FacturaCompletedEventHandler
        
        '''<remarks/>
        Public Event Cancelacion_PedidoCompleted As Cancelacion_PedidoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaMedidaLlantaCompleted As GuardaMedidaLlantaCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaVehiculoCompleted As GuardaVehiculoCompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaVehiculo2Completed As GuardaVehiculo2CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaVehiculo3Completed As GuardaVehiculo3CompletedEventHandler
        
        '''<remarks/>
        Public Event GuardaVehiculo4Completed As GuardaVehiculo4CompletedEventHandler
        
        '''<remarks/>
        Public Event AccesoPlantaCompleted As AccesoPlantaCompletedEventHandler
        
        '''<remarks/>
        Public Event DepachoCombustibleCompleted As DepachoCombustibleCompletedEventHandler
        
        '''<remarks/>
        Public Event VehiculosCompleted As VehiculosCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIE_Sel_SaldosCteDeptoAreaCompleted As qrySIE_Sel_SaldosCteDeptoAreaCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIE_Sel_Facturas_01_LCompleted As qrySIE_Sel_Facturas_01_LCompletedEventHandler
        
        '''<remarks/>
        Public Event qry_MovimientosBancarios_ClienteCompleted As qry_MovimientosBancarios_ClienteCompletedEventHandler
        
        '''<remarks/>
        Public Event clientes_reporteCompleted As clientes_reporteCompletedEventHandler
        
        '''<remarks/>
        Public Event Vehiculos_WEBCompleted As Vehiculos_WEBCompletedEventHandler
        
        '''<remarks/>
        Public Event ListaPedidosCompleted As ListaPedidosCompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1Completed As qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1CompletedEventHandler
        
        '''<remarks/>
        Public Event qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompleted As qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompletedEventHandler
        
        '''<remarks/>
        Public Event Direcciones_EntregaCompleted As Direcciones_EntregaCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_DatoNotasCompleted As Consulta_DatoNotasCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_qrySaldos_consignacionCompleted As Consulta_qrySaldos_consignacionCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_qry_Revision_UnidadesCompleted As Consulta_qry_Revision_UnidadesCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIE_App_NotasCreditoCompleted As qrySIE_App_NotasCreditoCompletedEventHandler
        
        '''<remarks/>
        Public Event ArchivoenBytesCompleted As ArchivoenBytesCompletedEventHandler
        
        '''<remarks/>
        Public Event ExtraerFacturasCompleted As ExtraerFacturasCompletedEventHandler
        
        '''<remarks/>
        Public Event ExtraerFacturas_V2Completed As ExtraerFacturas_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event ExtraerFacturas_SDCompleted As ExtraerFacturas_SDCompletedEventHandler
        
        '''<remarks/>
        Public Event ExtraerFacturas_CFDCompleted As ExtraerFacturas_CFDCompletedEventHandler
        
        '''<remarks/>
        Public Event ExtraerFacturas_CFD_SDCompleted As ExtraerFacturas_CFD_SDCompletedEventHandler
        
        '''<remarks/>
        Public Event ExtraerFacturasSIO8Completed As ExtraerFacturasSIO8CompletedEventHandler
        
        '''<remarks/>
        Public Event ExtraerFacturasSIO8_V2Completed As ExtraerFacturasSIO8_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event ExtraerFacturasSIO8_SDCompleted As ExtraerFacturasSIO8_SDCompletedEventHandler
        
        '''<remarks/>
        Public Event RellenosCompleted As RellenosCompletedEventHandler
        
        '''<remarks/>
        Public Event ResumenCompleted As ResumenCompletedEventHandler
        
        '''<remarks/>
        Public Event CalendarioCompleted As CalendarioCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_x_Psitoleosx_RemisionCompleted As Consulta_x_Psitoleosx_RemisionCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_x_Psitoleosx_TanqueCompleted As Consulta_x_Psitoleosx_TanqueCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_x_Disposicion_TanqueCompleted As Consulta_x_Disposicion_TanqueCompletedEventHandler
        
        '''<remarks/>
        Public Event PozosCompleted As PozosCompletedEventHandler
        
        '''<remarks/>
        Public Event ProveedoresCompleted As ProveedoresCompletedEventHandler
        
        '''<remarks/>
        Public Event GruposCompleted As GruposCompletedEventHandler
        
        '''<remarks/>
        Public Event MenuCompleted As MenuCompletedEventHandler
        
        '''<remarks/>
        Public Event Menu_PermisosCompleted As Menu_PermisosCompletedEventHandler
        
        '''<remarks/>
        Public Event FacturacionXRemision_galonesCompleted As FacturacionXRemision_galonesCompletedEventHandler
        
        '''<remarks/>
        Public Event FacturacionXRemision_PistoleoCompleted As FacturacionXRemision_PistoleoCompletedEventHandler
        
        '''<remarks/>
        Public Event Aplicacion_Pago_Dallavio_x1Completed As Aplicacion_Pago_Dallavio_x1CompletedEventHandler
        
        '''<remarks/>
        Public Event Aplicacion_Pago_Dallavio_x2Completed As Aplicacion_Pago_Dallavio_x2CompletedEventHandler
        
        '''<remarks/>
        Public Event FacturacionXRemision_PistoleoAutoConsumoCompleted As FacturacionXRemision_PistoleoAutoConsumoCompletedEventHandler
        
        '''<remarks/>
        Public Event FacturacionXRemisionCompleted As FacturacionXRemisionCompletedEventHandler
        
        '''<remarks/>
        Public Event FacturacionXRemisionV2Completed As FacturacionXRemisionV2CompletedEventHandler
        
        '''<remarks/>
        Public Event FacturacionXRemisionV3Completed As FacturacionXRemisionV3CompletedEventHandler
        
        '''<remarks/>
        Public Event FacturacionXRemisionV4Completed As FacturacionXRemisionV4CompletedEventHandler
        
        '''<remarks/>
        Public Event FacturacionXRemisionV5Completed As FacturacionXRemisionV5CompletedEventHandler
        
        '''<remarks/>
        Public Event FacturacionDistribuidorCompleted As FacturacionDistribuidorCompletedEventHandler
        
        '''<remarks/>
        Public Event FacturacionDirectaCompleted As FacturacionDirectaCompletedEventHandler
        
        '''<remarks/>
        Public Event FacturacionDirectaV2Completed As FacturacionDirectaV2CompletedEventHandler
        
        '''<remarks/>
        Public Event FacturacionDirectaV3Completed As FacturacionDirectaV3CompletedEventHandler
        
        '''<remarks/>
        Public Event FacturacionConsignacionCompleted As FacturacionConsignacionCompletedEventHandler
        
        '''<remarks/>
        Public Event TADSCompleted As TADSCompletedEventHandler
        
        '''<remarks/>
        Public Event SIICSCompleted As SIICSCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_Cancelacion_FacturasCompleted As Consulta_Cancelacion_FacturasCompletedEventHandler
        
        '''<remarks/>
        Public Event MarcasLlantasCompleted As MarcasLlantasCompletedEventHandler
        
        '''<remarks/>
        Public Event qryKMS_X_Estacion_TADSCompleted As qryKMS_X_Estacion_TADSCompletedEventHandler
        
        '''<remarks/>
        Public Event KMSPEMEXCompleted As KMSPEMEXCompletedEventHandler
        
        '''<remarks/>
        Public Event AniosCompleted As AniosCompletedEventHandler
        
        '''<remarks/>
        Public Event DallaviosCompleted As DallaviosCompletedEventHandler
        
        '''<remarks/>
        Public Event Permisos_Periodo_CobranzaCompleted As Permisos_Periodo_CobranzaCompletedEventHandler
        
        '''<remarks/>
        Public Event LecturasCompleted As LecturasCompletedEventHandler
        
        '''<remarks/>
        Public Event Lecturas_InventarioCompleted As Lecturas_InventarioCompletedEventHandler
        
        '''<remarks/>
        Public Event Lecturas_anteriorCompleted As Lecturas_anteriorCompletedEventHandler
        
        '''<remarks/>
        Public Event Rellenos_anteriorCompleted As Rellenos_anteriorCompletedEventHandler
        
        '''<remarks/>
        Public Event Lecturas_movimientosCompleted As Lecturas_movimientosCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductosCompleted As ProductosCompletedEventHandler
        
        '''<remarks/>
        Public Event Productos_WEBCompleted As Productos_WEBCompletedEventHandler
        
        '''<remarks/>
        Public Event Productos_WEB_ALLCompleted As Productos_WEB_ALLCompletedEventHandler
        
        '''<remarks/>
        Public Event TURNOS_ENTREGA_WEBCompleted As TURNOS_ENTREGA_WEBCompletedEventHandler
        
        '''<remarks/>
        Public Event LetraFolioCompleted As LetraFolioCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIE_SEL_FacturaNotaCreditoCompleted As qrySIE_SEL_FacturaNotaCreditoCompletedEventHandler
        
        '''<remarks/>
        Public Event MedidasCompleted As MedidasCompletedEventHandler
        
        '''<remarks/>
        Public Event ReportesGraficosCompleted As ReportesGraficosCompletedEventHandler
        
        '''<remarks/>
        Public Event ReporteAutconsumosCompleted As ReporteAutconsumosCompletedEventHandler
        
        '''<remarks/>
        Public Event AntiguedadCompleted As AntiguedadCompletedEventHandler
        
        '''<remarks/>
        Public Event AntiguedadXDIACompleted As AntiguedadXDIACompletedEventHandler
        
        '''<remarks/>
        Public Event Pedidos_ProgramadosCompleted As Pedidos_ProgramadosCompletedEventHandler
        
        '''<remarks/>
        Public Event Antiguedad_WEBCompleted As Antiguedad_WEBCompletedEventHandler
        
        '''<remarks/>
        Public Event ReportesLlantasCompleted As ReportesLlantasCompletedEventHandler
        
        '''<remarks/>
        Public Event ReportesIVACobradoCompleted As ReportesIVACobradoCompletedEventHandler
        
        '''<remarks/>
        Public Event ReportesIEPSCompleted As ReportesIEPSCompletedEventHandler
        
        '''<remarks/>
        Public Event Reporte_ListadoCobranzaCompleted As Reporte_ListadoCobranzaCompletedEventHandler
        
        '''<remarks/>
        Public Event Reporte_ListadoCobranzaMesCompleted As Reporte_ListadoCobranzaMesCompletedEventHandler
        
        '''<remarks/>
        Public Event ReportesCombustiblesCompleted As ReportesCombustiblesCompletedEventHandler
        
        '''<remarks/>
        Public Event ConsultaLlantaHistoricoCompleted As ConsultaLlantaHistoricoCompletedEventHandler
        
        '''<remarks/>
        Public Event OperadoresCompleted As OperadoresCompletedEventHandler
        
        '''<remarks/>
        Public Event MantenimientosCompleted As MantenimientosCompletedEventHandler
        
        '''<remarks/>
        Public Event Notas_x_remisionCompleted As Notas_x_remisionCompletedEventHandler
        
        '''<remarks/>
        Public Event Notas_x_tanqueCompleted As Notas_x_tanqueCompletedEventHandler
        
        '''<remarks/>
        Public Event ClientesCompleted As ClientesCompletedEventHandler
        
        '''<remarks/>
        Public Event Clientes_V2Completed As Clientes_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Clientes_V3Completed As Clientes_V3CompletedEventHandler
        
        '''<remarks/>
        Public Event Clientes_WEBCompleted As Clientes_WEBCompletedEventHandler
        
        '''<remarks/>
        Public Event ClientesEstatusCompleted As ClientesEstatusCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_VariableCompleted As Consulta_VariableCompletedEventHandler
        
        '''<remarks/>
        Public Event ClientesCondicionesCompleted As ClientesCondicionesCompletedEventHandler
        
        '''<remarks/>
        Public Event ClientesCiudadesCompleted As ClientesCiudadesCompletedEventHandler
        
        '''<remarks/>
        Public Event CiudadesCompleted As CiudadesCompletedEventHandler
        
        '''<remarks/>
        Public Event ClientesEstadosCompleted As ClientesEstadosCompletedEventHandler
        
        '''<remarks/>
        Public Event BancosCompleted As BancosCompletedEventHandler
        
        '''<remarks/>
        Public Event SaldosCteDeptoAreaCompleted As SaldosCteDeptoAreaCompletedEventHandler
        
        '''<remarks/>
        Public Event TiposPagosCompleted As TiposPagosCompletedEventHandler
        
        '''<remarks/>
        Public Event TiposClientesCompleted As TiposClientesCompletedEventHandler
        
        '''<remarks/>
        Public Event ITLOGCompleted As ITLOGCompletedEventHandler
        
        '''<remarks/>
        Public Event VendedoresCompleted As VendedoresCompletedEventHandler
        
        '''<remarks/>
        Public Event ZonaCobranzaCompleted As ZonaCobranzaCompletedEventHandler
        
        '''<remarks/>
        Public Event AutoconsumosClienteCompleted As AutoconsumosClienteCompletedEventHandler
        
        '''<remarks/>
        Public Event ClientesAreas_WEBCompleted As ClientesAreas_WEBCompletedEventHandler
        
        '''<remarks/>
        Public Event EstatusPedidos_WEBCompleted As EstatusPedidos_WEBCompletedEventHandler
        
        '''<remarks/>
        Public Event ClientesAreasCompleted As ClientesAreasCompletedEventHandler
        
        '''<remarks/>
        Public Event ClientesAreasV2Completed As ClientesAreasV2CompletedEventHandler
        
        '''<remarks/>
        Public Event ClientesAreasV3Completed As ClientesAreasV3CompletedEventHandler
        
        '''<remarks/>
        Public Event ClientesAreasV4Completed As ClientesAreasV4CompletedEventHandler
        
        '''<remarks/>
        Public Event FacturasCompleted As FacturasCompletedEventHandler
        
        '''<remarks/>
        Public Event PosicionesCompleted As PosicionesCompletedEventHandler
        
        '''<remarks/>
        Public Event PersonalMantenimtienoCompleted As PersonalMantenimtienoCompletedEventHandler
        
        '''<remarks/>
        Public Event UsuariosCompleted As UsuariosCompletedEventHandler
        
        '''<remarks/>
        Public Event validacionCompleted As validacionCompletedEventHandler
        
        '''<remarks/>
        Public Event validacion_sio8Completed As validacion_sio8CompletedEventHandler
        
        '''<remarks/>
        Public Event LlantasCompleted As LlantasCompletedEventHandler
        
        '''<remarks/>
        Public Event Estructura_PrecioCompleted As Estructura_PrecioCompletedEventHandler
        
        '''<remarks/>
        Public Event LlantasAsignadasXUnidadCompleted As LlantasAsignadasXUnidadCompletedEventHandler
        
        '''<remarks/>
        Public Event EstatusLlantasCompleted As EstatusLlantasCompletedEventHandler
        
        '''<remarks/>
        Public Event EstatusRemisionesCompleted As EstatusRemisionesCompletedEventHandler
        
        '''<remarks/>
        Public Event TiposFacturasCompleted As TiposFacturasCompletedEventHandler
        
        '''<remarks/>
        Public Event EstatusFacturasCompleted As EstatusFacturasCompletedEventHandler
        
        '''<remarks/>
        Public Event FacturasOrdenadasPorCompleted As FacturasOrdenadasPorCompletedEventHandler
        
    End Class
    
End Namespace
