' Declares the event-handler delegate types that two web-service client namespaces use to report
' the end of their asynchronous calls, plus one enumeration exchanged with the second service.
' Each delegate takes a sender typed Object and an argument object e, and the type of e decides
' what a subscriber can read once a call finishes. In the first namespace each handler receives
' its own operation-specific argument type. In the second, some handlers receive only
' System.ComponentModel.AsyncCompletedEventArgs, which carries just the error, the cancellation
' flag and the caller's state. No state is kept here; the types only fix the shape that raising
' code and subscribing code must agree on.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    ''' <summary>
    ''' A Delegate Sub returns nothing, so whatever the finished Vehiculo call produced can reach
    ''' subscribers only through e. Its argument type is therefore the whole contract between the
    ''' code that raises this event and every method attached to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub VehiculoCompletedEventHandler(ByVal sender As Object, ByVal e As VehiculoCompletedEventArgs)
    
    ''' <summary>
    ''' Vehiculos has its own delegate type instead of reusing the Vehiculo one because its argument
    ''' type differs. A method written for one cannot be attached to the other's event until its
    ''' second parameter matches.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub VehiculosCompletedEventHandler(ByVal sender As Object, ByVal e As VehiculosCompletedEventArgs)
    
    ''' <summary>
    ''' Changing this parameter type breaks every method bound to the event, whether attached with
    ''' AddHandler or a Handles clause. The break shows at compile time, not at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Vehiculos_WEBCompletedEventHandler(ByVal sender As Object, ByVal e As Vehiculos_WEBCompletedEventArgs)
    
    ''' <summary>
    ''' When several methods are attached to one event of this type, invoking the multicast delegate
    ''' runs them in the order they were attached. An exception thrown by one handler stops the
    ''' handlers after it from running.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub VendedoresCompletedEventHandler(ByVal sender As Object, ByVal e As VendedoresCompletedEventArgs)
    
    ''' <summary>
    ''' The delegate fixes only the parameters, not the thread a handler runs on. Any marshalling
    ''' back to a user-interface thread depends on the code that raises the VentasXLitro event, not
    ''' on this declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub VentasXLitroCompletedEventHandler(ByVal sender As Object, ByVal e As VentasXLitroCompletedEventArgs)
    
    ''' <summary>
    ''' VentasXProducto and VentasXProducto_V2 are unrelated delegate types, so raising one never
    ''' notifies handlers attached to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub VentasXProductoCompletedEventHandler(ByVal sender As Object, ByVal e As VentasXProductoCompletedEventArgs)
    
    ''' <summary>
    ''' Moving a subscriber from VentasXProducto to this _V2 event means changing both the event it
    ''' attaches to and its second parameter, which becomes VentasXProducto_V2CompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub VentasXProducto_V2CompletedEventHandler(ByVal sender As Object, ByVal e As VentasXProducto_V2CompletedEventArgs)
    
    ''' <summary>
    ''' One handler method can serve several of the Verifica events only in two cases: its second
    ''' parameter is a type that each of their argument types widens to, such as Object, or it omits
    ''' its parameters under Visual Basic's relaxed delegate conversion. Either way the handler can
    ''' no longer read operation-specific members without casting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Verifica_SerieCompletedEventHandler(ByVal sender As Object, ByVal e As Verifica_SerieCompletedEventArgs)
    
    ''' <summary>
    ''' RemoveHandler detaches a handler only if it is given a delegate to the same method on the
    ''' same target. A lambda written again at the removal point creates a new delegate and leaves
    ''' the original one attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Verifica_fecha_movimiento_llantaCompletedEventHandler(ByVal sender As Object, ByVal e As Verifica_fecha_movimiento_llantaCompletedEventArgs)
    
    ''' <summary>
    ''' Verifica_remision follows the same signature rule as its neighbours: sender As Object first,
    ''' then its own argument type. Swapping the two parameters would make every existing handler
    ''' fail to bind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Verifica_remisionCompletedEventHandler(ByVal sender As Object, ByVal e As Verifica_remisionCompletedEventArgs)
    
    ''' <summary>
    ''' Verifica_ultima_factura and Verifica_ultima_facturaV2 are separate event types with separate
    ''' argument classes. A subscriber to one is not called when the other completes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Verifica_ultima_facturaCompletedEventHandler(ByVal sender As Object, ByVal e As Verifica_ultima_facturaCompletedEventArgs)
    
    ''' <summary>
    ''' Code that moves from the Verifica_ultima_factura call to the V2 call must attach to this
    ''' event instead. Otherwise its completion handler never runs and the result is never seen.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Verifica_ultima_facturaV2CompletedEventHandler(ByVal sender As Object, ByVal e As Verifica_ultima_facturaV2CompletedEventArgs)
    
    ''' <summary>
    ''' Verifica_ultima_notacredito has its own argument type, so its handlers cannot be reused for
    ''' the Verifica_ultima_factura events without a widening parameter type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub Verifica_ultima_notacreditoCompletedEventHandler(ByVal sender As Object, ByVal e As Verifica_ultima_notacreditoCompletedEventArgs)
    
    ''' <summary>
    ''' ZonaCobranza handlers receive their data only through e. The sender parameter identifies
    ''' which client instance raised the event, which matters when several instances share one
    ''' handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ZonaCobranzaCompletedEventHandler(ByVal sender As Object, ByVal e As ZonaCobranzaCompletedEventArgs)
    
    ''' <summary>
    ''' Changing only the letter case of this delegate's name leaves Visual Basic references
    ''' compiling, since Visual Basic matches identifiers case-insensitively. Callers written in a
    ''' case-sensitive language would break.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub clientes_reporteCompletedEventHandler(ByVal sender As Object, ByVal e As clientes_reporteCompletedEventArgs)
    
    ''' <summary>
    ''' The Det and C1 variants of qryEXCC4040_Sel_Rep_Antiguedad_Ctes are distinct delegate types
    ''' with distinct argument classes. A handler meant for one report variant must be attached to
    ''' that variant's event specifically.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC4040_Sel_Rep_Antiguedad_CtesDetCompletedEventArgs)
    
    ''' <summary>
    ''' Because both qryEXCC4040 variants share a long common prefix, attaching a method to the
    ''' wrong one still fails to compile unless its parameter type is one both argument types widen
    ''' to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1CompletedEventHandler(ByVal sender As Object, ByVal e As qryEXCC4040_Sel_Rep_Antiguedad_Ctes_C1CompletedEventArgs)
    
    ''' <summary>
    ''' qryGuardaLigarITLOGVSRemision reports its outcome through its own argument type. Its handler
    ''' must read that object, not the sender, to learn how the call ended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub qryGuardaLigarITLOGVSRemisionCompletedEventHandler(ByVal sender As Object, ByVal e As qryGuardaLigarITLOGVSRemisionCompletedEventArgs)
    
    ''' <summary>
    ''' qryGuardarKMSEESS and qryKMS_X_Estacion_TADS are separate event types, even though both
    ''' names contain KMS. Their handlers are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub qryGuardarKMSEESSCompletedEventHandler(ByVal sender As Object, ByVal e As qryGuardarKMSEESSCompletedEventArgs)
    
    ''' <summary>
    ''' Renaming or removing this delegate breaks every event declared with it and every method
    ''' signature that mentions it, so it changes in step with the client class that raises it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub qryKMS_X_Estacion_TADSCompletedEventHandler(ByVal sender As Object, ByVal e As qryKMS_X_Estacion_TADSCompletedEventArgs)
    
    ''' <summary>
    ''' The qrySIE delegates each carry their own argument type. A handler for
    ''' qrySIE_App_NotasCredito cannot be attached to qrySIE_SEL_FacturaNotaCredito unless its
    ''' second parameter widens from both types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub qrySIE_App_NotasCreditoCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIE_App_NotasCreditoCompletedEventArgs)
    
    ''' <summary>
    ''' A handler of this type should check the completion data before using any result. The
    ''' delegate itself gives no guarantee that the call succeeded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub qrySIE_SEL_FacturaNotaCreditoCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIE_SEL_FacturaNotaCreditoCompletedEventArgs)
    
    ''' <summary>
    ''' qrySIE_Sel_Facturas_01_L keeps its suffix in the type name, so the event, its argument class
    ''' and this delegate must all be renamed together to stay consistent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub qrySIE_Sel_Facturas_01_LCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIE_Sel_Facturas_01_LCompletedEventArgs)
    
    ''' <summary>
    ''' qrySIE_Sel_SaldosCteDeptoArea follows the same (Object, argument) shape as the others, so
    ''' one generic logging method taking (Object, Object) can attach to it through Visual Basic's
    ''' relaxed delegate conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub qrySIE_Sel_SaldosCteDeptoAreaCompletedEventHandler(ByVal sender As Object, ByVal e As qrySIE_Sel_SaldosCteDeptoAreaCompletedEventArgs)
    
    ''' <summary>
    ''' The leading underscore in qry_MovimientosBancarios_Cliente is part of the identifier.
    ''' References must spell it exactly, apart from letter case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub qry_MovimientosBancarios_ClienteCompletedEventHandler(ByVal sender As Object, ByVal e As qry_MovimientosBancarios_ClienteCompletedEventArgs)
    
    ''' <summary>
    ''' qry_Rpt_Ventas and the rpt delegates below are separate types, even where their names look
    ''' alike.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub qry_Rpt_VentasCompletedEventHandler(ByVal sender As Object, ByVal e As qry_Rpt_VentasCompletedEventArgs)
    
    ''' <summary>
    ''' rptIVAxRepercutir, rptNotasCredito and rptRetenciones each have their own argument type.
    ''' Code that displays any of the three reports through one method needs a widening parameter
    ''' type or a separate handler for each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub rptIVAxRepercutirCompletedEventHandler(ByVal sender As Object, ByVal e As rptIVAxRepercutirCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub rptNotasCreditoCompletedEventHandler(ByVal sender As Object, ByVal e As rptNotasCreditoCompletedEventArgs)
    
    ''' <summary>
    ''' Rules for attaching rptRetenciones handlers are the same as for the other report delegates:
    ''' the second parameter must match or widen from rptRetencionesCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub rptRetencionesCompletedEventHandler(ByVal sender As Object, ByVal e As rptRetencionesCompletedEventArgs)
    
    ''' <summary>
    ''' validacion and validacion_sio8 are distinct events. A subscriber to the first is not called
    ''' when the _sio8 call finishes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub validacionCompletedEventHandler(ByVal sender As Object, ByVal e As validacionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub validacion_sio8CompletedEventHandler(ByVal sender As Object, ByVal e As validacion_sio8CompletedEventArgs)
    
    ''' <summary>
    ''' verifica_factura, in lower case, is a different type from Verifica_ultima_factura. Visual
    ''' Basic's case-insensitivity does not merge them, because their full names differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub verifica_facturaCompletedEventHandler(ByVal sender As Object, ByVal e As verifica_facturaCompletedEventArgs)
    
End Namespace

Namespace wsFactura
    
    ''' <summary>
    ''' AgregaPermiso gets only AsyncCompletedEventArgs, so its operation hands back no value. A
    ''' handler learns success only from e.Error being Nothing and e.Cancelled being False, and
    ''' e.UserState returns whatever object was supplied when the call started.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub AgregaPermisoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' AgregaPermiso and AgregaPermisoEstacion are distinct delegate types with identical
    ''' parameters. A single method taking (Object, AsyncCompletedEventArgs) can be attached to both
    ''' events, and it then needs e.UserState or the sender to tell which call finished.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub AgregaPermisoEstacionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' With no result to read, ignoring e in an AgregarAnexo handler means a failure in e.Error
    ''' goes unnoticed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub AgregarAnexoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub AgregarApoderadoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' AgregarCodigo is another no-result completion. Its handler has nothing beyond Error,
    ''' Cancelled and UserState to inspect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub AgregarCodigoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Unlike the Agregar delegates around it, AgregarEnvio takes its own argument type. A method
    ''' written with an AsyncCompletedEventArgs parameter for AgregarAnexo binds here only if
    ''' AgregarEnvioCompletedEventArgs widens to that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub AgregarEnvioCompletedEventHandler(ByVal sender As Object, ByVal e As AgregarEnvioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub AgregarPagoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub AgregarUsuarioIUGCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' AltaCliente and AltaSoloCliente are separate event types with separate argument classes.
    ''' Code switching between the two calls must switch its event subscription too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub AltaClienteCompletedEventHandler(ByVal sender As Object, ByVal e As AltaClienteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub AltaCorreoCompletedEventHandler(ByVal sender As Object, ByVal e As AltaCorreoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub AltaCorreoIndCompletedEventHandler(ByVal sender As Object, ByVal e As AltaCorreoIndCompletedEventArgs)
    
    ''' <summary>
    ''' AltaDireccion carries its own argument type, so address and client registration completions
    ''' cannot share a handler unless its parameter type widens from both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub AltaDireccionCompletedEventHandler(ByVal sender As Object, ByVal e As AltaDireccionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub AltaSoloClienteCompletedEventHandler(ByVal sender As Object, ByVal e As AltaSoloClienteCompletedEventArgs)
    
    ''' <summary>
    ''' BitacoraVersion and BitacoraVersionTPV both end with plain AsyncCompletedEventArgs. One
    ''' handler can serve both, and e.UserState is the only built-in way to tell the two calls
    ''' apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub BitacoraVersionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub BitacoraVersionTPVCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' BorrarPDF reports no value. If the handler does not check e.Error, a failed call looks the
    ''' same as one that succeeded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub BorrarPDFCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' BuscaClientes has its own argument type, so its results reach subscribers only through that
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub BuscaClientesCompletedEventHandler(ByVal sender As Object, ByVal e As BuscaClientesCompletedEventArgs)
    
    ''' <summary>
    ''' CancelaCFDI, CancelaVale, CancelarCFDICredito and CancelarFactura are four unrelated
    ''' delegate types. A cancellation handler written for one must be rewritten or widened before
    ''' it can be attached to another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub CancelaCFDICompletedEventHandler(ByVal sender As Object, ByVal e As CancelaCFDICompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub CancelaValeCompletedEventHandler(ByVal sender As Object, ByVal e As CancelaValeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub CancelarCFDICreditoCompletedEventHandler(ByVal sender As Object, ByVal e As CancelarCFDICreditoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub CancelarFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As CancelarFacturaCompletedEventArgs)
    
    ''' <summary>
    ''' XmlSerializer writes a Catalogos value as the member's name, so the names are the form
    ''' exchanged with the service. Renaming a member changes the XML text and breaks agreement with
    ''' the other side.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0")>  _
    Public Enum Catalogos
        
        ''' <summary>
        ''' With no explicit values, the members number from zero. Actividades is 0, which is also
        ''' the default of any Catalogos variable that was never assigned.
        ''' </summary>
        Actividades
        
        Giros
        
        ''' <summary>
        ''' Identificaciones takes the implicit value 2, following Actividades = 0 and Giros = 1.
        ''' </summary>
        Identificaciones
        
        ''' <summary>
        ''' Paises is 3 only because of its position. Inserting a member above it would make it 4
        ''' for code that stores the integer, while its XML text stays the same.
        ''' </summary>
        Paises
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ConsultaFolioFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaFolioFacturaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ConsultaRFCCodCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaRFCCodCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ConsultaRazonSocialCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaRazonSocialCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ConsumirValesCompletedEventHandler(ByVal sender As Object, ByVal e As ConsumirValesCompletedEventArgs)
    
    ''' <summary>
    ''' CrearXML and CrearXMLPDF are distinct events with their own argument types. A subscriber
    ''' waiting for the PDF variant is not called when the plain XML call completes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub CrearXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CrearXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub CrearXMLPDFCompletedEventHandler(ByVal sender As Object, ByVal e As CrearXMLPDFCompletedEventArgs)
    
    ''' <summary>
    ''' DispersaVales reports through its own argument type, separate from the GeneraVale and
    ''' ObtieneValesDisponiblesADispersar completions declared below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub DispersaValesCompletedEventHandler(ByVal sender As Object, ByVal e As DispersaValesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub EliminaCorreosCompletedEventHandler(ByVal sender As Object, ByVal e As EliminaCorreosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub EliminaDireccionesCompletedEventHandler(ByVal sender As Object, ByVal e As EliminaDireccionesCompletedEventArgs)
    
    ''' <summary>
    ''' EmiteFactura and EmiteFacturaWEB are separate types, so one completion handler for both
    ''' needs a parameter type that widens from both argument classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub EmiteFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As EmiteFacturaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub EmiteFacturaWEBCompletedEventHandler(ByVal sender As Object, ByVal e As EmiteFacturaWEBCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub FolioCompraCompletedEventHandler(ByVal sender As Object, ByVal e As FolioCompraCompletedEventArgs)
    
    ''' <summary>
    ''' GeneraVale, GeneraVales and GeneracionVales are three different delegate types with three
    ''' argument classes. Choosing the wrong event leaves the intended handler never called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GeneraValeCompletedEventHandler(ByVal sender As Object, ByVal e As GeneraValeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GeneraValesCompletedEventHandler(ByVal sender As Object, ByVal e As GeneraValesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GeneracionValesCompletedEventHandler(ByVal sender As Object, ByVal e As GeneracionValesCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaComplementoINE and GuardaConfEstacion return no value, so only Error, Cancelled and
    ''' UserState describe how the call ended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaComplementoINECompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaConfEstacionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' GuardaFactura, GuardaFacturaCredito and GuardaFacturaOtros each have their own argument
    ''' type. Their handlers are not interchangeable without a widening parameter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaFacturaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaFacturaCreditoCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaFacturaCreditoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardaFacturaOtrosCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaFacturaOtrosCompletedEventArgs)
    
    ''' <summary>
    ''' GuardarRazonSocial, GuardarVales and GuardarValesPreimpresos all use
    ''' AsyncCompletedEventArgs. One shared handler compiles for all three, but it must use
    ''' e.UserState or the sender to know which save finished.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardarRazonSocialCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardarValesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub GuardarValesPreimpresosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' ListaCatalogo has its own argument type; nothing in this declaration ties it to the
    ''' Catalogos enumeration above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListaCatalogoCompletedEventHandler(ByVal sender As Object, ByVal e As ListaCatalogoCompletedEventArgs)
    
    ''' <summary>
    ''' ListaCiudades2 is declared before ListaCiudades. Declaration order inside a namespace has no
    ''' effect on which handlers bind where.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListaCiudades2CompletedEventHandler(ByVal sender As Object, ByVal e As ListaCiudades2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListaCiudadesCompletedEventHandler(ByVal sender As Object, ByVal e As ListaCiudadesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListaClientesCompletedEventHandler(ByVal sender As Object, ByVal e As ListaClientesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListaEstacionesCompletedEventHandler(ByVal sender As Object, ByVal e As ListaEstacionesCompletedEventArgs)
    
    ''' <summary>
    ''' ListaEstaciones_Desktop and ListaEstaciones_Desktop_Estadistica are distinct types, as is
    ''' the plain ListaEstaciones. A subscriber must match the exact variant whose call it started.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListaEstaciones_DesktopCompletedEventHandler(ByVal sender As Object, ByVal e As ListaEstaciones_DesktopCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListaEstaciones_Desktop_EstadisticaCompletedEventHandler(ByVal sender As Object, ByVal e As ListaEstaciones_Desktop_EstadisticaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListaEstadosCompletedEventHandler(ByVal sender As Object, ByVal e As ListaEstadosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListaFacturaCreditosCompletedEventHandler(ByVal sender As Object, ByVal e As ListaFacturaCreditosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListaPaisesCompletedEventHandler(ByVal sender As Object, ByVal e As ListaPaisesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListaTiposCompletedEventHandler(ByVal sender As Object, ByVal e As ListaTiposCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ListaZonas_Desktop_EstadisticaCompletedEventHandler(ByVal sender As Object, ByVal e As ListaZonas_Desktop_EstadisticaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ModificaClienteCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaClienteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ModificaCorreosCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaCorreosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ModificaDireccionCompletedEventHandler(ByVal sender As Object, ByVal e As ModificaDireccionCompletedEventArgs)
    
    ''' <summary>
    ''' ObtenerAnexo through ObtenerValesXEstacion each carry their own argument type, so results
    ''' such as a file from ObtenerArchivo or ObtenerArchivoZIP reach the handler only through that
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerAnexoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerAnexoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerApoderadoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerApoderadoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerArchivoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerArchivoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerArchivoZIPCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerArchivoZIPCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerAvisoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerAvisoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerBancosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerBancosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerCatalogoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCatalogoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerCodigosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCodigosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerDatsCiudadCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerDatsCiudadCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerFoliosADispersarPreCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerFoliosADispersarPreCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerFoliosAEntregarPreCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerFoliosAEntregarPreCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPermisosEspecialesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerReporteDetalladoValesPreCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerReporteDetalladoValesPreCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerUsuarioIUGCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerUsuarioIUGCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerValeACancelarCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerValeACancelarCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtenerValesXEstacionCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerValesXEstacionCompletedEventArgs)
    
    ''' <summary>
    ''' ObtieneAddenda and ObtieneAddendaV2 are unrelated delegate types. Switching to the V2 call
    ''' means changing both the subscribed event and the handler's second parameter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneAddendaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneAddendaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneAddendaV2CompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneAddendaV2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneClienteCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneClienteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneClienteCreditoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneClienteCreditoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneClienteSIO8CompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneClienteSIO8CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneComplementoINECompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneComplementoINECompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneConfEstCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneConfEstCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneCorreosCBCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneCorreosCBCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneCorreosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneCorreosCompletedEventArgs)
    
    ''' <summary>
    ''' The four ObtieneDatosFacturaImp variants, plain, ECN, ECNRemision and IUG, are separate
    ''' events. A handler attached to one is not invoked when another completes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneDatosFacturaImpCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDatosFacturaImpCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneDatosFacturaImpECNCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDatosFacturaImpECNCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneDatosFacturaImpECNRemisionCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDatosFacturaImpECNRemisionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneDatosFacturaImpIUGCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDatosFacturaImpIUGCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneDenominacionesValesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDenominacionesValesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneDetalleHistorialFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDetalleHistorialFacturaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneDireccionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDireccionesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneEmpresaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneEmpresaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneHistorialFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneHistorialFacturaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneHistorialFacturaWEBCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneHistorialFacturaWEBCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtienePermisosFacCompletedEventHandler(ByVal sender As Object, ByVal e As ObtienePermisosFacCompletedEventArgs)
    
    ''' <summary>
    ''' ObtieneServicio1 and ObtieneServicio2 differ only by their numeric suffix, yet they are
    ''' distinct types with distinct argument classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneServicio1CompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneServicio1CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneServicio2CompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneServicio2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneTicketCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneTicketCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneUltimaRecepcionValesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneUltimaRecepcionValesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneValesDatosImpCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneValesDatosImpCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneValesDisponiblesADispersarCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneValesDisponiblesADispersarCompletedEventArgs)
    
    ''' <summary>
    ''' ObtieneVersionMinima follows the same pattern as the rest: its result, if any, arrives only
    ''' through ObtieneVersionMinimaCompletedEventArgs, so callers must read e rather than expect a
    ''' return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0")>  _
    Public Delegate Sub ObtieneVersionMinimaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneVersionMinimaCompletedEventArgs)
    
End Namespace
