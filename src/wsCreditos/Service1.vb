' Sets the compile options and declares one partial part of Service1, a client proxy that derives
' from SoapHttpClientProtocol and so exchanges SOAP messages over HTTP with the endpoint held in
' its Url property, under the binding named Service1Soap. Construction fixes that endpoint from
' application settings and, depending on a check of the address, turns on default credentials and
' records the choice in a private flag. Every remote operation name appears twice: once as a
' private SendOrPostCallback field and once as a public Completed event whose delegate type
' carries the same name, so each operation has its own completion path. Option Strict Off permits
' late binding and implicit narrowing conversions, Option Explicit On still requires every
' variable to be declared, and the class-level DebuggerStepThrough attribute makes the debugger
' step over these members.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the completion callback for Consulta_Poliza_VentaCombustible_V2. Like every field
        ''' down to qrySIO_Rep_ComisionValesOperationCompleted, it matches by name a public
        ''' Completed event declared below. SendOrPostCallback is the delegate type that takes one
        ''' Object state argument and that SynchronizationContext.Post and Send accept. A value
        ''' stored here can therefore be dispatched on the context that began a call. As a reference
        ''' field it starts as Nothing, so code that uses it must store a delegate first.
        ''' </summary>
        Private Consulta_Poliza_VentaCombustible_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Eliminar_VentaCombustible has no versioned sibling in this list, unlike
        ''' Registro_VentaCombustible and Consulta_Poliza_VentaCombustible, which each exist with
        ''' and without a _V2 suffix.
        ''' </summary>
        Private Eliminar_VentaCombustibleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Registro_VentaCombustible_V2 and the unversioned Registro_VentaCombustible further down
        ''' keep separate callback fields and separate events. A handler attached to one event is
        ''' not attached to the other, so a caller that moves from one version to the other must
        ''' move its event subscription as well. The same holds for every versioned pair in this
        ''' list.
        ''' </summary>
        Private Registro_VentaCombustible_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pairs with the unversioned Registro_Enlace_PolizaOperationCompleted near the end of the
        ''' list. Only the suffix tells the two apart, so edits to one must be checked against the
        ''' name of the other before saving.
        ''' </summary>
        Private Registro_Enlace_Poliza_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Proceso_Poliza has six distinct callback fields in this class: the unversioned one and
        ''' those for V2, V3, V4 and V5, plus V2_Multiprecio. They are not declared together,
        ''' because V5 and V2_Multiprecio sit here while the first four sit further down. Each has
        ''' its own event, so a subscriber to one variant never hears about the others.
        ''' </summary>
        Private Proceso_Poliza_V5OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' qrySIO8_App_CapturaNotas_V2 and the Eliminar_V2 field after it have unversioned
        ''' counterparts further down. Those counterparts are declared in the opposite order,
        ''' Eliminar first. Declaration order of fields has no effect on behaviour, so it cannot be
        ''' used to infer which variant goes with which.
        ''' </summary>
        Private qrySIO8_App_CapturaNotas_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_App_CapturaNotas_Eliminar_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Counterpart of Notas_CapturadasOperationCompleted further down; the two names differ
        ''' only by the _V2 suffix.
        ''' </summary>
        Private Notas_Capturadas_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The sixth Proceso_Poliza variant. It combines the V2 suffix with _Multiprecio, so a
        ''' search for Proceso_Poliza_V2 matches this field as well as
        ''' Proceso_Poliza_V2OperationCompleted.
        ''' </summary>
        Private Proceso_Poliza_V2_MultiprecioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SIO_ConsultaCredencialesServersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The operation name is all upper case. Visual Basic identifiers are case-insensitive, so
        ''' any casing written by a caller resolves to this same field and to the matching
        ''' SIO_REGISTRAVENTACONDENSADOCompleted event. This also means no second field differing
        ''' only in case could be added beside it.
        ''' </summary>
        Private SIO_REGISTRAVENTACONDENSADOOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SIO_ConsultaVentasCombustiblesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Starts a group of five colecta fields. The first two use the prefix
        ''' Guardar_colecta_FinTurno and the other three use Guarda_colecta, without the r. The V2
        ''' and _manual suffixes then make each name distinct, and each name has its own event, so
        ''' these five must be kept apart by exact spelling.
        ''' </summary>
        Private qrySIO8_Guardar_colecta_FinTurnoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Guardar_colecta_FinTurno_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Guarda_colectaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Guarda_colecta_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Guarda_colecta_manualOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' EstaActivo is the only name here without an underscore-separated prefix or suffix. Like
        ''' the rest, it has exactly one callback field and one event.
        ''' </summary>
        Private EstaActivoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' qrySIO8_VentasA30_APP_Act and qrySIO8_VentasA30_APP a few fields below are separate
        ''' names with separate events. The _Act suffix is the only difference between them.
        ''' </summary>
        Private qrySIO8_VentasA30_APP_ActOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_App_CapturaNotas_EliminarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_App_CapturaNotasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_VentasA30_APPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_ProductosPreciosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_TiposProductosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Captura_DepositosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' qrySIO_Sel_MovtosDet appears here with a _Tradicional twin. Three per-client forms
        ''' follow further down, porCte, Marino porCte and porCte_Tradicional, each with its own
        ''' field and event.
        ''' </summary>
        Private qrySIO_Sel_MovtosDetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO_Sel_MovtosDet_TradicionalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Four invoice fields follow: Filiales, Tradicional, Otros and Otros_V2. Only Otros has a
        ''' versioned form, so FacturasFiliales and FacturasTradicional each have a single
        ''' completion path.
        ''' </summary>
        Private qrySIO8_App_FacturasFilialesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_App_FacturasTradicionalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_App_FacturasOtrosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_App_FacturasOtros_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' layout and guardar_producto each come in an unversioned form and a _V2 form, giving four
        ''' independent callback fields in a row.
        ''' </summary>
        Private layoutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private layout_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private guardar_productoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private guardar_producto_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' qrySIO8_Revision_Precio_del_MES keeps MES in upper case inside an otherwise mixed-case
        ''' name. Because of case-insensitivity, a reference spelled with lower-case mes still binds
        ''' here.
        ''' </summary>
        Private qrySIO8_Revision_Precio_del_MESOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO_Sel_MovtosDetporCteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO_Marino_Sel_MovtosDetporCteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO_Sel_MovtosDetporCte_TradicionalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Detalle_Depositos has four variants in consecutive fields: the unversioned one, V2,
        ''' 2Fechas and 2Fechas_V2. The digit belongs to the name 2Fechas, not to a version suffix,
        ''' so Detalle_Depositos_2Fechas_V2 is the versioned form of Detalle_Depositos_2Fechas
        ''' rather than of Detalle_Depositos_V2.
        ''' </summary>
        Private Detalle_DepositosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Detalle_Depositos_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Detalle_Depositos_2FechasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Detalle_Depositos_2Fechas_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Suma_FacturaVales and FacturasVales differ in prefix and in the singular or plural
        ''' Factura, and each has its own field and event.
        ''' </summary>
        Private Suma_FacturaValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FacturasValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_BajaValesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' BajadeVales_clase and its _V2 form sit beside Consulta_BajaVales but share neither the
        ''' callback field nor the event with it.
        ''' </summary>
        Private BajadeVales_claseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BajadeVales_clase_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_PolizasCapturadasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' qryDetalles_Reporte_IUG and its _Servicio form are independent names, each with its own
        ''' event.
        ''' </summary>
        Private qryDetalles_Reporte_IUGOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qryDetalles_Reporte_IUG_ServicioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The four Conciliacion fields are declared in the order unversioned, V3, V4, V2. The
        ''' matching events below follow the same order. The order changes nothing at run time,
        ''' since each field is looked up only by its name.
        ''' </summary>
        Private Consulta_PolizasCapturadas_ConciliacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_PolizasCapturadas_Conciliacion_V3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_PolizasCapturadas_Conciliacion_V4OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_PolizasCapturadas_Conciliacion_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Consulta_PolizaVales_Microsip uses the name of a public accounting product as it stands.
        ''' It has one callback field and one event like the rest.
        ''' </summary>
        Private Consulta_PolizaVales_MicrosipOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_Transaccion_SDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TicketConsumoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Despachadores_ColectasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Folios_LiquidacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' sp_InsertaTransaccJob_UGSQL_APP and the next field, sp_InsertaTransaccJob_APP_UGSQL,
        ''' contain the same words with APP and UGSQL swapped. They are still distinct fields with
        ''' distinct events, so code must use the exact word order of the operation it means.
        ''' </summary>
        Private sp_InsertaTransaccJob_UGSQL_APPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sp_InsertaTransaccJob_APP_UGSQLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Busca_TransaccionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Obtiene_Total_FoliocorteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begins a run of sp_ and Transaccion_ names: TransaccionesPerdidas,
        ''' TransaccionesPendientes_UPDATE, Envio_Pendientes_1 and _2,
        ''' Transacciones_que_no_han_viajado, bitTransmitido_a_cero and Acualiza_Datos. Each is its
        ''' own operation here, even though Envio_Pendientes_1 and _2 are declared apart with
        ''' another field between them.
        ''' </summary>
        Private sp_InsertaTransaccionesPerdidas_APPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sp_TransaccionesPendientes_UPDATEOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sp_Envio_Pendientes_1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private sp_Transacciones_que_no_han_viajadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sp_Envio_Pendientes_2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Transaccion_bitTransmitido_a_ceroOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Transaccion_Acualiza_DatosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Consulta_SucursalesClientes and Consulta_Clientes_Nombre each have an unversioned form
        ''' and a V2 form. Consulta_Clientes_Numero appears only as V2, so there is no unversioned
        ''' Numero field or event to fall back on.
        ''' </summary>
        Private Consulta_SucursalesClientesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_SucursalesClientes_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_Clientes_NombreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_Clientes_Nombre_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_Clientes_Numero_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_Estacion_ValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Sel_ValesxDevengarOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Consulta_ClienteNotas and its V2 form are separate from the Notas_Capturadas pair,
        ''' despite the shared word Notas.
        ''' </summary>
        Private Consulta_ClienteNotasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_ClienteNotas_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The unversioned form of the Consulta_Poliza_VentaCombustible_V2 field declared first in
        ''' this class; each form raises through its own event.
        ''' </summary>
        Private Consulta_Poliza_VentaCombustibleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_DepositosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Poliza_CapturadaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Precios_TransmitidosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The next field ends in _v2 with a lower-case v, and its event does the same. Since
        ''' Visual Basic ignores case in identifiers,
        ''' qrySIO8_EXVT4130_Sel_Rep_ValesDet_V2OperationCompleted would name that same field, so no
        ''' separate upper-case variant can exist alongside it.
        ''' </summary>
        Private qrySIO8_EXVT4130_Sel_Rep_ValesDetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Three balanza fields follow, Anual, Mensual and DetalladoMensual. The last uses the sp_
        ''' prefix instead of qry, and a search by prefix alone therefore finds only two of them.
        ''' </summary>
        Private qryBalanzaValesAnualOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qryBalanzaValesMensualOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sp_BalanzaValesDetalladoMensualOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' qrySIO8_Transmitir_Marino and Transmitir_Poliza near the end are unrelated names with
        ''' separate callbacks and events, although both contain Transmitir.
        ''' </summary>
        Private qrySIO8_Transmitir_MarinoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Cliente_GuardayManejaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qry_Revision_Denominacion_ColectaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Notas_CapturadasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Poliza_TransmitidaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The first four Proceso_Poliza variants, the unversioned one and V2 through V4, sit here
        ''' in order. V5 and V2_Multiprecio are declared near the top of the class.
        ''' </summary>
        Private Proceso_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Proceso_Poliza_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Proceso_Poliza_V3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Proceso_Poliza_V4OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TiposCuentas and TiposCuentas_V2 are independent; subscribing to TiposCuentasCompleted
        ''' gives no notice of TiposCuentas_V2.
        ''' </summary>
        Private TiposCuentasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TiposCuentas_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begins the colecta and denominaciones queries: Denominaciones_colectas,
        ''' Consulta_Resumen_colectas with its V2, consulta_traslado in three versions,
        ''' consulta_Denominaciones, colectas_despachador_horario, Colectas_Turno and
        ''' consultas_colectas_turno_x with its V2. Mixed leading capitals do not matter to the
        ''' compiler, but every name still maps to exactly one event.
        ''' </summary>
        Private Denominaciones_colectasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_Resumen_colectasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consulta_Resumen_colectas_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' consulta_traslado is the only name in this run with three versions, unversioned, V2 and
        ''' V3, declared in that order.
        ''' </summary>
        Private consulta_trasladoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private consulta_traslado_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private consulta_traslado_V3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private consulta_DenominacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private colectas_despachador_horarioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Colectas_TurnoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private consultas_colectas_turno_xOperationCompleted As System.Threading.SendOrPostCallback
        
        Private consultas_colectas_turno_x_V2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reporte_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Reporte_Desglose_DepositoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The three ListadoNotasCondensado fields differ only by the suffixes XDIA and _detallado,
        ''' so a search for the shared stem returns all three.
        ''' </summary>
        Private qrySIO8_Rep_ListadoNotasCondensadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Rep_ListadoNotasCondensadoXDIAOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Rep_ListadoNotasCondensado_detalladoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This name joins qrySIO8 directly to EXVT4120 with no underscore, unlike the
        ''' qrySIO8_EXVT4130 fields above. A search for qrySIO8_ therefore skips it.
        ''' </summary>
        Private qrySIO8EXVT4120_Sel_Rep_Facturas03OperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Reporte_OTROSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unversioned counterpart of Registro_VentaCombustible_V2OperationCompleted near the top
        ''' of the class.
        ''' </summary>
        Private Registro_VentaCombustibleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Registro_Desgloce_DenominacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_MigrarFacturaVales_A_CreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Factura_MarinoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Registro_Detalle_Desgloce_DenominacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Revision_Polizas_PorCapturarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_Upd_ValesxDevengarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private qrySIO8_App_ConsumosValesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' From here to qrySIO_Rep_ComisionVales come the poliza and note write operations:
        ''' deletion, transmission and the encabezado, detalle and enlace records. Each has one
        ''' callback field and one event, and Registro_Enlace_Poliza additionally has the V2 form
        ''' declared near the top.
        ''' </summary>
        Private Eliminar_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Elimina_Nota_MarinaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Transmitir_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Registro_Encabezado_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Registro_Detalle_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Registro_Enlace_PolizaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the per-operation callback fields; the events below end with the same name,
        ''' keeping fields and events in one-to-one correspondence.
        ''' </summary>
        Private qrySIO_Rep_ComisionValesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records what the constructor did about credentials. It is False when the configured
        ''' address passed the check and the constructor itself set UseDefaultCredentials to True.
        ''' It is True when the check failed and UseDefaultCredentials was left as the base class
        ''' set it. Like any Boolean field it is False before the constructor body assigns it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' Runs the SoapHttpClientProtocol constructor first, so the base-class defaults exist
            ' before the lines below overwrite Url and possibly UseDefaultCredentials.
            MyBase.New
            ' The endpoint comes from the application setting DalmeVel_wsCreditos_Service1 and is
            ' read here only. To point the proxy elsewhere, change that setting or assign Url
            ' after construction; a change to the setting does not alter an instance already
            ' built.
            Me.Url = My.MySettings.Default.DalmeVel_wsCreditos_Service1
            ' Chooses the credentials path from the address just loaded. If the check returns
            ' True, for example for the configured Url, UseDefaultCredentials ends up True and the
            ' flag False. If it returns False, UseDefaultCredentials keeps its base-class value
            ' and the flag becomes True. The explicit comparison with True gives the same result
            ' as testing the Boolean directly.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' With UseDefaultCredentials set to True, requests carry the default credentials
                ' of the current security context instead of credentials supplied through the
                ' Credentials property.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Only the flag changes on this branch; the credentials setting is left for the
                ' caller to decide.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        '''<remarks/>
        Public Event Consulta_Poliza_VentaCombustible_V2Completed As Consulta_Poliza_VentaCombustible_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Eliminar_VentaCombustibleCompleted As Eliminar_VentaCombustibleCompletedEventHandler
        
        '''<remarks/>
        Public Event Registro_VentaCombustible_V2Completed As Registro_VentaCombustible_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Registro_Enlace_Poliza_V2Completed As Registro_Enlace_Poliza_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Proceso_Poliza_V5Completed As Proceso_Poliza_V5CompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_App_CapturaNotas_V2Completed As qrySIO8_App_CapturaNotas_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_App_CapturaNotas_Eliminar_V2Completed As qrySIO8_App_CapturaNotas_Eliminar_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Notas_Capturadas_V2Completed As Notas_Capturadas_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Proceso_Poliza_V2_MultiprecioCompleted As Proceso_Poliza_V2_MultiprecioCompletedEventHandler
        
        '''<remarks/>
        Public Event SIO_ConsultaCredencialesServersCompleted As SIO_ConsultaCredencialesServersCompletedEventHandler
        
        '''<remarks/>
        Public Event SIO_REGISTRAVENTACONDENSADOCompleted As SIO_REGISTRAVENTACONDENSADOCompletedEventHandler
        
        '''<remarks/>
        Public Event SIO_ConsultaVentasCombustiblesCompleted As SIO_ConsultaVentasCombustiblesCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Guardar_colecta_FinTurnoCompleted As qrySIO8_Guardar_colecta_FinTurnoCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Guardar_colecta_FinTurno_V2Completed As qrySIO8_Guardar_colecta_FinTurno_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Guarda_colectaCompleted As qrySIO8_Guarda_colectaCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Guarda_colecta_V2Completed As qrySIO8_Guarda_colecta_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Guarda_colecta_manualCompleted As qrySIO8_Guarda_colecta_manualCompletedEventHandler
        
        '''<remarks/>
        Public Event EstaActivoCompleted As EstaActivoCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_VentasA30_APP_ActCompleted As qrySIO8_VentasA30_APP_ActCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_App_CapturaNotas_EliminarCompleted As qrySIO8_App_CapturaNotas_EliminarCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_App_CapturaNotasCompleted As qrySIO8_App_CapturaNotasCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_VentasA30_APPCompleted As qrySIO8_VentasA30_APPCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_ProductosPreciosCompleted As Consulta_ProductosPreciosCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_TiposProductosCompleted As Consulta_TiposProductosCompletedEventHandler
        
        '''<remarks/>
        Public Event Captura_DepositosCompleted As Captura_DepositosCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO_Sel_MovtosDetCompleted As qrySIO_Sel_MovtosDetCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO_Sel_MovtosDet_TradicionalCompleted As qrySIO_Sel_MovtosDet_TradicionalCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_App_FacturasFilialesCompleted As qrySIO8_App_FacturasFilialesCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_App_FacturasTradicionalCompleted As qrySIO8_App_FacturasTradicionalCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_App_FacturasOtrosCompleted As qrySIO8_App_FacturasOtrosCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_App_FacturasOtros_V2Completed As qrySIO8_App_FacturasOtros_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event layoutCompleted As layoutCompletedEventHandler
        
        '''<remarks/>
        Public Event layout_V2Completed As layout_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event guardar_productoCompleted As guardar_productoCompletedEventHandler
        
        '''<remarks/>
        Public Event guardar_producto_V2Completed As guardar_producto_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Revision_Precio_del_MESCompleted As qrySIO8_Revision_Precio_del_MESCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO_Sel_MovtosDetporCteCompleted As qrySIO_Sel_MovtosDetporCteCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO_Marino_Sel_MovtosDetporCteCompleted As qrySIO_Marino_Sel_MovtosDetporCteCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO_Sel_MovtosDetporCte_TradicionalCompleted As qrySIO_Sel_MovtosDetporCte_TradicionalCompletedEventHandler
        
        '''<remarks/>
        Public Event Detalle_DepositosCompleted As Detalle_DepositosCompletedEventHandler
        
        '''<remarks/>
        Public Event Detalle_Depositos_V2Completed As Detalle_Depositos_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Detalle_Depositos_2FechasCompleted As Detalle_Depositos_2FechasCompletedEventHandler
        
        '''<remarks/>
        Public Event Detalle_Depositos_2Fechas_V2Completed As Detalle_Depositos_2Fechas_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Suma_FacturaValesCompleted As Suma_FacturaValesCompletedEventHandler
        
        '''<remarks/>
        Public Event FacturasValesCompleted As FacturasValesCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_BajaValesCompleted As Consulta_BajaValesCompletedEventHandler
        
        '''<remarks/>
        Public Event BajadeVales_claseCompleted As BajadeVales_claseCompletedEventHandler
        
        '''<remarks/>
        Public Event BajadeVales_clase_V2Completed As BajadeVales_clase_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_PolizasCapturadasCompleted As Consulta_PolizasCapturadasCompletedEventHandler
        
        '''<remarks/>
        Public Event qryDetalles_Reporte_IUGCompleted As qryDetalles_Reporte_IUGCompletedEventHandler
        
        '''<remarks/>
        Public Event qryDetalles_Reporte_IUG_ServicioCompleted As qryDetalles_Reporte_IUG_ServicioCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_PolizasCapturadas_ConciliacionCompleted As Consulta_PolizasCapturadas_ConciliacionCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_PolizasCapturadas_Conciliacion_V3Completed As Consulta_PolizasCapturadas_Conciliacion_V3CompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_PolizasCapturadas_Conciliacion_V4Completed As Consulta_PolizasCapturadas_Conciliacion_V4CompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_PolizasCapturadas_Conciliacion_V2Completed As Consulta_PolizasCapturadas_Conciliacion_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_PolizaVales_MicrosipCompleted As Consulta_PolizaVales_MicrosipCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_Transaccion_SDCompleted As Consulta_Transaccion_SDCompletedEventHandler
        
        '''<remarks/>
        Public Event TicketConsumoCompleted As TicketConsumoCompletedEventHandler
        
        '''<remarks/>
        Public Event Despachadores_ColectasCompleted As Despachadores_ColectasCompletedEventHandler
        
        '''<remarks/>
        Public Event Folios_LiquidacionesCompleted As Folios_LiquidacionesCompletedEventHandler
        
        '''<remarks/>
        Public Event sp_InsertaTransaccJob_UGSQL_APPCompleted As sp_InsertaTransaccJob_UGSQL_APPCompletedEventHandler
        
        '''<remarks/>
        Public Event sp_InsertaTransaccJob_APP_UGSQLCompleted As sp_InsertaTransaccJob_APP_UGSQLCompletedEventHandler
        
        '''<remarks/>
        Public Event Busca_TransaccionCompleted As Busca_TransaccionCompletedEventHandler
        
        '''<remarks/>
        Public Event Obtiene_Total_FoliocorteCompleted As Obtiene_Total_FoliocorteCompletedEventHandler
        
        '''<remarks/>
        Public Event sp_InsertaTransaccionesPerdidas_APPCompleted As sp_InsertaTransaccionesPerdidas_APPCompletedEventHandler
        
        '''<remarks/>
        Public Event sp_TransaccionesPendientes_UPDATECompleted As sp_TransaccionesPendientes_UPDATECompletedEventHandler
        
        '''<remarks/>
        Public Event sp_Envio_Pendientes_1Completed As sp_Envio_Pendientes_1CompletedEventHandler
        
        '''<remarks/>
        Public Event sp_Transacciones_que_no_han_viajadoCompleted As sp_Transacciones_que_no_han_viajadoCompletedEventHandler
        
        '''<remarks/>
        Public Event sp_Envio_Pendientes_2Completed As sp_Envio_Pendientes_2CompletedEventHandler
        
        '''<remarks/>
        Public Event Transaccion_bitTransmitido_a_ceroCompleted As Transaccion_bitTransmitido_a_ceroCompletedEventHandler
        
        '''<remarks/>
        Public Event Transaccion_Acualiza_DatosCompleted As Transaccion_Acualiza_DatosCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_SucursalesClientesCompleted As Consulta_SucursalesClientesCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_SucursalesClientes_V2Completed As Consulta_SucursalesClientes_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_Clientes_NombreCompleted As Consulta_Clientes_NombreCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_Clientes_Nombre_V2Completed As Consulta_Clientes_Nombre_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_Clientes_Numero_V2Completed As Consulta_Clientes_Numero_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_Estacion_ValesCompleted As Consulta_Estacion_ValesCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Sel_ValesxDevengarCompleted As qrySIO8_Sel_ValesxDevengarCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_ClienteNotasCompleted As Consulta_ClienteNotasCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_ClienteNotas_V2Completed As Consulta_ClienteNotas_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_Poliza_VentaCombustibleCompleted As Consulta_Poliza_VentaCombustibleCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_DepositosCompleted As Consulta_DepositosCompletedEventHandler
        
        '''<remarks/>
        Public Event Poliza_CapturadaCompleted As Poliza_CapturadaCompletedEventHandler
        
        '''<remarks/>
        Public Event Precios_TransmitidosCompleted As Precios_TransmitidosCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_EXVT4130_Sel_Rep_ValesDetCompleted As qrySIO8_EXVT4130_Sel_Rep_ValesDetCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2Completed As qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2CompletedEventHandler
        
        '''<remarks/>
        Public Event qryBalanzaValesAnualCompleted As qryBalanzaValesAnualCompletedEventHandler
        
        '''<remarks/>
        Public Event qryBalanzaValesMensualCompleted As qryBalanzaValesMensualCompletedEventHandler
        
        '''<remarks/>
        Public Event sp_BalanzaValesDetalladoMensualCompleted As sp_BalanzaValesDetalladoMensualCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Transmitir_MarinoCompleted As qrySIO8_Transmitir_MarinoCompletedEventHandler
        
        '''<remarks/>
        Public Event Cliente_GuardayManejaCompleted As Cliente_GuardayManejaCompletedEventHandler
        
        '''<remarks/>
        Public Event qry_Revision_Denominacion_ColectaCompleted As qry_Revision_Denominacion_ColectaCompletedEventHandler
        
        '''<remarks/>
        Public Event Notas_CapturadasCompleted As Notas_CapturadasCompletedEventHandler
        
        '''<remarks/>
        Public Event Poliza_TransmitidaCompleted As Poliza_TransmitidaCompletedEventHandler
        
        '''<remarks/>
        Public Event Proceso_PolizaCompleted As Proceso_PolizaCompletedEventHandler
        
        '''<remarks/>
        Public Event Proceso_Poliza_V2Completed As Proceso_Poliza_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Proceso_Poliza_V3Completed As Proceso_Poliza_V3CompletedEventHandler
        
        '''<remarks/>
        Public Event Proceso_Poliza_V4Completed As Proceso_Poliza_V4CompletedEventHandler
        
        '''<remarks/>
        Public Event TiposCuentasCompleted As TiposCuentasCompletedEventHandler
        
        '''<remarks/>
        Public Event TiposCuentas_V2Completed As TiposCuentas_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Denominaciones_colectasCompleted As Denominaciones_colectasCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_Resumen_colectasCompleted As Consulta_Resumen_colectasCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_Resumen_colectas_V2Completed As Consulta_Resumen_colectas_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event consulta_trasladoCompleted As consulta_trasladoCompletedEventHandler
        
        '''<remarks/>
        Public Event consulta_traslado_V2Completed As consulta_traslado_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event consulta_traslado_V3Completed As consulta_traslado_V3CompletedEventHandler
        
        '''<remarks/>
        Public Event consulta_DenominacionesCompleted As consulta_DenominacionesCompletedEventHandler
        
        '''<remarks/>
        Public Event colectas_despachador_horarioCompleted As colectas_despachador_horarioCompletedEventHandler
        
        '''<remarks/>
        Public Event Colectas_TurnoCompleted As Colectas_TurnoCompletedEventHandler
        
        '''<remarks/>
        Public Event consultas_colectas_turno_xCompleted As consultas_colectas_turno_xCompletedEventHandler
        
        '''<remarks/>
        Public Event consultas_colectas_turno_x_V2Completed As consultas_colectas_turno_x_V2CompletedEventHandler
        
        '''<remarks/>
        Public Event Reporte_PolizaCompleted As Reporte_PolizaCompletedEventHandler
        
        '''<remarks/>
        Public Event Reporte_Desglose_DepositoCompleted As Reporte_Desglose_DepositoCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Rep_ListadoNotasCondensadoCompleted As qrySIO8_Rep_ListadoNotasCondensadoCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Rep_ListadoNotasCondensadoXDIACompleted As qrySIO8_Rep_ListadoNotasCondensadoXDIACompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Rep_ListadoNotasCondensado_detalladoCompleted As qrySIO8_Rep_ListadoNotasCondensado_detalladoCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8EXVT4120_Sel_Rep_Facturas03Completed As qrySIO8EXVT4120_Sel_Rep_Facturas03CompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Reporte_OTROSCompleted As qrySIO8_Reporte_OTROSCompletedEventHandler
        
        '''<remarks/>
        Public Event Registro_VentaCombustibleCompleted As Registro_VentaCombustibleCompletedEventHandler
        
        '''<remarks/>
        Public Event Registro_Desgloce_DenominacionesCompleted As Registro_Desgloce_DenominacionesCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_MigrarFacturaVales_A_CreditoCompleted As qrySIO8_MigrarFacturaVales_A_CreditoCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Factura_MarinoCompleted As qrySIO8_Factura_MarinoCompletedEventHandler
        
        '''<remarks/>
        Public Event Registro_Detalle_Desgloce_DenominacionesCompleted As Registro_Detalle_Desgloce_DenominacionesCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Revision_Polizas_PorCapturarCompleted As qrySIO8_Revision_Polizas_PorCapturarCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_Upd_ValesxDevengarCompleted As qrySIO8_Upd_ValesxDevengarCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO8_App_ConsumosValesCompleted As qrySIO8_App_ConsumosValesCompletedEventHandler
        
        '''<remarks/>
        Public Event Eliminar_PolizaCompleted As Eliminar_PolizaCompletedEventHandler
        
        '''<remarks/>
        Public Event Elimina_Nota_MarinaCompleted As Elimina_Nota_MarinaCompletedEventHandler
        
        '''<remarks/>
        Public Event Transmitir_PolizaCompleted As Transmitir_PolizaCompletedEventHandler
        
        '''<remarks/>
        Public Event Registro_Encabezado_PolizaCompleted As Registro_Encabezado_PolizaCompletedEventHandler
        
        '''<remarks/>
        Public Event Registro_Detalle_PolizaCompleted As Registro_Detalle_PolizaCompletedEventHandler
        
        '''<remarks/>
        Public Event Registro_Enlace_PolizaCompleted As Registro_Enlace_PolizaCompletedEventHandler
        
        '''<remarks/>
        Public Event qrySIO_Rep_ComisionValesCompleted As qrySIO_Rep_ComisionValesCompletedEventHandler
        
    End Class
    
End Namespace
