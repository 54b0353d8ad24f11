' Client-side SOAP proxy methods for a remote service: each call packs its arguments, in parameter
' order, into an object array and hands it to the SoapHttpClientProtocol base class. The base
' class serializes the array as a wrapped, literal SOAP request and sends it. The synchronous
' functions block on Invoke and cast the first result slot to the declared return type. The
' asynchronous overloads without userState forward Nothing to the full overload. That overload
' caches a completion delegate in a per-instance field on first use, starts InvokeAsync, and later
' raises the matching Completed event with the results, error, cancellation flag and userState.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCreditos
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub Cliente_GuardayManejaAsync(ByVal intcliente As Integer, ByVal userState As Object)
            ' The callback delegate is created only on the first async call to this operation and
            ' then reused from the field, so later calls on the same proxy instance do not
            ' allocate a new delegate.
            If (Me.Cliente_GuardayManejaOperationCompleted Is Nothing) Then
                Me.Cliente_GuardayManejaOperationCompleted = AddressOf Me.OnCliente_GuardayManejaOperationCompleted
            End If
            ' InvokeAsync returns at once. The one-element array carries intcliente as the only
            ' request parameter. When the exchange ends, the base class calls the cached delegate,
            ' and userState comes back unchanged in the event arguments so overlapping calls can
            ' be told apart.
            Me.InvokeAsync("Cliente_GuardayManeja", New Object() {intcliente}, Me.Cliente_GuardayManejaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback passed to InvokeAsync. Under the event-based async pattern the base
        ''' class posts it through the synchronization context captured at the start of the call, so
        ''' handlers of a UI client run on the thread that began the call.
        ''' </summary>
        Private Sub OnCliente_GuardayManejaOperationCompleted(ByVal arg As Object)
            ' The event's hidden delegate field, which VB names after the event with an Event
            ' suffix, is Nothing when no handler is attached. In that case the cast and the
            ' event-args allocation are skipped and the result is dropped.
            If (Not (Me.Cliente_GuardayManejaCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs boxed as Object, so
                ' this cast only recovers the concrete type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A server fault or transport failure is not thrown here. It travels inside
                ' invokeArgs.Error, and Results is passed through as the raw array from the
                ' response.
                RaiseEvent Cliente_GuardayManejaCompleted(Me, New Cliente_GuardayManejaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qry_Revision_Denominacion_Colecta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function qry_Revision_Denominacion_Colecta(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno As Integer, ByVal strHorario As String, ByVal monto As Decimal) As String
            ' Invoke blocks until the response arrives and throws on a SOAP fault. The string must
            ' equal this method's own name, because the base class looks up the method by that
            ' name to read its SoapDocumentMethod attribute. The five values must stay in the same
            ' order as the parameters.
            Dim results() As Object = Me.Invoke("qry_Revision_Denominacion_Colecta", New Object() {strestacion, datfecha, intturno, strHorario, monto})
            ' The response's single return value sits in slot 0. The cast matches the declared
            ' String return type, so changing one requires changing the other.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub qry_Revision_Denominacion_ColectaAsync(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno As Integer, ByVal strHorario As String, ByVal monto As Decimal)
            ' Convenience overload: passing Nothing as userState means the caller cannot identify
            ' this call in the completion event when several are outstanding.
            Me.qry_Revision_Denominacion_ColectaAsync(strestacion, datfecha, intturno, strHorario, monto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub qry_Revision_Denominacion_ColectaAsync(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno As Integer, ByVal strHorario As String, ByVal monto As Decimal, ByVal userState As Object)
            ' Same lazy caching as the other async operations: the field stays set for the life of
            ' this proxy instance.
            If (Me.qry_Revision_Denominacion_ColectaOperationCompleted Is Nothing) Then
                Me.qry_Revision_Denominacion_ColectaOperationCompleted = AddressOf Me.Onqry_Revision_Denominacion_ColectaOperationCompleted
            End If
            ' The array must match the synchronous call's argument order (station, date, shift,
            ' schedule, amount). The Date and Decimal values are serialized by the XML serializer,
            ' not converted to text here.
            Me.InvokeAsync("qry_Revision_Denominacion_Colecta", New Object() {strestacion, datfecha, intturno, strHorario, monto}, Me.qry_Revision_Denominacion_ColectaOperationCompleted, userState)
        End Sub
        
        Private Sub Onqry_Revision_Denominacion_ColectaOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nothing is subscribed to
            ' qry_Revision_Denominacion_ColectaCompleted.
            If (Not (Me.qry_Revision_Denominacion_ColectaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied through unchanged, so the handler must
                ' check Error before using the result.
                RaiseEvent qry_Revision_Denominacion_ColectaCompleted(Me, New qry_Revision_Denominacion_ColectaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Notas_Capturadas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Notas_Capturadas(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date, ByVal intTipoNota As Integer) As clsNotasCapturadas()
            ' Five arguments are sent, in order: two identifying values for the station, the
            ' company, the date and the note type. Reordering the array without reordering the
            ' parameters would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("Notas_Capturadas", New Object() {strEstacion, intEstacion, intempresa, fecha, intTipoNota})
            ' The returned object is cast to an array of clsNotasCapturadas. The caller receives
            ' whatever the XML serializer built from the response.
            Return CType(results(0),clsNotasCapturadas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Notas_CapturadasAsync(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date, ByVal intTipoNota As Integer)
            ' Forwards with a Nothing userState to the six-argument overload, which holds the
            ' actual async logic.
            Me.Notas_CapturadasAsync(strEstacion, intEstacion, intempresa, fecha, intTipoNota, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Notas_CapturadasAsync(ByVal strEstacion As String, ByVal intEstacion As Integer, ByVal intempresa As Integer, ByVal fecha As Date, ByVal intTipoNota As Integer, ByVal userState As Object)
            ' The delegate is bound once and stored, so all async Notas_Capturadas calls on this
            ' instance share one callback.
            If (Me.Notas_CapturadasOperationCompleted Is Nothing) Then
                Me.Notas_CapturadasOperationCompleted = AddressOf Me.OnNotas_CapturadasOperationCompleted
            End If
            ' The argument array duplicates the one in Notas_Capturadas. Both must be changed
            ' together if the remote signature changes.
            Me.InvokeAsync("Notas_Capturadas", New Object() {strEstacion, intEstacion, intempresa, fecha, intTipoNota}, Me.Notas_CapturadasOperationCompleted, userState)
        End Sub
        
        Private Sub OnNotas_CapturadasOperationCompleted(ByVal arg As Object)
            ' The Completed event is raised only when a handler is attached. A call with no
            ' subscriber finishes silently, and any error it carried is lost.
            If (Not (Me.Notas_CapturadasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Notas_CapturadasCompleted(Me, New Notas_CapturadasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Poliza_Transmitida", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Poliza_Transmitida(ByVal strEstacion As String, ByVal strPoliza As String, ByVal intPeriodo As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer) As clsPolizasEncabezado()
            ' Sends strEstacion, strPoliza, intPeriodo, intEmpresa and intEstacion in that exact
            ' order. Invoke looks up this method by the name "Poliza_Transmitida" for its SOAP
            ' action and namespaces.
            Dim results() As Object = Me.Invoke("Poliza_Transmitida", New Object() {strEstacion, strPoliza, intPeriodo, intEmpresa, intEstacion})
            ' Slot 0 holds the single return value, cast to an array of clsPolizasEncabezado.
            Return CType(results(0),clsPolizasEncabezado())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Poliza_TransmitidaAsync(ByVal strEstacion As String, ByVal strPoliza As String, ByVal intPeriodo As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer)
            ' Delegates to the overload that takes userState, passing Nothing.
            Me.Poliza_TransmitidaAsync(strEstacion, strPoliza, intPeriodo, intEmpresa, intEstacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Poliza_TransmitidaAsync(ByVal strEstacion As String, ByVal strPoliza As String, ByVal intPeriodo As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal userState As Object)
            If (Me.Poliza_TransmitidaOperationCompleted Is Nothing) Then
                Me.Poliza_TransmitidaOperationCompleted = AddressOf Me.OnPoliza_TransmitidaOperationCompleted
            End If
            ' Non-blocking counterpart of Poliza_Transmitida. The result array later reaches
            ' OnPoliza_TransmitidaOperationCompleted through the cached delegate.
            Me.InvokeAsync("Poliza_Transmitida", New Object() {strEstacion, strPoliza, intPeriodo, intEmpresa, intEstacion}, Me.Poliza_TransmitidaOperationCompleted, userState)
        End Sub
        
        Private Sub OnPoliza_TransmitidaOperationCompleted(ByVal arg As Object)
            ' Raises Poliza_TransmitidaCompleted only for attached handlers, after converting the
            ' base-class argument.
            If (Not (Me.Poliza_TransmitidaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Poliza_TransmitidaCompleted(Me, New Poliza_TransmitidaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Proceso_Poliza", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Proceso_Poliza(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String) As clsPoliza()
            ' Three arguments: station, date and a type string. The same shape is used by the
            ' numbered variants below, which differ only in the operation name sent in the SOAP
            ' action and in the Invoke lookup.
            Dim results() As Object = Me.Invoke("Proceso_Poliza", New Object() {strEstacion, fecha, strTipo})
            ' All four Proceso_Poliza operations return an array of clsPoliza taken from slot 0 of
            ' the results.
            Return CType(results(0),clsPoliza())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Proceso_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String)
            ' Passes Nothing as userState to the four-argument overload.
            Me.Proceso_PolizaAsync(strEstacion, fecha, strTipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Proceso_PolizaAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String, ByVal userState As Object)
            If (Me.Proceso_PolizaOperationCompleted Is Nothing) Then
                Me.Proceso_PolizaOperationCompleted = AddressOf Me.OnProceso_PolizaOperationCompleted
            End If
            ' Starts the call without blocking. Completion is routed to
            ' OnProceso_PolizaOperationCompleted via the field set just above.
            Me.InvokeAsync("Proceso_Poliza", New Object() {strEstacion, fecha, strTipo}, Me.Proceso_PolizaOperationCompleted, userState)
        End Sub
        
        Private Sub OnProceso_PolizaOperationCompleted(ByVal arg As Object)
            ' No handler means no event arguments are built and the outcome is discarded.
            If (Not (Me.Proceso_PolizaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Proceso_PolizaCompleted(Me, New Proceso_PolizaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Proceso_Poliza_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Proceso_Poliza_V2(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String) As clsPoliza()
            ' Same argument list as Proceso_Poliza, but the operation name differs. Invoke uses
            ' this string to find Proceso_Poliza_V2 and its attribute, so copying code between
            ' variants without renaming would call the wrong operation.
            Dim results() As Object = Me.Invoke("Proceso_Poliza_V2", New Object() {strEstacion, fecha, strTipo})
            Return CType(results(0),clsPoliza())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Proceso_Poliza_V2Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String)
            ' Forwards with a Nothing userState.
            Me.Proceso_Poliza_V2Async(strEstacion, fecha, strTipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Proceso_Poliza_V2Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String, ByVal userState As Object)
            If (Me.Proceso_Poliza_V2OperationCompleted Is Nothing) Then
                Me.Proceso_Poliza_V2OperationCompleted = AddressOf Me.OnProceso_Poliza_V2OperationCompleted
            End If
            ' The operation name, argument array and cached delegate must all refer to the V2
            ' variant for the event to fire on Proceso_Poliza_V2Completed.
            Me.InvokeAsync("Proceso_Poliza_V2", New Object() {strEstacion, fecha, strTipo}, Me.Proceso_Poliza_V2OperationCompleted, userState)
        End Sub
        
        Private Sub OnProceso_Poliza_V2OperationCompleted(ByVal arg As Object)
            ' Skips work when no subscriber is attached to Proceso_Poliza_V2Completed.
            If (Not (Me.Proceso_Poliza_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Proceso_Poliza_V2Completed(Me, New Proceso_Poliza_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Proceso_Poliza_V3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Proceso_Poliza_V3(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String) As clsPoliza()
            ' Third numbered variant with the identical three-argument request. The only
            ' distinguishing value is the operation name passed to Invoke.
            Dim results() As Object = Me.Invoke("Proceso_Poliza_V3", New Object() {strEstacion, fecha, strTipo})
            Return CType(results(0),clsPoliza())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Proceso_Poliza_V3Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String)
            ' Forwards with a Nothing userState to the overload below.
            Me.Proceso_Poliza_V3Async(strEstacion, fecha, strTipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Proceso_Poliza_V3Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String, ByVal userState As Object)
            If (Me.Proceso_Poliza_V3OperationCompleted Is Nothing) Then
                Me.Proceso_Poliza_V3OperationCompleted = AddressOf Me.OnProceso_Poliza_V3OperationCompleted
            End If
            ' Uses its own delegate field, so a pending V3 call does not share a completion path
            ' with the other Proceso_Poliza variants.
            Me.InvokeAsync("Proceso_Poliza_V3", New Object() {strEstacion, fecha, strTipo}, Me.Proceso_Poliza_V3OperationCompleted, userState)
        End Sub
        
        Private Sub OnProceso_Poliza_V3OperationCompleted(ByVal arg As Object)
            ' Raises Proceso_Poliza_V3Completed only when a handler exists.
            If (Not (Me.Proceso_Poliza_V3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Proceso_Poliza_V3Completed(Me, New Proceso_Poliza_V3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Proceso_Poliza_V4", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Proceso_Poliza_V4(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String) As clsPoliza()
            ' Fourth variant of the same request shape. The operation name selects which
            ' server-side method runs and which attribute the base class reads.
            Dim results() As Object = Me.Invoke("Proceso_Poliza_V4", New Object() {strEstacion, fecha, strTipo})
            ' Returns an array of clsPoliza from the first result slot.
            Return CType(results(0),clsPoliza())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Proceso_Poliza_V4Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String)
            ' Forwards with a Nothing userState.
            Me.Proceso_Poliza_V4Async(strEstacion, fecha, strTipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Proceso_Poliza_V4Async(ByVal strEstacion As String, ByVal fecha As Date, ByVal strTipo As String, ByVal userState As Object)
            If (Me.Proceso_Poliza_V4OperationCompleted Is Nothing) Then
                Me.Proceso_Poliza_V4OperationCompleted = AddressOf Me.OnProceso_Poliza_V4OperationCompleted
            End If
            ' Completion is routed to OnProceso_Poliza_V4OperationCompleted through the cached
            ' delegate.
            Me.InvokeAsync("Proceso_Poliza_V4", New Object() {strEstacion, fecha, strTipo}, Me.Proceso_Poliza_V4OperationCompleted, userState)
        End Sub
        
        Private Sub OnProceso_Poliza_V4OperationCompleted(ByVal arg As Object)
            ' Handler check for Proceso_Poliza_V4Completed, as for the other operations.
            If (Not (Me.Proceso_Poliza_V4CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Proceso_Poliza_V4Completed(Me, New Proceso_Poliza_V4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiposCuentas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiposCuentas(ByVal intGeneracion As Integer, ByVal strTipo As String, ByVal Nombre As String, ByVal Numero As String) As clsTiposCuentas()
            ' Four arguments: an Integer, then three strings for type, name and number.
            ' TiposCuentas_V2 below adds a fifth station argument at the end of the same list.
            Dim results() As Object = Me.Invoke("TiposCuentas", New Object() {intGeneracion, strTipo, Nombre, Numero})
            ' The result array is cast to an array of clsTiposCuentas.
            Return CType(results(0),clsTiposCuentas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub TiposCuentasAsync(ByVal intGeneracion As Integer, ByVal strTipo As String, ByVal Nombre As String, ByVal Numero As String)
            ' Forwards with a Nothing userState.
            Me.TiposCuentasAsync(intGeneracion, strTipo, Nombre, Numero, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TiposCuentasAsync(ByVal intGeneracion As Integer, ByVal strTipo As String, ByVal Nombre As String, ByVal Numero As String, ByVal userState As Object)
            If (Me.TiposCuentasOperationCompleted Is Nothing) Then
                Me.TiposCuentasOperationCompleted = AddressOf Me.OnTiposCuentasOperationCompleted
            End If
            ' Argument order matches the synchronous TiposCuentas. Completion comes back through
            ' OnTiposCuentasOperationCompleted.
            Me.InvokeAsync("TiposCuentas", New Object() {intGeneracion, strTipo, Nombre, Numero}, Me.TiposCuentasOperationCompleted, userState)
        End Sub
        
        Private Sub OnTiposCuentasOperationCompleted(ByVal arg As Object)
            ' Without a handler on TiposCuentasCompleted the result is discarded.
            If (Not (Me.TiposCuentasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TiposCuentasCompleted(Me, New TiposCuentasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiposCuentas_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TiposCuentas_V2(ByVal intGeneracion As Integer, ByVal strTipo As String, ByVal Nombre As String, ByVal Numero As String, ByVal strestacion As String) As clsTiposCuentas()
            ' Same as TiposCuentas but with strestacion appended as the fifth element. Because the
            ' request is wrapped, the parameter name and position both shape the message.
            Dim results() As Object = Me.Invoke("TiposCuentas_V2", New Object() {intGeneracion, strTipo, Nombre, Numero, strestacion})
            ' Shares the clsTiposCuentas array return type with the first version.
            Return CType(results(0),clsTiposCuentas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub TiposCuentas_V2Async(ByVal intGeneracion As Integer, ByVal strTipo As String, ByVal Nombre As String, ByVal Numero As String, ByVal strestacion As String)
            ' Forwards with a Nothing userState to the six-argument overload.
            Me.TiposCuentas_V2Async(intGeneracion, strTipo, Nombre, Numero, strestacion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TiposCuentas_V2Async(ByVal intGeneracion As Integer, ByVal strTipo As String, ByVal Nombre As String, ByVal Numero As String, ByVal strestacion As String, ByVal userState As Object)
            If (Me.TiposCuentas_V2OperationCompleted Is Nothing) Then
                Me.TiposCuentas_V2OperationCompleted = AddressOf Me.OnTiposCuentas_V2OperationCompleted
            End If
            ' The five-element array must stay in step with the synchronous TiposCuentas_V2
            ' argument list.
            Me.InvokeAsync("TiposCuentas_V2", New Object() {intGeneracion, strTipo, Nombre, Numero, strestacion}, Me.TiposCuentas_V2OperationCompleted, userState)
        End Sub
        
        Private Sub OnTiposCuentas_V2OperationCompleted(ByVal arg As Object)
            ' Raises TiposCuentas_V2Completed only when a handler is attached.
            If (Not (Me.TiposCuentas_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TiposCuentas_V2Completed(Me, New TiposCuentas_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Denominaciones_colectas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Denominaciones_colectas(ByVal intBilletes As Boolean, ByVal intmoralla As Boolean) As clsDenominaciones()
            ' Both arguments are Boolean and are serialized as true or false values. For example,
            ' a call with True, False sends the array {True, False} in that order.
            Dim results() As Object = Me.Invoke("Denominaciones_colectas", New Object() {intBilletes, intmoralla})
            ' Slot 0 is cast to an array of clsDenominaciones.
            Return CType(results(0),clsDenominaciones())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Denominaciones_colectasAsync(ByVal intBilletes As Boolean, ByVal intmoralla As Boolean)
            ' Forwards with a Nothing userState.
            Me.Denominaciones_colectasAsync(intBilletes, intmoralla, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Denominaciones_colectasAsync(ByVal intBilletes As Boolean, ByVal intmoralla As Boolean, ByVal userState As Object)
            If (Me.Denominaciones_colectasOperationCompleted Is Nothing) Then
                Me.Denominaciones_colectasOperationCompleted = AddressOf Me.OnDenominaciones_colectasOperationCompleted
            End If
            ' The two flags are sent in the same order as in the synchronous call. The completion
            ' event later carries the denominations array as its raw result.
            Me.InvokeAsync("Denominaciones_colectas", New Object() {intBilletes, intmoralla}, Me.Denominaciones_colectasOperationCompleted, userState)
        End Sub
        
        Private Sub OnDenominaciones_colectasOperationCompleted(ByVal arg As Object)
            ' The handler check avoids building Denominaciones_colectasCompleted arguments nobody
            ' will read.
            If (Not (Me.Denominaciones_colectasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Denominaciones_colectasCompleted(Me, New Denominaciones_colectasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Resumen_colectas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Resumen_colectas(ByVal strestacion As String, ByVal datfecha As Date) As clsResumencolectas()
            ' Sends the station string and a date as the only two request elements.
            Dim results() As Object = Me.Invoke("Consulta_Resumen_colectas", New Object() {strestacion, datfecha})
            ' The response's first element is cast to an array of clsResumencolectas.
            Return CType(results(0),clsResumencolectas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_Resumen_colectasAsync(ByVal strestacion As String, ByVal datfecha As Date)
            ' Forwards with a Nothing userState.
            Me.Consulta_Resumen_colectasAsync(strestacion, datfecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_Resumen_colectasAsync(ByVal strestacion As String, ByVal datfecha As Date, ByVal userState As Object)
            If (Me.Consulta_Resumen_colectasOperationCompleted Is Nothing) Then
                Me.Consulta_Resumen_colectasOperationCompleted = AddressOf Me.OnConsulta_Resumen_colectasOperationCompleted
            End If
            ' Non-blocking form of Consulta_Resumen_colectas, completed through the cached
            ' delegate.
            Me.InvokeAsync("Consulta_Resumen_colectas", New Object() {strestacion, datfecha}, Me.Consulta_Resumen_colectasOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_Resumen_colectasOperationCompleted(ByVal arg As Object)
            ' No subscriber means the summary result is dropped.
            If (Not (Me.Consulta_Resumen_colectasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Consulta_Resumen_colectasCompleted(Me, New Consulta_Resumen_colectasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_Resumen_colectas_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Resumen_colectas_V2(ByVal strestacion As String, ByVal datfecha As Date) As clsResumencolectas()
            ' Identical two-argument request sent under the V2 operation name. It returns the same
            ' clsResumencolectas array type as the first version.
            Dim results() As Object = Me.Invoke("Consulta_Resumen_colectas_V2", New Object() {strestacion, datfecha})
            Return CType(results(0),clsResumencolectas())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_Resumen_colectas_V2Async(ByVal strestacion As String, ByVal datfecha As Date)
            ' Forwards with a Nothing userState.
            Me.Consulta_Resumen_colectas_V2Async(strestacion, datfecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_Resumen_colectas_V2Async(ByVal strestacion As String, ByVal datfecha As Date, ByVal userState As Object)
            If (Me.Consulta_Resumen_colectas_V2OperationCompleted Is Nothing) Then
                Me.Consulta_Resumen_colectas_V2OperationCompleted = AddressOf Me.OnConsulta_Resumen_colectas_V2OperationCompleted
            End If
            ' Uses the V2 name and the V2 delegate field, so its completion raises
            ' Consulta_Resumen_colectas_V2Completed and not the first version's event.
            Me.InvokeAsync("Consulta_Resumen_colectas_V2", New Object() {strestacion, datfecha}, Me.Consulta_Resumen_colectas_V2OperationCompleted, userState)
        End Sub
        
        Private Sub OnConsulta_Resumen_colectas_V2OperationCompleted(ByVal arg As Object)
            ' Raises the V2 event only when a handler is attached.
            If (Not (Me.Consulta_Resumen_colectas_V2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Consulta_Resumen_colectas_V2Completed(Me, New Consulta_Resumen_colectas_V2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/consulta_traslado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function consulta_traslado(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno1 As Integer, ByVal intturno2 As Integer, ByVal intturno3 As Integer, ByVal intturno4 As Integer, ByVal numeroremision As String, ByVal maquina As String, ByVal usuario As String, ByVal intactivo As Integer) As clsHojaTraslado()
            ' Synchronous-only in this class, with ten arguments: station, date, four separate
            ' shift integers, a remission number, machine, user and an Integer flag. Their
            ' positions in the array must match the parameter list exactly.
            Dim results() As Object = Me.Invoke("consulta_traslado", New Object() {strestacion, datfecha, intturno1, intturno2, intturno3, intturno4, numeroremision, maquina, usuario, intactivo})
            ' The single return value is cast to an array of clsHojaTraslado.
            Return CType(results(0),clsHojaTraslado())
        End Function
        
    End Class
    
End Namespace
