' Adds SOAP client operations to a partial proxy class built on SoapHttpClientProtocol, each
' mapping typed arguments onto a document/literal wrapped request in the tempuri.org namespace.
' Each operation has a blocking function that calls Invoke and casts the single returned slot to a
' typed array. Each also has async overloads that go through InvokeAsync with a per-operation
' callback delegate, which is created on first use and cached in a field. When the base class
' calls that callback, it repackages the InvokeCompletedEventArgs into operation-specific event
' args and raises the matching Completed event. A handler must be attached by the time the call
' completes, because the callback drops the completion when no handler exists.
Namespace wsCreditos

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        '''<remarks/>
        Public Overloads Sub qrySIO8_VentasA30_APPAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal Poliza As String, ByVal userState As Object)
            ' The callback delegate is built only on the first async call on this proxy instance
            ' and then reused from the field, so later calls allocate no new delegate.
            If (Me.qrySIO8_VentasA30_APPOperationCompleted Is Nothing) Then
                Me.qrySIO8_VentasA30_APPOperationCompleted = AddressOf Me.OnqrySIO8_VentasA30_APPOperationCompleted
            End If
            ' This returns at once. The base class serializes strEstacion, fecha and Poliza, in
            ' that order, as the wrapped request elements, and later invokes the cached callback.
            ' A distinct userState lets the caller tell overlapping calls apart and pass the same
            ' object to CancelAsync to cancel just this one.
            Me.InvokeAsync("qrySIO8_VentasA30_APP", New Object() {strEstacion, fecha, Poliza}, Me.qrySIO8_VentasA30_APPOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' This is the completion callback given to InvokeAsync. It takes Object because of the
        ''' SendOrPostCallback signature, and the cast below relies on the base class passing its
        ''' InvokeCompletedEventArgs. It runs on the context the async operation was created on, for
        ''' example the UI thread of a forms caller.
        ''' </summary>
        Private Sub OnqrySIO8_VentasA30_APPOperationCompleted(ByVal arg As Object)
            ' This reads VB's implicit backing field for the event (event name plus "Event"). When
            ' nothing is subscribed, the result, any error and the cancelled flag are all dropped
            ' without trace.
            If (Not (Me.qrySIO8_VentasA30_APPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. Results is the
                ' same object array the synchronous functions read, with the deserialized response
                ' in its first slot.
                RaiseEvent qrySIO8_VentasA30_APPCompleted(Me, New qrySIO8_VentasA30_APPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_ProductosPrecios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Consulta_ProductosPrecios(ByVal strEstacion As String, ByVal fecha As Date, ByVal intProducto As Integer) As clsProductosNotas()
            ' Invoke blocks until the response arrives. It looks up the SoapDocumentMethod
            ' attribute by this name string, so the string must stay identical to the function's
            ' own name or the call cannot be mapped. A SOAP fault from the service surfaces here
            ' as a thrown exception.
            Dim results() As Object = Me.Invoke("Consulta_ProductosPrecios", New Object() {strEstacion, fecha, intProducto})
            ' The wrapped response carries one return element, so results has one slot. CType
            ' yields Nothing when the service returns a nil array, so callers must check for
            ' Nothing before iterating.
            Return CType(results(0), clsProductosNotas())
        End Function

        '''<remarks/>
        Public Overloads Sub Consulta_ProductosPreciosAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal intProducto As Integer)
            ' This convenience overload passes Nothing as userState, so concurrent calls made
            ' through it cannot be told apart when their completions arrive.
            Me.Consulta_ProductosPreciosAsync(strEstacion, fecha, intProducto, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub Consulta_ProductosPreciosAsync(ByVal strEstacion As String, ByVal fecha As Date, ByVal intProducto As Integer, ByVal userState As Object)
            ' Each operation owns a separate delegate field. As a result, a completion of
            ' Consulta_ProductosPrecios only ever raises its own event, even when calls to other
            ' operations overlap it.
            If (Me.Consulta_ProductosPreciosOperationCompleted Is Nothing) Then
                Me.Consulta_ProductosPreciosOperationCompleted = AddressOf Me.OnConsulta_ProductosPreciosOperationCompleted
            End If
            ' The argument array must keep the same order as the synchronous version. Values are
            ' bound to request elements by position, so reordering them would send intProducto and
            ' fecha under the wrong element names.
            Me.InvokeAsync("Consulta_ProductosPrecios", New Object() {strEstacion, fecha, intProducto}, Me.Consulta_ProductosPreciosOperationCompleted, userState)
        End Sub

        Private Sub OnConsulta_ProductosPreciosOperationCompleted(ByVal arg As Object)
            ' The check only skips building event args when no handler exists. Errors in this case
            ' are not rethrown anywhere.
            If (Not (Me.Consulta_ProductosPreciosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler reads the typed result through
                ' Consulta_ProductosPreciosCompletedEventArgs, which is built from the same four
                ' pieces the base class reported.
                RaiseEvent Consulta_ProductosPreciosCompleted(Me, New Consulta_ProductosPreciosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Consulta_TiposProductos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Consulta_TiposProductos(ByVal strEstacion As String) As clsProductosNotas()
            ' Only the station string is sent. The result type is clsProductosNotas, the same
            ' element class Consulta_ProductosPrecios returns, so callers can bind both lists with
            ' one code path.
            Dim results() As Object = Me.Invoke("Consulta_TiposProductos", New Object() {strEstacion})
            ' If the service returns no element, this is Nothing rather than an empty array.
            Return CType(results(0), clsProductosNotas())
        End Function

        '''<remarks/>
        Public Overloads Sub Consulta_TiposProductosAsync(ByVal strEstacion As String)
            ' This forwards to the userState overload with Nothing as the state.
            Me.Consulta_TiposProductosAsync(strEstacion, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub Consulta_TiposProductosAsync(ByVal strEstacion As String, ByVal userState As Object)
            ' The first call stores the delegate. Concurrent first calls from different threads
            ' may each assign it, which is harmless because every assignment points at the same
            ' method.
            If (Me.Consulta_TiposProductosOperationCompleted Is Nothing) Then
                Me.Consulta_TiposProductosOperationCompleted = AddressOf Me.OnConsulta_TiposProductosOperationCompleted
            End If
            ' The request array holds one element, which matches the single parameter of the
            ' synchronous function.
            Me.InvokeAsync("Consulta_TiposProductos", New Object() {strEstacion}, Me.Consulta_TiposProductosOperationCompleted, userState)
        End Sub

        Private Sub OnConsulta_TiposProductosOperationCompleted(ByVal arg As Object)
            ' A missing subscriber means the product-type list fetched asynchronously is
            ' discarded.
            If (Not (Me.Consulta_TiposProductosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the raw Results array, and its first slot holds the
                ' clsProductosNotas array.
                RaiseEvent Consulta_TiposProductosCompleted(Me, New Consulta_TiposProductosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Captura_Depositos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Captura_Depositos(ByVal intDeposito As Integer, ByVal strTipoDeposito As String, ByVal strEstacion As String, ByVal datFecha As Date, ByVal strconcepto As String, ByVal dblImporte As Decimal, ByVal strObservacion As String, ByVal strFolioTransferencia As String, ByVal strcuentaOrigen As String, ByVal strBancoCuentaGalnodor As String, ByVal strFechaTransferOAplicacion As String, ByVal activo As Integer, ByVal usuario As String, ByVal maquina As String) As Depositos()
            ' Fourteen values are sent, in exactly the parameter order. dblImporte is a Decimal
            ' despite its prefix, so the XmlSerializer writes it as xs:decimal without
            ' floating-point rounding. strFechaTransferOAplicacion is a String, not a Date, so it
            ' goes out in whatever text format the caller built, while datFecha is serialized as
            ' an XML date-time.
            Dim results() As Object = Me.Invoke("Captura_Depositos", New Object() {intDeposito, strTipoDeposito, strEstacion, datFecha, strconcepto, dblImporte, strObservacion, strFolioTransferencia, strcuentaOrigen, strBancoCuentaGalnodor, strFechaTransferOAplicacion, activo, usuario, maquina})
            ' The function returns the service's Depositos array. A nil response becomes Nothing.
            Return CType(results(0), Depositos())
        End Function

        '''<remarks/>
        Public Overloads Sub Captura_DepositosAsync(ByVal intDeposito As Integer, ByVal strTipoDeposito As String, ByVal strEstacion As String, ByVal datFecha As Date, ByVal strconcepto As String, ByVal dblImporte As Decimal, ByVal strObservacion As String, ByVal strFolioTransferencia As String, ByVal strcuentaOrigen As String, ByVal strBancoCuentaGalnodor As String, ByVal strFechaTransferOAplicacion As String, ByVal activo As Integer, ByVal usuario As String, ByVal maquina As String)
            ' This forwards all fourteen values plus Nothing as userState to the full async
            ' overload.
            Me.Captura_DepositosAsync(intDeposito, strTipoDeposito, strEstacion, datFecha, strconcepto, dblImporte, strObservacion, strFolioTransferencia, strcuentaOrigen, strBancoCuentaGalnodor, strFechaTransferOAplicacion, activo, usuario, maquina, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub Captura_DepositosAsync(ByVal intDeposito As Integer, ByVal strTipoDeposito As String, ByVal strEstacion As String, ByVal datFecha As Date, ByVal strconcepto As String, ByVal dblImporte As Decimal, ByVal strObservacion As String, ByVal strFolioTransferencia As String, ByVal strcuentaOrigen As String, ByVal strBancoCuentaGalnodor As String, ByVal strFechaTransferOAplicacion As String, ByVal activo As Integer, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            ' The same lazily cached callback pattern is used here, keyed to Captura_Depositos
            ' only.
            If (Me.Captura_DepositosOperationCompleted Is Nothing) Then
                Me.Captura_DepositosOperationCompleted = AddressOf Me.OnCaptura_DepositosOperationCompleted
            End If
            ' The argument array here must list the same fourteen values in the same order as the
            ' synchronous Invoke call. Adding a parameter means changing both arrays and both
            ' signatures together.
            Me.InvokeAsync("Captura_Depositos", New Object() {intDeposito, strTipoDeposito, strEstacion, datFecha, strconcepto, dblImporte, strObservacion, strFolioTransferencia, strcuentaOrigen, strBancoCuentaGalnodor, strFechaTransferOAplicacion, activo, usuario, maquina}, Me.Captura_DepositosOperationCompleted, userState)
        End Sub

        Private Sub OnCaptura_DepositosOperationCompleted(ByVal arg As Object)
            ' Because the completion is dropped when nobody listens, a caller that starts this
            ' call without subscribing never learns whether it failed.
            If (Not (Me.Captura_DepositosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Captura_DepositosCompletedEventArgs receives the raw Results, and its first slot
                ' holds the Depositos array.
                RaiseEvent Captura_DepositosCompleted(Me, New Captura_DepositosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_Sel_MovtosDet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function qrySIO_Sel_MovtosDet(ByVal strestacion As String, ByVal fecha As Date, ByVal tipo As Integer) As clsqrySIO_Sel_MovtosDet()
            ' The request sends the station, a date and an Integer tipo. Any meaning of tipo is
            ' decided by the service, not checked here.
            Dim results() As Object = Me.Invoke("qrySIO_Sel_MovtosDet", New Object() {strestacion, fecha, tipo})
            ' The cast requires the response element to deserialize as a clsqrySIO_Sel_MovtosDet
            ' array.
            Return CType(results(0), clsqrySIO_Sel_MovtosDet())
        End Function

        '''<remarks/>
        Public Overloads Sub qrySIO_Sel_MovtosDetAsync(ByVal strestacion As String, ByVal fecha As Date, ByVal tipo As Integer)
            ' This forwards to the four-argument overload with Nothing as userState.
            Me.qrySIO_Sel_MovtosDetAsync(strestacion, fecha, tipo, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub qrySIO_Sel_MovtosDetAsync(ByVal strestacion As String, ByVal fecha As Date, ByVal tipo As Integer, ByVal userState As Object)
            ' The delegate field is shared by both async overloads of qrySIO_Sel_MovtosDet, since
            ' the short overload routes through this one.
            If (Me.qrySIO_Sel_MovtosDetOperationCompleted Is Nothing) Then
                Me.qrySIO_Sel_MovtosDetOperationCompleted = AddressOf Me.OnqrySIO_Sel_MovtosDetOperationCompleted
            End If
            ' Arguments are sent positionally in the same order as the synchronous function:
            ' strestacion, fecha, tipo.
            Me.InvokeAsync("qrySIO_Sel_MovtosDet", New Object() {strestacion, fecha, tipo}, Me.qrySIO_Sel_MovtosDetOperationCompleted, userState)
        End Sub

        Private Sub OnqrySIO_Sel_MovtosDetOperationCompleted(ByVal arg As Object)
            ' The completion is discarded when no handler is attached.
            If (Not (Me.qrySIO_Sel_MovtosDetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries the movement rows in the first slot of Results.
                RaiseEvent qrySIO_Sel_MovtosDetCompleted(Me, New qrySIO_Sel_MovtosDetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO_Sel_MovtosDet_Tradicional", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function qrySIO_Sel_MovtosDet_Tradicional(ByVal strestacion As String, ByVal cte As Integer, ByVal fecha As Date, ByVal pordia As Integer, ByVal sp As String) As clsqrySIO_Sel_MovtosDet()
            ' This operation adds cte, pordia and sp to the request. It returns the same
            ' clsqrySIO_Sel_MovtosDet element type as qrySIO_Sel_MovtosDet, so both results can be
            ' shown with one row class. sp is sent as plain text and is not inspected here.
            Dim results() As Object = Me.Invoke("qrySIO_Sel_MovtosDet_Tradicional", New Object() {strestacion, cte, fecha, pordia, sp})
            ' A nil response becomes Nothing after the cast.
            Return CType(results(0), clsqrySIO_Sel_MovtosDet())
        End Function

        '''<remarks/>
        Public Overloads Sub qrySIO_Sel_MovtosDet_TradicionalAsync(ByVal strestacion As String, ByVal cte As Integer, ByVal fecha As Date, ByVal pordia As Integer, ByVal sp As String)
            ' This forwards all five values and Nothing as userState.
            Me.qrySIO_Sel_MovtosDet_TradicionalAsync(strestacion, cte, fecha, pordia, sp, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub qrySIO_Sel_MovtosDet_TradicionalAsync(ByVal strestacion As String, ByVal cte As Integer, ByVal fecha As Date, ByVal pordia As Integer, ByVal sp As String, ByVal userState As Object)
            ' The callback is created once and cached for this operation.
            If (Me.qrySIO_Sel_MovtosDet_TradicionalOperationCompleted Is Nothing) Then
                Me.qrySIO_Sel_MovtosDet_TradicionalOperationCompleted = AddressOf Me.OnqrySIO_Sel_MovtosDet_TradicionalOperationCompleted
            End If
            ' The five values are serialized in this exact order. Swapping cte and pordia would go
            ' unnoticed by the compiler because both are Integer.
            Me.InvokeAsync("qrySIO_Sel_MovtosDet_Tradicional", New Object() {strestacion, cte, fecha, pordia, sp}, Me.qrySIO_Sel_MovtosDet_TradicionalOperationCompleted, userState)
        End Sub

        Private Sub OnqrySIO_Sel_MovtosDet_TradicionalOperationCompleted(ByVal arg As Object)
            ' The completion is dropped when no handler exists.
            If (Not (Me.qrySIO_Sel_MovtosDet_TradicionalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args hold the clsqrySIO_Sel_MovtosDet array in the first slot of
                ' Results.
                RaiseEvent qrySIO_Sel_MovtosDet_TradicionalCompleted(Me, New qrySIO_Sel_MovtosDet_TradicionalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_App_FacturasFiliales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function qrySIO8_App_FacturasFiliales(ByVal strestacion As String, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal IVA As Decimal, ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal TipoFac As Integer, ByVal usuario As String, ByVal maquina As String) As clsFacturasFiliales()
            ' Nine values are sent. IVA travels as Decimal, fecha1 and fecha2 bound a date range
            ' as two separate dates, and usuario and maquina are passed through as given. The
            ' proxy does not check that fecha1 comes before fecha2.
            Dim results() As Object = Me.Invoke("qrySIO8_App_FacturasFiliales", New Object() {strestacion, intempresa, intestacion, IVA, fecha1, fecha2, TipoFac, usuario, maquina})
            ' The result is an array of clsFacturasFiliales, which the three invoice-style
            ' operations below also return.
            Return CType(results(0), clsFacturasFiliales())
        End Function

        '''<remarks/>
        Public Overloads Sub qrySIO8_App_FacturasFilialesAsync(ByVal strestacion As String, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal IVA As Decimal, ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal TipoFac As Integer, ByVal usuario As String, ByVal maquina As String)
            ' This forwards the nine values plus Nothing as userState.
            Me.qrySIO8_App_FacturasFilialesAsync(strestacion, intempresa, intestacion, IVA, fecha1, fecha2, TipoFac, usuario, maquina, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub qrySIO8_App_FacturasFilialesAsync(ByVal strestacion As String, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal IVA As Decimal, ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal TipoFac As Integer, ByVal usuario As String, ByVal maquina As String, ByVal userState As Object)
            ' The delegate for this operation is created lazily and stored.
            If (Me.qrySIO8_App_FacturasFilialesOperationCompleted Is Nothing) Then
                Me.qrySIO8_App_FacturasFilialesOperationCompleted = AddressOf Me.OnqrySIO8_App_FacturasFilialesOperationCompleted
            End If
            ' The async request array mirrors the nine-element synchronous array in order.
            Me.InvokeAsync("qrySIO8_App_FacturasFiliales", New Object() {strestacion, intempresa, intestacion, IVA, fecha1, fecha2, TipoFac, usuario, maquina}, Me.qrySIO8_App_FacturasFilialesOperationCompleted, userState)
        End Sub

        Private Sub OnqrySIO8_App_FacturasFilialesOperationCompleted(ByVal arg As Object)
            ' The invoice result is discarded when no handler is attached.
            If (Not (Me.qrySIO8_App_FacturasFilialesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the clsFacturasFiliales array found in the first slot of
                ' Results.
                RaiseEvent qrySIO8_App_FacturasFilialesCompleted(Me, New qrySIO8_App_FacturasFilialesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_App_FacturasTradicional", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function qrySIO8_App_FacturasTradicional(ByVal strestacion As String, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal IVA As Decimal, ByVal intCte As Integer, ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal intDiaFact As Integer, ByVal usuario As String, ByVal maquina As String, ByVal formaspago As String, ByVal cuentaspago As String, ByVal observacion As String, ByVal sp As String) As clsFacturasFiliales()
            ' Fourteen values are sent, including intCte, intDiaFact and the formaspago,
            ' cuentaspago, observacion and sp strings. Two Integer pairs sit next to each other
            ' (intempresa/intestacion, and intCte beside the dates), so a swapped argument
            ' compiles silently.
            Dim results() As Object = Me.Invoke("qrySIO8_App_FacturasTradicional", New Object() {strestacion, intempresa, intestacion, IVA, intCte, fecha1, fecha2, intDiaFact, usuario, maquina, formaspago, cuentaspago, observacion, sp})
            ' This returns the same clsFacturasFiliales element type as
            ' qrySIO8_App_FacturasFiliales.
            Return CType(results(0), clsFacturasFiliales())
        End Function

        '''<remarks/>
        Public Overloads Sub qrySIO8_App_FacturasTradicionalAsync(ByVal strestacion As String, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal IVA As Decimal, ByVal intCte As Integer, ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal intDiaFact As Integer, ByVal usuario As String, ByVal maquina As String, ByVal formaspago As String, ByVal cuentaspago As String, ByVal observacion As String, ByVal sp As String)
            ' This forwards the fourteen values and Nothing as userState.
            Me.qrySIO8_App_FacturasTradicionalAsync(strestacion, intempresa, intestacion, IVA, intCte, fecha1, fecha2, intDiaFact, usuario, maquina, formaspago, cuentaspago, observacion, sp, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub qrySIO8_App_FacturasTradicionalAsync(ByVal strestacion As String, ByVal intempresa As Integer, ByVal intestacion As Integer, ByVal IVA As Decimal, ByVal intCte As Integer, ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal intDiaFact As Integer, ByVal usuario As String, ByVal maquina As String, ByVal formaspago As String, ByVal cuentaspago As String, ByVal observacion As String, ByVal sp As String, ByVal userState As Object)
            ' This operation's callback delegate is cached on first use.
            If (Me.qrySIO8_App_FacturasTradicionalOperationCompleted Is Nothing) Then
                Me.qrySIO8_App_FacturasTradicionalOperationCompleted = AddressOf Me.OnqrySIO8_App_FacturasTradicionalOperationCompleted
            End If
            ' The async array must match the synchronous array element for element.
            Me.InvokeAsync("qrySIO8_App_FacturasTradicional", New Object() {strestacion, intempresa, intestacion, IVA, intCte, fecha1, fecha2, intDiaFact, usuario, maquina, formaspago, cuentaspago, observacion, sp}, Me.qrySIO8_App_FacturasTradicionalOperationCompleted, userState)
        End Sub

        Private Sub OnqrySIO8_App_FacturasTradicionalOperationCompleted(ByVal arg As Object)
            ' The completion is discarded if no handler is subscribed.
            If (Not (Me.qrySIO8_App_FacturasTradicionalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the raw Results, whose first slot holds the
                ' clsFacturasFiliales array.
                RaiseEvent qrySIO8_App_FacturasTradicionalCompleted(Me, New qrySIO8_App_FacturasTradicionalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_App_FacturasOtros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function qrySIO8_App_FacturasOtros(ByVal strestacion As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal lngCliente As Integer, ByVal datfecha As Date, ByVal usuario As String, ByVal maquina As String, ByVal strObs As String, ByVal srtTipoPago As String, ByVal strcuentapago As String, ByVal detalle As Integer, ByVal intproducto As Integer, ByVal dblCantidad As Decimal, ByVal dblPrecioU As Decimal, ByVal dblIVA As Decimal, ByVal dblSubtotal_Detalle As Decimal, ByVal dblMontoIVA_DETALLE As Decimal, ByVal dbltotal_DETALLE As Decimal, ByVal sp As String) As clsFacturasFiliales()
            ' Nineteen values are sent. The line amounts (dblSubtotal_Detalle,
            ' dblMontoIVA_DETALLE, dbltotal_DETALLE) are supplied by the caller, not derived here.
            ' For example, a caller sending dblCantidad 2 and dblPrecioU 10 must compute and pass
            ' the subtotal itself, and the proxy never checks that the figures agree.
            Dim results() As Object = Me.Invoke("qrySIO8_App_FacturasOtros", New Object() {strestacion, intArea, intDepto, lngCliente, datfecha, usuario, maquina, strObs, srtTipoPago, strcuentapago, detalle, intproducto, dblCantidad, dblPrecioU, dblIVA, dblSubtotal_Detalle, dblMontoIVA_DETALLE, dbltotal_DETALLE, sp})
            ' The result is cast to clsFacturasFiliales, the same as the other invoice operations.
            Return CType(results(0), clsFacturasFiliales())
        End Function

        '''<remarks/>
        Public Overloads Sub qrySIO8_App_FacturasOtrosAsync(ByVal strestacion As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal lngCliente As Integer, ByVal datfecha As Date, ByVal usuario As String, ByVal maquina As String, ByVal strObs As String, ByVal srtTipoPago As String, ByVal strcuentapago As String, ByVal detalle As Integer, ByVal intproducto As Integer, ByVal dblCantidad As Decimal, ByVal dblPrecioU As Decimal, ByVal dblIVA As Decimal, ByVal dblSubtotal_Detalle As Decimal, ByVal dblMontoIVA_DETALLE As Decimal, ByVal dbltotal_DETALLE As Decimal, ByVal sp As String)
            ' This forwards all nineteen values plus Nothing as userState.
            Me.qrySIO8_App_FacturasOtrosAsync(strestacion, intArea, intDepto, lngCliente, datfecha, usuario, maquina, strObs, srtTipoPago, strcuentapago, detalle, intproducto, dblCantidad, dblPrecioU, dblIVA, dblSubtotal_Detalle, dblMontoIVA_DETALLE, dbltotal_DETALLE, sp, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub qrySIO8_App_FacturasOtrosAsync(ByVal strestacion As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal lngCliente As Integer, ByVal datfecha As Date, ByVal usuario As String, ByVal maquina As String, ByVal strObs As String, ByVal srtTipoPago As String, ByVal strcuentapago As String, ByVal detalle As Integer, ByVal intproducto As Integer, ByVal dblCantidad As Decimal, ByVal dblPrecioU As Decimal, ByVal dblIVA As Decimal, ByVal dblSubtotal_Detalle As Decimal, ByVal dblMontoIVA_DETALLE As Decimal, ByVal dbltotal_DETALLE As Decimal, ByVal sp As String, ByVal userState As Object)
            ' The delegate field is created on first use and reused afterwards.
            If (Me.qrySIO8_App_FacturasOtrosOperationCompleted Is Nothing) Then
                Me.qrySIO8_App_FacturasOtrosOperationCompleted = AddressOf Me.OnqrySIO8_App_FacturasOtrosOperationCompleted
            End If
            ' The nineteen-element async array keeps the same order as the synchronous one, so
            ' detail amounts land in the matching request elements.
            Me.InvokeAsync("qrySIO8_App_FacturasOtros", New Object() {strestacion, intArea, intDepto, lngCliente, datfecha, usuario, maquina, strObs, srtTipoPago, strcuentapago, detalle, intproducto, dblCantidad, dblPrecioU, dblIVA, dblSubtotal_Detalle, dblMontoIVA_DETALLE, dbltotal_DETALLE, sp}, Me.qrySIO8_App_FacturasOtrosOperationCompleted, userState)
        End Sub

        Private Sub OnqrySIO8_App_FacturasOtrosOperationCompleted(ByVal arg As Object)
            ' The completion is dropped when no handler is attached.
            If (Not (Me.qrySIO8_App_FacturasOtrosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the clsFacturasFiliales array from the first slot of
                ' Results.
                RaiseEvent qrySIO8_App_FacturasOtrosCompleted(Me, New qrySIO8_App_FacturasOtrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/qrySIO8_App_FacturasOtros_V2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function qrySIO8_App_FacturasOtros_V2(ByVal strestacion As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal lngCliente As Integer, ByVal datfecha As Date, ByVal usuario As String, ByVal maquina As String, ByVal strObs As String, ByVal srtTipoPago As String, ByVal strcuentapago As String, ByVal detalle As Integer, ByVal intproducto As Integer, ByVal dblCantidad As Decimal, ByVal dblPrecioU As Decimal, ByVal dblIVA As Decimal, ByVal dblSubtotal_Detalle As Decimal, ByVal dblMontoIVA_DETALLE As Decimal, ByVal dbltotal_DETALLE As Decimal, ByVal sp As String, ByVal decimales As Integer) As clsFacturasFiliales()
            ' The request carries the same nineteen values as qrySIO8_App_FacturasOtros, with the
            ' Integer decimales appended as a twentieth. The name string differs, so the two
            ' operations map to different SOAP actions, and the result element type stays
            ' clsFacturasFiliales.
            Dim results() As Object = Me.Invoke("qrySIO8_App_FacturasOtros_V2", New Object() {strestacion, intArea, intDepto, lngCliente, datfecha, usuario, maquina, strObs, srtTipoPago, strcuentapago, detalle, intproducto, dblCantidad, dblPrecioU, dblIVA, dblSubtotal_Detalle, dblMontoIVA_DETALLE, dbltotal_DETALLE, sp, decimales})
            ' A nil response becomes Nothing after the cast.
            Return CType(results(0), clsFacturasFiliales())
        End Function

        '''<remarks/>
        Public Overloads Sub qrySIO8_App_FacturasOtros_V2Async(ByVal strestacion As String, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal lngCliente As Integer, ByVal datfecha As Date, ByVal usuario As String, ByVal maquina As String, ByVal strObs As String, ByVal srtTipoPago As String, ByVal strcuentapago As String, ByVal detalle As Integer, ByVal intproducto As Integer, ByVal dblCantidad As Decimal, ByVal dblPrecioU As Decimal, ByVal dblIVA As Decimal, ByVal dblSubtotal_Detalle As Decimal, ByVal dblMontoIVA_DETALLE As Decimal, ByVal dbltotal_DETALLE As Decimal, ByVal sp As String, ByVal decimales As Integer)
            ' This forwards all twenty values plus Nothing as userState to the overload that takes
            ' a userState.
            Me.qrySIO8_App_FacturasOtros_V2Async(strestacion, intArea, intDepto, lngCliente, datfecha, usuario, maquina, strObs, srtTipoPago, strcuentapago, detalle, intproducto, dblCantidad, dblPrecioU, dblIVA, dblSubtotal_Detalle, dblMontoIVA_DETALLE, dbltotal_DETALLE, sp, decimales, Nothing)
        End Sub

    End Class

End Namespace
