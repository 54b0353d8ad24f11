' Calls remote SOAP operations over HTTP through the inherited SoapHttpClientProtocol, and offers
' each operation as a blocking function and as an event-based asynchronous pair. A blocking call
' packs its arguments into an object array in declared order and passes them to Invoke under the
' operation's method name. It then casts the first result element to the declared return type. An
' asynchronous call creates one completion delegate per operation on first use and starts
' InvokeAsync with the caller's userState; the matching On...OperationCompleted handler later
' turns the library's InvokeCompletedEventArgs into that operation's own Completed event. Failures
' and cancellations of async calls arrive only through those event arguments, never as exceptions
' from the Async method.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    Partial Public Class wsFactura
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub BitacoraVersionTPVAsync(ByVal Maquina As String, ByVal DireccionIP As String, ByVal Version As String, ByVal userState As Object)
            ' The completion delegate field starts out as Nothing and is filled on first use.
            ' Every later BitacoraVersionTPV call on this instance then reuses the same delegate
            ' instead of allocating a new one.
            If (Me.BitacoraVersionTPVOperationCompleted Is Nothing) Then
                Me.BitacoraVersionTPVOperationCompleted = AddressOf Me.OnBitacoraVersionTPVOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background; its outcome
            ' reaches OnBitacoraVersionTPVOperationCompleted. The string must equal the name of
            ' the proxy method that carries this operation's SOAP attribute, because the protocol
            ' finds the SOAP metadata by that name. userState comes back unchanged in the
            ' completion arguments, so callers can tell overlapping calls apart, and CancelAsync
            ' takes it as the key to cancel this call.
            Me.InvokeAsync("BitacoraVersionTPV", New Object() {Maquina, DireccionIP, Version}, Me.BitacoraVersionTPVOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the background call ends, whether it succeeded, faulted or was cancelled. arg
        ''' is typed Object to fit the callback signature that InvokeAsync expects, so it is cast
        ''' back to InvokeCompletedEventArgs below.
        ''' </summary>
        Private Sub OnBitacoraVersionTPVOperationCompleted(ByVal arg As Object)
            ' BitacoraVersionTPVCompletedEvent is the hidden backing delegate VB creates for the
            ' BitacoraVersionTPVCompleted event. This test skips building event arguments when no
            ' handler is attached, and in that case the outcome, including any error, is dropped
            ' silently.
            If (Not (Me.BitacoraVersionTPVCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState are forwarded. Plain AsyncCompletedEventArgs
                ' has no Results, so whatever the server returns for this operation never reaches
                ' handlers, and a handler learns only whether the call failed or was cancelled.
                RaiseEvent BitacoraVersionTPVCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidaClienteCredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaClienteCredito(ByVal intclienteUnico As Integer, ByVal intzona As Integer, ByVal intdepto As Integer) As String
            ' Invoke blocks until the response arrives and throws on transport failures or SOAP
            ' faults instead of returning. The attribute uses Wrapped style with no XML renaming
            ' attributes, so each parameter name becomes a request element name. Renaming
            ' intclienteUnico, intzona or intdepto therefore changes what the server receives.
            Dim results() As Object = Me.Invoke("ValidaClienteCredito", New Object() {intclienteUnico, intzona, intdepto})
            ' In a wrapped response, results holds the return value first, followed by any out
            ' parameters; this operation has none. The server's string is returned untouched, and
            ' it can be Nothing if the response carries no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidaClienteCreditoAsync(ByVal intclienteUnico As Integer, ByVal intzona As Integer, ByVal intdepto As Integer)
            ' This convenience overload passes Nothing as userState. Completions from several
            ' overlapping calls made through it cannot be matched to their calls by state.
            Me.ValidaClienteCreditoAsync(intclienteUnico, intzona, intdepto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidaClienteCreditoAsync(ByVal intclienteUnico As Integer, ByVal intzona As Integer, ByVal intdepto As Integer, ByVal userState As Object)
            ' The same lazy setup as for the other operations: the delegate is created once per
            ' proxy instance and then reused for every async ValidaClienteCredito call.
            If (Me.ValidaClienteCreditoOperationCompleted Is Nothing) Then
                Me.ValidaClienteCreditoOperationCompleted = AddressOf Me.OnValidaClienteCreditoOperationCompleted
            End If
            ' The Integer arguments are boxed into the array here, so later changes to the
            ' caller's variables do not alter a request already started.
            Me.InvokeAsync("ValidaClienteCredito", New Object() {intclienteUnico, intzona, intdepto}, Me.ValidaClienteCreditoOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidaClienteCreditoOperationCompleted(ByVal arg As Object)
            ' Checking the event's backing field first avoids the cast and the allocation of event
            ' arguments when nobody listens.
            If (Not (Me.ValidaClienteCreditoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array goes into ValidaClienteCreditoCompletedEventArgs, not
                ' just its first element. When Error is set, the array is not a successful reply
                ' and handlers should not read a result from it.
                RaiseEvent ValidaClienteCreditoCompleted(Me, New ValidaClienteCreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneClienteCredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneClienteCredito(ByVal intEmpresa As String, ByVal intDepto As Integer, ByVal strrfc As String, ByVal intArea As Integer, ByVal intZona As Integer) As ClienteCredito
            ' intEmpresa is declared String despite its prefix, so it is serialized as text. The
            ' five values go out in exactly this order, under these parameter names.
            Dim results() As Object = Me.Invoke("ObtieneClienteCredito", New Object() {intEmpresa, intDepto, strrfc, intArea, intZona})
            ' CType assumes the XmlSerializer built a ClienteCredito from the response element. A
            ' missing or nil element yields Nothing, which callers must handle before reading any
            ' member.
            Return CType(results(0),ClienteCredito)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneClienteCreditoAsync(ByVal intEmpresa As String, ByVal intDepto As Integer, ByVal strrfc As String, ByVal intArea As Integer, ByVal intZona As Integer)
            ' Forwards all five arguments unchanged and supplies Nothing as the state object.
            Me.ObtieneClienteCreditoAsync(intEmpresa, intDepto, strrfc, intArea, intZona, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneClienteCreditoAsync(ByVal intEmpresa As String, ByVal intDepto As Integer, ByVal strrfc As String, ByVal intArea As Integer, ByVal intZona As Integer, ByVal userState As Object)
            ' ObtieneClienteCreditoOperationCompleted is assigned only once, then routes every
            ' async ObtieneClienteCredito completion on this instance to
            ' OnObtieneClienteCreditoOperationCompleted.
            If (Me.ObtieneClienteCreditoOperationCompleted Is Nothing) Then
                Me.ObtieneClienteCreditoOperationCompleted = AddressOf Me.OnObtieneClienteCreditoOperationCompleted
            End If
            ' The argument array must match the order used by the blocking ObtieneClienteCredito
            ' call: intEmpresa, intDepto, strrfc, intArea, intZona.
            Me.InvokeAsync("ObtieneClienteCredito", New Object() {intEmpresa, intDepto, strrfc, intArea, intZona}, Me.ObtieneClienteCreditoOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneClienteCreditoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneClienteCreditoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' InvokeAsync posts completion through the synchronization context that was
                ' current when the call started. In a Windows Forms caller, this event is
                ' therefore raised on the thread that made the call, and handlers may touch
                ' controls directly.
                RaiseEvent ObtieneClienteCreditoCompleted(Me, New ObtieneClienteCreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneAddenda", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneAddenda(ByVal strRFCCliente As String, ByVal strnovale As String, ByVal strMonto As String) As String
            ' strMonto is a String, not a number, so the amount travels exactly as the caller
            ' formatted it. For example, "1234.50" and "1234,50" both reach the server unchanged,
            ' and a locale-dependent separator is not normalized here.
            Dim results() As Object = Me.Invoke("ObtieneAddenda", New Object() {strRFCCliente, strnovale, strMonto})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneAddendaAsync(ByVal strRFCCliente As String, ByVal strnovale As String, ByVal strMonto As String)
            ' Convenience overload with Nothing as state; the three strings pass through as they
            ' are.
            Me.ObtieneAddendaAsync(strRFCCliente, strnovale, strMonto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneAddendaAsync(ByVal strRFCCliente As String, ByVal strnovale As String, ByVal strMonto As String, ByVal userState As Object)
            ' The completion delegate for ObtieneAddenda is separate from the one for
            ' ObtieneAddendaV2, so each operation's results go to its own event.
            If (Me.ObtieneAddendaOperationCompleted Is Nothing) Then
                Me.ObtieneAddendaOperationCompleted = AddressOf Me.OnObtieneAddendaOperationCompleted
            End If
            Me.InvokeAsync("ObtieneAddenda", New Object() {strRFCCliente, strnovale, strMonto}, Me.ObtieneAddendaOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneAddendaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneAddendaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ObtieneAddendaCompletedEventArgs receives the raw Results array along with the
                ' error and cancel information, so its result must not be read when Error is set.
                RaiseEvent ObtieneAddendaCompleted(Me, New ObtieneAddendaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtieneAddendaV2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneAddendaV2(ByVal strRFCCliente As String, ByVal strnovale As String, ByVal strMonto As String, ByVal FechaConsumo As Date) As String
            ' The first three parameters match ObtieneAddenda in the same order. FechaConsumo is a
            ' Date, so XmlSerializer writes it as an xsd:dateTime value rather than as
            ' caller-formatted text.
            Dim results() As Object = Me.Invoke("ObtieneAddendaV2", New Object() {strRFCCliente, strnovale, strMonto, FechaConsumo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneAddendaV2Async(ByVal strRFCCliente As String, ByVal strnovale As String, ByVal strMonto As String, ByVal FechaConsumo As Date)
            ' FechaConsumo is a value type passed ByVal, so the Date sent is the one given at call
            ' time.
            Me.ObtieneAddendaV2Async(strRFCCliente, strnovale, strMonto, FechaConsumo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneAddendaV2Async(ByVal strRFCCliente As String, ByVal strnovale As String, ByVal strMonto As String, ByVal FechaConsumo As Date, ByVal userState As Object)
            If (Me.ObtieneAddendaV2OperationCompleted Is Nothing) Then
                Me.ObtieneAddendaV2OperationCompleted = AddressOf Me.OnObtieneAddendaV2OperationCompleted
            End If
            ' The Date is boxed into the array alongside the strings. Swapping positions here
            ' would send values under the wrong element names, because the order must follow the
            ' declared parameters.
            Me.InvokeAsync("ObtieneAddendaV2", New Object() {strRFCCliente, strnovale, strMonto, FechaConsumo}, Me.ObtieneAddendaV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnObtieneAddendaV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneAddendaV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the other operations, this handler runs only through the delegate set up
                ' in ObtieneAddendaV2Async. Calling the blocking ObtieneAddendaV2 never raises
                ' this event.
                RaiseEvent ObtieneAddendaV2Completed(Me, New ObtieneAddendaV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CancelaCFDI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelaCFDI(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer) As String
            ' Factura is an Integer, so it is sent as a number, while RFC and LetraFolio go as
            ' text. The array must stay in the order RFC, LetraFolio, Factura to match the
            ' declaration.
            Dim results() As Object = Me.Invoke("CancelaCFDI", New Object() {RFC, LetraFolio, Factura})
            ' The outcome of the cancellation comes back as a String, and this proxy does not
            ' interpret it. Callers must read whatever text the service returns to know whether
            ' the cancellation took effect.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CancelaCFDIAsync(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer)
            Me.CancelaCFDIAsync(RFC, LetraFolio, Factura, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelaCFDIAsync(ByVal RFC As String, ByVal LetraFolio As String, ByVal Factura As Integer, ByVal userState As Object)
            ' Filled on first use; later CancelaCFDIAsync calls share this delegate and differ
            ' only by their userState.
            If (Me.CancelaCFDIOperationCompleted Is Nothing) Then
                Me.CancelaCFDIOperationCompleted = AddressOf Me.OnCancelaCFDIOperationCompleted
            End If
            Me.InvokeAsync("CancelaCFDI", New Object() {RFC, LetraFolio, Factura}, Me.CancelaCFDIOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelaCFDIOperationCompleted(ByVal arg As Object)
            If (Not (Me.CancelaCFDICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the service's string inside CancelaCFDICompletedEventArgs,
                ' together with any exception from the call.
                RaiseEvent CancelaCFDICompleted(Me, New CancelaCFDICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CancelarCFDICredito", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelarCFDICredito(ByVal UUID As String, ByVal RFC As String, ByVal FechaEmision As String) As Object
            ' Unlike ObtieneAddendaV2, this operation takes its date, FechaEmision, as a String.
            ' Its format is whatever the caller supplies, and no Date conversion happens here.
            Dim results() As Object = Me.Invoke("CancelarCFDICredito", New Object() {UUID, RFC, FechaEmision})
            ' The declared return type is Object and results(0) is returned without a cast. Its
            ' runtime type depends on what the XmlSerializer produced from the response, so
            ' callers must test it before use.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CancelarCFDICreditoAsync(ByVal UUID As String, ByVal RFC As String, ByVal FechaEmision As String)
            Me.CancelarCFDICreditoAsync(UUID, RFC, FechaEmision, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelarCFDICreditoAsync(ByVal UUID As String, ByVal RFC As String, ByVal FechaEmision As String, ByVal userState As Object)
            ' Same once-only delegate setup, keyed to CancelarCFDICredito.
            If (Me.CancelarCFDICreditoOperationCompleted Is Nothing) Then
                Me.CancelarCFDICreditoOperationCompleted = AddressOf Me.OnCancelarCFDICreditoOperationCompleted
            End If
            Me.InvokeAsync("CancelarCFDICredito", New Object() {UUID, RFC, FechaEmision}, Me.CancelarCFDICreditoOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelarCFDICreditoOperationCompleted(ByVal arg As Object)
            If (Not (Me.CancelarCFDICreditoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The untyped result also reaches handlers inside the Results array of
                ' CancelarCFDICreditoCompletedEventArgs, so handlers face the same type check as
                ' synchronous callers.
                RaiseEvent CancelarCFDICreditoCompleted(Me, New CancelarCFDICreditoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReemiteFactura", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReemiteFactura(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String) As String
            ' This operation takes the same kinds of values as CancelaCFDI but in a different
            ' order, with Factura first. The array must follow this method's own parameter order,
            ' not CancelaCFDI's.
            Dim results() As Object = Me.Invoke("ReemiteFactura", New Object() {Factura, LetraFolio, RFCEmpresa})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReemiteFacturaAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String)
            ' Supplies Nothing as state, so overlapping reissue requests made through this
            ' overload cannot be distinguished in their Completed events.
            Me.ReemiteFacturaAsync(Factura, LetraFolio, RFCEmpresa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReemiteFacturaAsync(ByVal Factura As Integer, ByVal LetraFolio As String, ByVal RFCEmpresa As String, ByVal userState As Object)
            If (Me.ReemiteFacturaOperationCompleted Is Nothing) Then
                Me.ReemiteFacturaOperationCompleted = AddressOf Me.OnReemiteFacturaOperationCompleted
            End If
            ' userState is also what CancelAsync matches on to abandon this particular reissue
            ' request before it completes.
            Me.InvokeAsync("ReemiteFactura", New Object() {Factura, LetraFolio, RFCEmpresa}, Me.ReemiteFacturaOperationCompleted, userState)
        End Sub
        
        Private Sub OnReemiteFacturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReemiteFacturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ReemiteFacturaCompletedEventArgs wraps the Results array, so the returned string
                ' is available to handlers only when the call did not fail or get cancelled.
                RaiseEvent ReemiteFacturaCompleted(Me, New ReemiteFacturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidarUsuarioWS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidarUsuarioWS(ByVal Usuario As String, ByVal Pass As String, ByVal Metodo As String) As Boolean
            ' Usuario, Pass and Metodo are sent in this order as three string elements inside the
            ' wrapped request.
            Dim results() As Object = Me.Invoke("ValidarUsuarioWS", New Object() {Usuario, Pass, Metodo})
            ' CType converts the first result to Boolean. Under VB conversion rules a Nothing
            ' value becomes False, so a missing result reads the same as a rejected validation.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidarUsuarioWSAsync(ByVal Usuario As String, ByVal Pass As String, ByVal Metodo As String)
            ' Forwards with Nothing as state; the three strings are passed on unchanged.
            Me.ValidarUsuarioWSAsync(Usuario, Pass, Metodo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidarUsuarioWSAsync(ByVal Usuario As String, ByVal Pass As String, ByVal Metodo As String, ByVal userState As Object)
            If (Me.ValidarUsuarioWSOperationCompleted Is Nothing) Then
                Me.ValidarUsuarioWSOperationCompleted = AddressOf Me.OnValidarUsuarioWSOperationCompleted
            End If
            ' The validation result arrives later in ValidarUsuarioWSCompleted, so code that must
            ' wait for it should use the blocking ValidarUsuarioWS instead.
            Me.InvokeAsync("ValidarUsuarioWS", New Object() {Usuario, Pass, Metodo}, Me.ValidarUsuarioWSOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidarUsuarioWSOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidarUsuarioWSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply stays boxed inside Results until
                ' ValidarUsuarioWSCompletedEventArgs exposes it to handlers.
                RaiseEvent ValidarUsuarioWSCompleted(Me, New ValidarUsuarioWSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaEstaciones_Desktop_Estadistica", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaEstaciones_Desktop_Estadistica(ByVal Usuario As String, ByVal Zona As Integer) As Estacion()
            ' Usuario is sent as text and Zona as an Integer. The reply is deserialized as an
            ' array of Estacion.
            Dim results() As Object = Me.Invoke("ListaEstaciones_Desktop_Estadistica", New Object() {Usuario, Zona})
            ' The cast succeeds only if the serializer produced an Estacion array. An empty list
            ' can come back either as a zero-length array or as Nothing, so callers should check
            ' for both before looping.
            Return CType(results(0),Estacion())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListaEstaciones_Desktop_EstadisticaAsync(ByVal Usuario As String, ByVal Zona As Integer)
            Me.ListaEstaciones_Desktop_EstadisticaAsync(Usuario, Zona, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListaEstaciones_Desktop_EstadisticaAsync(ByVal Usuario As String, ByVal Zona As Integer, ByVal userState As Object)
            If (Me.ListaEstaciones_Desktop_EstadisticaOperationCompleted Is Nothing) Then
                Me.ListaEstaciones_Desktop_EstadisticaOperationCompleted = AddressOf Me.OnListaEstaciones_Desktop_EstadisticaOperationCompleted
            End If
            ' The two-element array must keep Usuario before Zona, matching the parameter order of
            ' the blocking call.
            Me.InvokeAsync("ListaEstaciones_Desktop_Estadistica", New Object() {Usuario, Zona}, Me.ListaEstaciones_Desktop_EstadisticaOperationCompleted, userState)
        End Sub
        
        Private Sub OnListaEstaciones_Desktop_EstadisticaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaEstaciones_Desktop_EstadisticaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ListaEstaciones_Desktop_EstadisticaCompletedEventArgs carries the raw Results,
                ' so handlers must check Error before reading the station array.
                RaiseEvent ListaEstaciones_Desktop_EstadisticaCompleted(Me, New ListaEstaciones_Desktop_EstadisticaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ListaZonas_Desktop_Estadistica", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListaZonas_Desktop_Estadistica(ByVal Usuario As String) As Estacion()
            ' This operation also deserializes into Estacion(), the same element type as the
            ' station list, so zone entries are represented by Estacion objects.
            Dim results() As Object = Me.Invoke("ListaZonas_Desktop_Estadistica", New Object() {Usuario})
            Return CType(results(0),Estacion())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListaZonas_Desktop_EstadisticaAsync(ByVal Usuario As String)
            ' Single-argument convenience overload; Nothing becomes the state object.
            Me.ListaZonas_Desktop_EstadisticaAsync(Usuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListaZonas_Desktop_EstadisticaAsync(ByVal Usuario As String, ByVal userState As Object)
            If (Me.ListaZonas_Desktop_EstadisticaOperationCompleted Is Nothing) Then
                Me.ListaZonas_Desktop_EstadisticaOperationCompleted = AddressOf Me.OnListaZonas_Desktop_EstadisticaOperationCompleted
            End If
            ' Even with one argument, the parameters must be wrapped in an Object array, because
            ' InvokeAsync always takes an array.
            Me.InvokeAsync("ListaZonas_Desktop_Estadistica", New Object() {Usuario}, Me.ListaZonas_Desktop_EstadisticaOperationCompleted, userState)
        End Sub
        
        Private Sub OnListaZonas_Desktop_EstadisticaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListaZonas_Desktop_EstadisticaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListaZonas_Desktop_EstadisticaCompleted(Me, New ListaZonas_Desktop_EstadisticaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReservarFoliosVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservarFoliosVales(ByVal intProducto As Integer, ByVal cantidad As Integer) As ValesAGenerar
            ' Both arguments are Integers. The reply is a ValesAGenerar object, the same type that
            ' GeneracionVales and GeneraVale accept, so a reservation result can be passed
            ' straight into those calls.
            Dim results() As Object = Me.Invoke("ReservarFoliosVales", New Object() {intProducto, cantidad})
            ' The cast assumes the response element deserialized into ValesAGenerar; a nil reply
            ' yields Nothing.
            Return CType(results(0),ValesAGenerar)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReservarFoliosValesAsync(ByVal intProducto As Integer, ByVal cantidad As Integer)
            Me.ReservarFoliosValesAsync(intProducto, cantidad, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReservarFoliosValesAsync(ByVal intProducto As Integer, ByVal cantidad As Integer, ByVal userState As Object)
            If (Me.ReservarFoliosValesOperationCompleted Is Nothing) Then
                Me.ReservarFoliosValesOperationCompleted = AddressOf Me.OnReservarFoliosValesOperationCompleted
            End If
            ' The completion for this reservation is raised as ReservarFoliosValesCompleted, and
            ' userState lets callers match it to the request that asked for a given cantidad.
            Me.InvokeAsync("ReservarFoliosVales", New Object() {intProducto, cantidad}, Me.ReservarFoliosValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnReservarFoliosValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReservarFoliosValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReservarFoliosValesCompleted(Me, New ReservarFoliosValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GeneracionVales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GeneracionVales(ByVal Vales As ValesAGenerar) As String
            ' The whole ValesAGenerar object is serialized into the request body. Every member of
            ' it that XmlSerializer can see is sent, including values the caller changed after
            ' ReservarFoliosVales returned it.
            Dim results() As Object = Me.Invoke("GeneracionVales", New Object() {Vales})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GeneracionValesAsync(ByVal Vales As ValesAGenerar)
            ' Forwards the same ValesAGenerar instance with Nothing as state.
            Me.GeneracionValesAsync(Vales, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GeneracionValesAsync(ByVal Vales As ValesAGenerar, ByVal userState As Object)
            If (Me.GeneracionValesOperationCompleted Is Nothing) Then
                Me.GeneracionValesOperationCompleted = AddressOf Me.OnGeneracionValesOperationCompleted
            End If
            ' The object reference is placed in the array rather than a copy, so changing Vales
            ' before the background call serializes it may change what is sent.
            Me.InvokeAsync("GeneracionVales", New Object() {Vales}, Me.GeneracionValesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGeneracionValesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GeneracionValesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GeneracionValesCompleted(Me, New GeneracionValesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GeneraVale", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GeneraVale(ByVal Vales As ValesAGenerar, ByVal FolioCompra As Integer) As clsValeGenerado
            ' Takes the same ValesAGenerar as GeneracionVales, plus a FolioCompra integer, and
            ' returns a clsValeGenerado instead of a String.
            Dim results() As Object = Me.Invoke("GeneraVale", New Object() {Vales, FolioCompra})
            ' A nil response element yields Nothing instead of a clsValeGenerado, so callers must
            ' check before reading the generated voucher.
            Return CType(results(0),clsValeGenerado)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GeneraValeAsync(ByVal Vales As ValesAGenerar, ByVal FolioCompra As Integer)
            Me.GeneraValeAsync(Vales, FolioCompra, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GeneraValeAsync(ByVal Vales As ValesAGenerar, ByVal FolioCompra As Integer, ByVal userState As Object)
            If (Me.GeneraValeOperationCompleted Is Nothing) Then
                Me.GeneraValeOperationCompleted = AddressOf Me.OnGeneraValeOperationCompleted
            End If
            ' The object and the integer go out in declared order, Vales and then FolioCompra,
            ' matching the blocking GeneraVale.
            Me.InvokeAsync("GeneraVale", New Object() {Vales, FolioCompra}, Me.GeneraValeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGeneraValeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GeneraValeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As in every handler here, the event is raised only when a subscriber exists.
                ' GeneraValeCompletedEventArgs receives Results, Error, Cancelled and UserState
                ' unchanged from the library.
                RaiseEvent GeneraValeCompleted(Me, New GeneraValeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
