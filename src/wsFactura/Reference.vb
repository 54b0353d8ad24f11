' Acts as a typed SOAP client for the wsFacturaSoap binding, taking HTTP transport and XML message
' handling from SoapHttpClientProtocol. The constructor reads the endpoint address from
' application settings. For a local file-system endpoint it also turns on default credentials
' while recording that the caller did not choose them. The shadowed Url and UseDefaultCredentials
' properties share the private useDefaultCredentialsSetExplicitly flag, so moving from a local
' endpoint to a remote one drops those automatically enabled credentials unless the caller set
' them. The class also holds one private SendOrPostCallback field per operation name and declares
' public Completed events named after several of the same operations.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsFacturaSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each field in this run is a System.Threading.SendOrPostCallback slot named after one
        ''' service operation plus OperationCompleted. None has an initializer and the constructor
        ''' does not set them, so every one is Nothing until something assigns it. The names must
        ''' stay unique within the partial class, so any new operation gets its own field rather
        ''' than reusing one.
        ''' </summary>
        Private ObtieneDatosFacturaImpECNOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneDatosFacturaImpECNRemisionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RFCExcluirIEPSValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregarUsuarioIUGOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerUsuarioIUGOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardaFacturaOtrosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EstaActivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsultaRazonSocialOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerCatalogoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReporteClientesValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneVersionMinimaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerAvisoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneServicio1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneServicio2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardarRazonSocialOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PrecioUnitarioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PrecioProductoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregarPagoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardarValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardarValesPreimpresosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerFoliosAEntregarPreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerFoliosADispersarPreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneValesDisponiblesADispersarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerValesXEstacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerBancosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneValesDatosImpOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaEstacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaEstaciones_DesktopOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaClientesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaFacturaCreditosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BuscaClientesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaCatalogoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaCiudadesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaPaisesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaEstadosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaCiudades2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerDatsCiudadOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneDireccionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneCorreosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneCorreosCBOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneClienteSIO8OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneEmpresaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same per-operation pattern as the fields above, here for the EmiteFactura operation;
        ''' there is no shared callback, so a change to one operation's handling does not touch the
        ''' others.
        ''' </summary>
        Private EmiteFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardaFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardaFacturaCreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaTiposOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneHistorialFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneDetalleHistorialFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneHistorialFacturaWEBOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneDatosFacturaImpOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneDatosFacturaImpIUGOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegistrarMovimientosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AltaClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AltaSoloClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AltaDireccionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ModificaDireccionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AltaCorreoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ModificaCorreosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AltaCorreoIndOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ModificaClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregarEnvioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerArchivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerArchivoZIPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CrearXMLPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CrearXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmiteFacturaWEBOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelarFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegenerarFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EliminaDireccionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EliminaCorreosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReenviarFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BorrarPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtienePermisosFacOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneConfEstOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregaPermisoEstacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QuitarPermisoEstacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregaPermisoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QuitarPermisoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardaConfEstacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerApoderadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerAnexoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QuitaApoderadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QuitaAnexoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregarApoderadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregarAnexoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QuitarCodigosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerCodigosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsultaRFCCodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsultaFolioFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgregarCodigoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReportesValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsumirValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BitacoraVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GuardaComplementoINEOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneComplementoINEOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BitacoraVersionTPVOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidaClienteCreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneClienteCreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneAddendaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneAddendaV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelaCFDIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelarCFDICreditoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReemiteFacturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidarUsuarioWSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaEstaciones_Desktop_EstadisticaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListaZonas_Desktop_EstadisticaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReservarFoliosValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GeneracionValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GeneraValeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GeneraValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RecepcionValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FolioCompraOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegresaValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneDenominacionesValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtieneUltimaRecepcionValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidaValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DispersaValesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidarValeACancelarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerValeACancelarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObtenerReporteDetalladoValesPreOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the per-operation callback fields. Like the rest, it is private and holds no
        ''' state beyond the delegate reference, so instances of this class share nothing through
        ''' these fields.
        ''' </summary>
        Private CancelaValeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials counts as chosen by the caller. It is False only
        ''' when the constructor enabled credentials automatically for a local endpoint. Both the
        ''' constructor's remote branch and any call to the shadowed UseDefaultCredentials setter
        ''' make it True, and from then on the Url setter leaves credentials alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Builds a client pointed at the configured endpoint and decides the starting credential
        ''' mode from whether that endpoint is local. A caller that wants another address assigns
        ''' Url afterwards, which runs the same credential check as any later change.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigns through the shadowed Url property, not MyBase.Url, so the setter's
            ' credential check runs. At this moment the flag still holds its default False, and
            ' the check compares the base class's current address with the configured one.
            Me.Url = My.MySettings.Default.DalmeVel_wsFactura_wsFactura
            ' Chooses the credential mode from the configured address. The result fixes whether a
            ' later switch of Url can silently turn default credentials back off.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Goes through the shadowed setter, which also forces
                ' useDefaultCredentialsSetExplicitly to True as a side effect. The next line must
                ' therefore come after this one to put the flag back to False and mark the
                ' credentials as automatic.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A remote starting address counts as an explicit choice, so later Url changes
                ' never reset UseDefaultCredentials for clients that started remote.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url so that changing the address can undo automatic credentials. Because
        ''' it uses Shadows rather than Overrides, code that reaches this object through a
        ''' SoapHttpClientProtocol or WebClientProtocol reference sets the base property directly
        ''' and skips this logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Clears credentials only when all three hold: the old address is local, the
                ' credentials were enabled automatically, and the new address is not local.
                ' Example: a client built with a local address has UseDefaultCredentials True and
                ' the flag False, and setting a remote Url then turns credentials off. If the
                ' caller had set UseDefaultCredentials to True beforehand, the flag is True and
                ' credentials stay on. A local-to-local or remote-to-remote change never touches
                ' them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly rather than Me.UseDefaultCredentials, because the
                    ' shadowed setter would mark the value as explicit. After this the flag stays
                    ' False, although the old address is no longer local.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The address is stored only after the check above, because the check needs the
                ' old value in MyBase.Url. Storing first would compare the new address with itself
                ' and the condition could never hold.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hides the base property so that any caller assignment, even one that repeats the current
        ''' value, is remembered as an explicit choice that a later Url change will keep. As with
        ''' Url, access through a base-class reference skips this.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Set after the base value so the flag marks the credentials as caller-chosen.
                ' Only the constructor's local branch puts it back to False.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Public notification point for the ObtieneDatosFacturaImpECN operation, typed by its own
        ''' handler delegate. Subscribers attach with AddHandler or a WithEvents variable and
        ''' Handles clause, and the event has no subscribers until one is added.
        ''' </summary>
        Public Event ObtieneDatosFacturaImpECNCompleted As ObtieneDatosFacturaImpECNCompletedEventHandler
        
        Public Event ObtieneDatosFacturaImpECNRemisionCompleted As ObtieneDatosFacturaImpECNRemisionCompletedEventHandler
        
        Public Event RFCExcluirIEPSValesCompleted As RFCExcluirIEPSValesCompletedEventHandler
        
        Public Event AgregarUsuarioIUGCompleted As AgregarUsuarioIUGCompletedEventHandler
        
        Public Event ObtenerUsuarioIUGCompleted As ObtenerUsuarioIUGCompletedEventHandler
        
        Public Event GuardaFacturaOtrosCompleted As GuardaFacturaOtrosCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for the EstaActivo operation. Like the other events here, its handler
        ''' type is declared separately for each operation, so handlers for different operations
        ''' cannot be swapped without matching delegate signatures.
        ''' </summary>
        Public Event EstaActivoCompleted As EstaActivoCompletedEventHandler
        
        Public Event ConsultaRazonSocialCompleted As ConsultaRazonSocialCompletedEventHandler
        
        Public Event ObtenerCatalogoCompleted As ObtenerCatalogoCompletedEventHandler
        
        ''' <summary>
        ''' Last event declared in this part of the class. Each event name lines up with the field
        ''' of the same operation name plus OperationCompleted, such as
        ''' ReporteClientesValesOperationCompleted, which keeps the per-operation members easy to
        ''' find together.
        ''' </summary>
        Public Event ReporteClientesValesCompleted As ReporteClientesValesCompletedEventHandler
        
    End Class
    
End Namespace
