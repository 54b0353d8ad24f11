Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura

    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Each event announces when the call of the same-named web method finishes. A handler only
        ''' receives completions of its own operation.
        ''' </summary>
        Public Event ModificaClienteCompleted As ModificaClienteCompletedEventHandler

        Public Event AgregarEnvioCompleted As AgregarEnvioCompletedEventHandler

        ''' <summary>
        ''' Only code inside wsFactura, in any of its partial files, can raise this event or the
        ''' others declared here. Callers outside the class can only attach and detach handlers,
        ''' with AddHandler and RemoveHandler or through a WithEvents field and Handles.
        ''' </summary>
        Public Event ObtenerArchivoCompleted As ObtenerArchivoCompletedEventHandler

        ''' <summary>
        ''' If RaiseEvent runs for this event while no handler is attached, nothing happens, so a
        ''' completion with no subscriber is silently dropped.
        ''' </summary>
        Public Event ObtenerArchivoZIPCompleted As ObtenerArchivoZIPCompletedEventHandler

        ''' <summary>
        ''' This event is separate from ObtenerArchivoCompleted above, so code that issues the ZIP
        ''' call must subscribe here to learn that the call finished.
        ''' </summary>
        Public Event CrearXMLPDFCompleted As CrearXMLPDFCompletedEventHandler

        Public Event CrearXMLCompleted As CrearXMLCompletedEventHandler

        ''' <summary>
        ''' The delegate type after As fixes the handler signature, including which event-args type
        ''' the handler receives, so changing a delegate changes every handler attached to that
        ''' event.
        ''' </summary>
        Public Event EmiteFacturaWEBCompleted As EmiteFacturaWEBCompletedEventHandler

        ''' <summary>
        ''' The cancel operations each have their own event: CancelarFactura, CancelaCFDI and
        ''' CancelarCFDICredito. A handler must be attached to the one matching the call made.
        ''' </summary>
        Public Event CancelarFacturaCompleted As CancelarFacturaCompletedEventHandler

        ''' <summary>
        ''' RegenerarFacturaCompleted, ReenviarFacturaCompleted and ReemiteFacturaCompleted are
        ''' three separate events, so one handler does not cover the others.
        ''' </summary>
        Public Event RegenerarFacturaCompleted As RegenerarFacturaCompletedEventHandler

        Public Event EliminaDireccionesCompleted As EliminaDireccionesCompletedEventHandler

        Public Event EliminaCorreosCompleted As EliminaCorreosCompletedEventHandler

        Public Event ReenviarFacturaCompleted As ReenviarFacturaCompletedEventHandler

        Public Event BorrarPDFCompleted As BorrarPDFCompletedEventHandler

        Public Event ObtienePermisosFacCompleted As ObtienePermisosFacCompletedEventHandler

        Public Event ObtenerPermisosEspecialesCompleted As ObtenerPermisosEspecialesCompletedEventHandler

        Public Event ObtieneConfEstCompleted As ObtieneConfEstCompletedEventHandler

        ''' <summary>
        ''' The station permission pair here and the general permission pair below, AgregaPermiso
        ''' and QuitarPermiso, are four separate events, and each needs its own subscription.
        ''' </summary>
        Public Event AgregaPermisoEstacionCompleted As AgregaPermisoEstacionCompletedEventHandler

        Public Event QuitarPermisoEstacionCompleted As QuitarPermisoEstacionCompletedEventHandler

        Public Event AgregaPermisoCompleted As AgregaPermisoCompletedEventHandler

        Public Event QuitarPermisoCompleted As QuitarPermisoCompletedEventHandler

        Public Event GuardaConfEstacionCompleted As GuardaConfEstacionCompletedEventHandler

        ''' <summary>
        ''' Apoderado and Anexo each have an obtain, a remove and an add event on the lines that
        ''' follow, and the two groups share no event.
        ''' </summary>
        Public Event ObtenerApoderadoCompleted As ObtenerApoderadoCompletedEventHandler

        Public Event ObtenerAnexoCompleted As ObtenerAnexoCompletedEventHandler

        Public Event QuitaApoderadoCompleted As QuitaApoderadoCompletedEventHandler

        Public Event QuitaAnexoCompleted As QuitaAnexoCompletedEventHandler

        Public Event AgregarApoderadoCompleted As AgregarApoderadoCompletedEventHandler

        Public Event AgregarAnexoCompleted As AgregarAnexoCompletedEventHandler

        ''' <summary>
        ''' Attaching the same handler twice to an event like this one makes it run twice per
        ''' completion, since a Visual Basic event keeps each attachment. RemoveHandler takes away
        ''' one attachment at a time.
        ''' </summary>
        Public Event QuitarCodigosCompleted As QuitarCodigosCompletedEventHandler

        Public Event ObtenerCodigosCompleted As ObtenerCodigosCompletedEventHandler

        Public Event ConsultaRFCCodCompleted As ConsultaRFCCodCompletedEventHandler

        Public Event ConsultaFolioFacturaCompleted As ConsultaFolioFacturaCompletedEventHandler

        Public Event AgregarCodigoCompleted As AgregarCodigoCompletedEventHandler

        Public Event ReportesValesCompleted As ReportesValesCompletedEventHandler

        Public Event ConsumirValesCompleted As ConsumirValesCompletedEventHandler

        Public Event BitacoraVersionCompleted As BitacoraVersionCompletedEventHandler

        ''' <summary>
        ''' Saving and reading the INE complement are reported by two separate events, this one and
        ''' the next.
        ''' </summary>
        Public Event GuardaComplementoINECompleted As GuardaComplementoINECompletedEventHandler

        Public Event ObtieneComplementoINECompleted As ObtieneComplementoINECompletedEventHandler

        ''' <summary>
        ''' BitacoraVersionTPVCompleted and BitacoraVersionCompleted are distinct events. Attaching
        ''' to one does not cover the other.
        ''' </summary>
        Public Event BitacoraVersionTPVCompleted As BitacoraVersionTPVCompletedEventHandler

        ''' <summary>
        ''' ValidaClienteCreditoCompleted and ObtieneClienteCreditoCompleted are separate, so a
        ''' handler on the validation event does not see completions of ObtieneClienteCredito.
        ''' </summary>
        Public Event ValidaClienteCreditoCompleted As ValidaClienteCreditoCompletedEventHandler

        Public Event ObtieneClienteCreditoCompleted As ObtieneClienteCreditoCompletedEventHandler

        Public Event ObtieneAddendaCompleted As ObtieneAddendaCompletedEventHandler

        ''' <summary>
        ''' ObtieneAddendaV2Completed is a separate event from ObtieneAddendaCompleted, so a handler
        ''' on one never sees completions of the other.
        ''' </summary>
        Public Event ObtieneAddendaV2Completed As ObtieneAddendaV2CompletedEventHandler

        Public Event CancelaCFDICompleted As CancelaCFDICompletedEventHandler

        Public Event CancelarCFDICreditoCompleted As CancelarCFDICreditoCompletedEventHandler

        Public Event ReemiteFacturaCompleted As ReemiteFacturaCompletedEventHandler

        Public Event ValidarUsuarioWSCompleted As ValidarUsuarioWSCompletedEventHandler

        ''' <summary>
        ''' The station list event here and the zone list event below are separate, so code that
        ''' needs both lists must handle both events.
        ''' </summary>
        Public Event ListaEstaciones_Desktop_EstadisticaCompleted As ListaEstaciones_Desktop_EstadisticaCompletedEventHandler

        Public Event ListaZonas_Desktop_EstadisticaCompleted As ListaZonas_Desktop_EstadisticaCompletedEventHandler

        Public Event ReservarFoliosValesCompleted As ReservarFoliosValesCompletedEventHandler

        Public Event GeneracionValesCompleted As GeneracionValesCompletedEventHandler

        ''' <summary>
        ''' GeneraValeCompleted, GeneracionValesCompleted and ReservarFoliosValesCompleted are three
        ''' distinct events. Each needs its own handler.
        ''' </summary>
        Public Event GeneraValeCompleted As GeneraValeCompletedEventHandler

    End Class

End Namespace
