Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsDallavio
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action and both namespaces must match the service's WSDL exactly. With Literal
        ''' and Wrapped, the request body is one element named after the method in the tempuri
        ''' namespace, so renaming the method or changing these strings breaks the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FacturasOrdenadasPor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FacturasOrdenadasPor() As DalmeVel.wsDallavio.CatalogoSimple()
            ' The operation takes no parameters, hence the empty argument array. The method name
            ' passed first is how the SOAP attribute above is found, so it must match this
            ' function's name. Invoke blocks until the response arrives and throws on SOAP faults
            ' or transport errors.
            Dim results() As Object = Me.Invoke("FacturasOrdenadasPor", New Object(-1) {})
            ' results(0) holds the return value; if it is Nothing, CType gives Nothing rather than
            ' an empty array, so callers have to handle both.
            Return CType(results(0),DalmeVel.wsDallavio.CatalogoSimple())
        End Function
        
        ''' <summary>
        ''' Attach a FacturasOrdenadasPorCompleted handler before calling, because the outcome of
        ''' the request is delivered only through that event and this overload returns nothing.
        ''' </summary>
        Public Overloads Sub FacturasOrdenadasPorAsync()
            ' Passing Nothing means the completion event carries no state to tell overlapping
            ' calls apart.
            Me.FacturasOrdenadasPorAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the same request as FacturasOrdenadasPor without blocking. userState comes back
        ''' unchanged in the event args and is the key CancelAsync matches on, so give each
        ''' overlapping call its own object if they must be told apart or cancelled one by one.
        ''' </summary>
        Public Overloads Sub FacturasOrdenadasPorAsync(ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and then kept in the
            ' field, so later calls reuse the same delegate instead of creating a new one each
            ' time.
            If (Me.FacturasOrdenadasPorOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler to this proxy instance, so the result is
                ' turned into the typed event in one place whatever thread started the call.
                Me.FacturasOrdenadasPorOperationCompleted = AddressOf Me.OnFacturasOrdenadasPorOperationCompleted
            End If
            ' InvokeAsync returns at once; the callback is posted through the synchronization
            ' context current at this call, so starting it from a Windows Forms UI thread delivers
            ' the completion event on that thread.
            Me.InvokeAsync("FacturasOrdenadasPor", New Object(-1) {}, Me.FacturasOrdenadasPorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each completed InvokeAsync. It converts the library's generic completion
        ''' arguments into the typed FacturasOrdenadasPorCompleted event so that handlers receive
        ''' the array result together with the error and cancel information.
        ''' </summary>
        Private Sub OnFacturasOrdenadasPorOperationCompleted(ByVal arg As Object)
            ' FacturasOrdenadasPorCompletedEvent is the hidden backing field VB creates for the
            ' event; it is Nothing while no handler is attached, so then no event args are built
            ' and the result, including any error, is dropped.
            If (Not (Me.FacturasOrdenadasPorCompletedEvent) Is Nothing) Then
                ' The argument InvokeAsync hands back to this callback is an
                ' InvokeCompletedEventArgs, which carries the results together with the error,
                ' cancel flag and user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on rather than thrown here, so a failed call
                ' reaches handlers as an ordinary event.
                RaiseEvent FacturasOrdenadasPorCompleted(Me, New FacturasOrdenadasPorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base method behind one with the same signature that only forwards to
        ''' it; to cancel, pass the exact userState object given to FacturasOrdenadasPorAsync.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards unchanged, so cancellation behaves as in the base class. The pending call
            ' whose userState matches is stopped, and its completion is still reported through the
            ' callback above with Cancelled set.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at a local server. It returns True only when the text
        ''' parses as an absolute URI whose host is localhost, in any letter case, and whose port is
        ''' 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False here, before any parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' An empty URL also leaves here, so it never reaches the Uri constructor, which
                ' would throw on it.
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw UriFormatException instead
            ' of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Uri supplies the scheme's default port when none is written, so a URL without a port
            ' is judged by 80 or 443 and fails this test.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' XmlSerializer maps each public property to an element of the same name in the tempuri
    ''' namespace, so renaming a property or changing its type changes the contract with the
    ''' service. When an element is missing, value-type properties keep 0 and strings stay Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class OpcionesMenu
        
        ''' <summary>
        ''' XmlSerializer reads and writes only the public properties, never these private backing
        ''' fields. The field names matter only to field-based serializers such as BinaryFormatter,
        ''' which the Serializable attribute enables.
        ''' </summary>
        Private iDOpcionField As Integer
        
        ''' <summary>
        ''' Stays Nothing until it is set or deserialized. XmlSerializer omits a Nothing string from
        ''' its output instead of writing an empty element.
        ''' </summary>
        Private descripcionField As String
        
        ''' <summary>
        ''' Starts at 0 on construction, just as it does when the element is missing from the
        ''' response.
        ''' </summary>
        Private iDPadreField As Integer
        
        ''' <summary>
        ''' Holds the URL text exactly as received. Nothing in this class parses it or checks that
        ''' it is absolute.
        ''' </summary>
        Private uRLField As String
        
        ''' <summary>
        ''' The element text must be a whole number within Int32 range. Anything else makes
        ''' XmlSerializer throw while reading the whole response, not just this item.
        ''' </summary>
        Public Property IDOpcion() As Integer
            Get
                Return Me.iDOpcionField
            End Get
            Set
                ' The setter stores the value with no check, so negative or repeated IDOpcion
                ' values are kept as given and sent back unchanged.
                Me.iDOpcionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty element deserializes to an empty string, while a missing one leaves Nothing.
        ''' Callers testing for no description should check both.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IDPadre is an Integer, so a missing element reads as 0 and cannot be told apart from an
        ''' explicit 0.
        ''' </summary>
        Public Property IDPadre() As Integer
            Get
                Return Me.iDPadreField
            End Get
            Set
                Me.iDPadreField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name is all upper case, so the element must be named URL exactly. A url
        ''' element is skipped as unknown and this stays Nothing.
        ''' </summary>
        Public Property URL() As String
            Get
                Return Me.uRLField
            End Get
            Set
                Me.uRLField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Element type of the array FacturasOrdenadasPor returns. ID and NOMBRE are matched against
    ''' upper-case element names; XML names are case sensitive, so changing their case breaks
    ''' deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class CatalogoSimple
        
        ''' <summary>
        ''' With only ID and NOMBRE, each item of the FacturasOrdenadasPor array is a single pair of
        ''' values. Both start at 0 and Nothing until the element is read.
        ''' </summary>
        Private idField As Integer
        
        ''' <summary>
        ''' A missing NOMBRE element leaves this Nothing even though ID is filled, so an item can
        ''' carry an ID with no text.
        ''' </summary>
        Private nOMBREField As String
        
        ''' <summary>
        ''' Nothing here keeps ID values unique across the returned array. If two items share an ID,
        ''' both are kept as received.
        ''' </summary>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Passed through exactly as received. Any trimming or case folding is left to callers.
        ''' </summary>
        Public Property NOMBRE() As String
            Get
                Return Me.nOMBREField
            End Get
            Set
                Me.nOMBREField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as EstatusLlantas, but the XML type name differs, so an instance of one cannot be
    ''' sent where the other is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class EstatusRemision
        
        ''' <summary>
        ''' Same field names as EstatusLlantas. A field-based serializer still records the type
        ''' name, so stored data of one type does not load as the other.
        ''' </summary>
        Private intEstatusField As Integer
        
        Private descripcionField As String
        
        ''' <summary>
        ''' Lower-camel property name, so the element must be intEstatus exactly. An IntEstatus
        ''' element is skipped and the value stays 0.
        ''' </summary>
        Public Property intEstatus() As Integer
            Get
                Return Me.intEstatusField
            End Get
            Set
                ' No range or list of allowed codes is enforced, so any Integer set here is sent
                ' as is.
                Me.intEstatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when the element is missing and an empty string when it is present but empty.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' intEstatus is an Integer, so an absent status deserializes as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class EstatusLlantas
        
        ''' <summary>
        ''' Starts at 0, which is also what a missing intEstatus element yields.
        ''' </summary>
        Private intEstatusField As Integer
        
        Private descripcionField As String
        
        ''' <summary>
        ''' The element name is case sensitive, as in EstatusRemision. Both classes use intEstatus,
        ''' so the same XML element shape fits either, but the XML type name decides which class is
        ''' used.
        ''' </summary>
        Public Property intEstatus() As Integer
            Get
                Return Me.intEstatusField
            End Get
            Set
                Me.intEstatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text with no link to intEstatus here, so changing the number does not change this
        ''' description.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                ' Stored as given. An empty string and Nothing are kept distinct and serialized
                ' differently.
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' km is a whole-number Integer while profundidad is a Double; both color fields are plain
    ''' strings passed through as received, with no format checked here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ConsultaLlantaXUnidad
        
        ''' <summary>
        ''' A value with a fraction, such as 1500.5, in the km element makes deserialization fail,
        ''' because Integer accepts only whole numbers.
        ''' </summary>
        Private kmField As Integer
        
        ''' <summary>
        ''' Double keeps fractional values such as 7.5, but after arithmetic two values that should
        ''' be equal may differ in the last bits, so test equality with a tolerance.
        ''' </summary>
        Private profundidadField As Double
        
        ''' <summary>
        ''' Text passed on to callers. This class does not tie it to km or recompute it when km
        ''' changes.
        ''' </summary>
        Private color_kmField As String
        
        Private color_profundidadField As String
        
        ''' <summary>
        ''' Kept as a String, so leading zeros in a value such as 007 survive, where an Integer
        ''' would turn it into 7.
        ''' </summary>
        Private serieField As String
        
        Private nollantaField As String
        
        ''' <summary>
        ''' Lower-case property name, so the element must be km exactly; KM would not bind.
        ''' </summary>
        Public Property km() As Integer
            Get
                Return Me.kmField
            End Get
            Set
                Me.kmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A comma as decimal separator, as in 7,5, is not accepted in the XML. The element must
        ''' use a dot whatever the machine's culture.
        ''' </summary>
        Public Property profundidad() As Double
            Get
                Return Me.profundidadField
            End Get
            Set
                ' NaN and infinity are accepted here. XmlSerializer writes them as NaN and INF,
                ' which only a reader following XML Schema double rules will parse.
                Me.profundidadField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stays Nothing when missing, so code that reads it without a check, such as
        ''' color_km.Length, throws NullReferenceException.
        ''' </summary>
        Public Property color_km() As String
            Get
                Return Me.color_kmField
            End Get
            Set
                Me.color_kmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of profundidad: setting the depth leaves this text unchanged.
        ''' </summary>
        Public Property color_profundidad() As String
            Get
                Return Me.color_profundidadField
            End Get
            Set
                Me.color_profundidadField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element name serie in lower case. Serie with a capital S would be skipped as unknown.
        ''' </summary>
        Public Property serie() As String
            Get
                Return Me.serieField
            End Get
            Set
                Me.serieField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text, so values like 01 and 1 are different here, even though they would be
        ''' equal as numbers.
        ''' </summary>
        Public Property nollanta() As String
            Get
                Return Me.nollantaField
            End Get
            Set
                Me.nollantaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Every amount and factor is Decimal, which keeps base-ten values such as 0.16 exact and
    ''' avoids binary rounding in money. No field is derived from another here: IVA, PrecioFactura
    ''' and the other results arrive as the service computed them, and setting a factor such as
    ''' TasaIVA does not update them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class EstructuraPrecio
        
        ''' <summary>
        ''' Like every Decimal here, it starts at 0 and stays 0 when its element is missing, so a
        ''' real 0 and an absent value look the same.
        ''' </summary>
        Private tasaIVAField As Decimal
        
        Private impuestoAmbientalField As Decimal
        
        Private factorIEPSField As Decimal
        
        Private factorMermaField As Decimal
        
        Private factorMargenComercialField As Decimal
        
        Private factorVariableCalidadField As Decimal
        
        Private margenFijoField As Decimal
        
        Private distanciaFleteField As Decimal
        
        ''' <summary>
        ''' Written by XmlSerializer with invariant formatting, for example 21.35 with a dot,
        ''' regardless of the local culture.
        ''' </summary>
        Private precioPublicoField As Decimal
        
        Private precioSinIEPSField As Decimal
        
        ''' <summary>
        ''' Holds the IVA amount exactly as the service sent it. Nothing in this class computes it.
        ''' </summary>
        Private iVAField As Decimal
        
        Private margenField As Decimal
        
        Private precioConMermaField As Decimal
        
        Private costoPemexField As Decimal
        
        Private iVACostoPemexField As Decimal
        
        Private fleteField As Decimal
        
        Private iVAFleteField As Decimal
        
        Private retencionFleteField As Decimal
        
        Private precioFacturaField As Decimal
        
        Private mermaReconocidaField As Decimal
        
        Private fleteReconocidoField As Decimal
        
        ''' <summary>
        ''' Decimal carries 28 to 29 significant digits. A value beyond about ±7.9 × 10^28 makes
        ''' deserialization throw instead of rounding.
        ''' </summary>
        Private cantidadField As Decimal
        
        ''' <summary>
        ''' The only String among these fields. It reads Nothing when missing, while every other
        ''' member reads 0.
        ''' </summary>
        Private productoField As String
        
        Private precioLitroField As Decimal
        
        Private factorIVAField As Decimal
        
        Private factorDescuentoProductoField As Decimal
        
        Private factorDescuentofleteField As Decimal
        
        Private descuentoProductoField As Decimal
        
        Private descuentoFleteField As Decimal
        
        ''' <summary>
        ''' Stored exactly as sent with no range check, so whether the rate is a fraction or a
        ''' percent follows whatever the service uses.
        ''' </summary>
        Public Property TasaIVA() As Decimal
            Get
                Return Me.tasaIVAField
            End Get
            Set
                ' Assigning a new rate changes only this field. IVA, PrecioFactura and the other
                ' amounts keep their earlier values.
                Me.tasaIVAField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element name ImpuestoAmbiental must match in case. A different spelling leaves this at 0
        ''' with no error raised.
        ''' </summary>
        Public Property ImpuestoAmbiental() As Decimal
            Get
                Return Me.impuestoAmbientalField
            End Get
            Set
                Me.impuestoAmbientalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' One of the Factor inputs. No property of this class multiplies it into any price.
        ''' </summary>
        Public Property FactorIEPS() As Decimal
            Get
                Return Me.factorIEPSField
            End Get
            Set
                Me.factorIEPSField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of PrecioConMerma and MermaReconocida here, so changing it does not update
        ''' either of them.
        ''' </summary>
        Public Property FactorMerma() As Decimal
            Get
                Return Me.factorMermaField
            End Get
            Set
                Me.factorMermaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent and received unchanged. Any use of it in a calculation happens outside this class.
        ''' </summary>
        Public Property FactorMargenComercial() As Decimal
            Get
                Return Me.factorMargenComercialField
            End Get
            Set
                Me.factorMargenComercialField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps values such as 0.05 exact, so round trips through XML return the same
        ''' digits.
        ''' </summary>
        Public Property FactorVariableCalidad() As Decimal
            Get
                Return Me.factorVariableCalidadField
            End Get
            Set
                Me.factorVariableCalidadField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept separate from Margen. The two can hold different values, and nothing here makes one
        ''' follow the other.
        ''' </summary>
        Public Property MargenFijo() As Decimal
            Get
                Return Me.margenFijoField
            End Get
            Set
                Me.margenFijoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal even for a distance, so the decimal digits sent are kept exactly.
        ''' </summary>
        Public Property DistanciaFlete() As Decimal
            Get
                Return Me.distanciaFleteField
            End Get
            Set
                Me.distanciaFleteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No relation to PrecioLitro or PrecioFactura is enforced here, so all three may disagree
        ''' if one is set alone.
        ''' </summary>
        Public Property PrecioPublico() As Decimal
            Get
                Return Me.precioPublicoField
            End Get
            Set
                Me.precioPublicoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as sent. Setting FactorIEPS does not recompute it.
        ''' </summary>
        Public Property PrecioSinIEPS() As Decimal
            Get
                Return Me.precioSinIEPSField
            End Get
            Set
                Me.precioSinIEPSField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Has a public setter like every other property, so assigning it changes only this local
        ''' copy. Nothing here keeps it consistent with TasaIVA or FactorIVA.
        ''' </summary>
        Public Property IVA() As Decimal
            Get
                Return Me.iVAField
            End Get
            Set
                Me.iVAField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of FactorMargenComercial and MargenFijo in this class.
        ''' </summary>
        Public Property Margen() As Decimal
            Get
                Return Me.margenField
            End Get
            Set
                Me.margenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as the service sent it. Nothing here recomputes it from the Factor inputs.
        ''' </summary>
        Public Property PrecioConMerma() As Decimal
            Get
                Return Me.precioConMermaField
            End Get
            Set
                Me.precioConMermaField = value
            End Set
        End Property
        
        Public Property CostoPemex() As Decimal
            Get
                Return Me.costoPemexField
            End Get
            Set
                Me.costoPemexField = value
            End Set
        End Property
        
        Public Property IVACostoPemex() As Decimal
            Get
                Return Me.iVACostoPemexField
            End Get
            Set
                Me.iVACostoPemexField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored apart from IVAFlete and RetencionFlete. Adding them up is left to callers, and
        ''' Decimal keeps such sums exact.
        ''' </summary>
        Public Property Flete() As Decimal
            Get
                Return Me.fleteField
            End Get
            Set
                Me.fleteField = value
            End Set
        End Property
        
        Public Property IVAFlete() As Decimal
            Get
                Return Me.iVAFleteField
            End Get
            Set
                Me.iVAFleteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any sign is accepted, so whether a retention arrives as a positive or a negative amount
        ''' follows the service.
        ''' </summary>
        Public Property RetencionFlete() As Decimal
            Get
                Return Me.retencionFleteField
            End Get
            Set
                Me.retencionFleteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal arithmetic keeps sums exact: 0.1 + 0.2 equals 0.3 here, unlike with Double, so a
        ''' total rebuilt from its parts can be compared exactly.
        ''' </summary>
        Public Property PrecioFactura() As Decimal
            Get
                Return Me.precioFacturaField
            End Get
            Set
                Me.precioFacturaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored apart from FactorMerma and PrecioConMerma. Setting either of them leaves this
        ''' value unchanged.
        ''' </summary>
        Public Property MermaReconocida() As Decimal
            Get
                Return Me.mermaReconocidaField
            End Get
            Set
                Me.mermaReconocidaField = value
            End Set
        End Property
        
        Public Property FleteReconocido() As Decimal
            Get
                Return Me.fleteReconocidoField
            End Get
            Set
                Me.fleteReconocidoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal, so fractional quantities are kept, such as 1500.25 read back as 1500.25.
        ''' </summary>
        Public Property Cantidad() As Decimal
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text with no set of allowed products enforced here. Comparisons against it are
        ''' ordinal unless callers choose otherwise.
        ''' </summary>
        Public Property Producto() As String
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as sent. Multiplying it by Cantidad is not done here, so any total for the quantity
        ''' has to be computed by callers.
        ''' </summary>
        Public Property PrecioLitro() As Decimal
            Get
                Return Me.precioLitroField
            End Get
            Set
                Me.precioLitroField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exists beside TasaIVA as a separate value. Neither is derived from the other here, so
        ''' they can disagree if one is set alone.
        ''' </summary>
        Public Property FactorIVA() As Decimal
            Get
                Return Me.factorIVAField
            End Get
            Set
                Me.factorIVAField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored apart from DescuentoProducto. Changing the factor does not recompute the discount
        ''' amount.
        ''' </summary>
        Public Property FactorDescuentoProducto() As Decimal
            Get
                Return Me.factorDescuentoProductoField
            End Get
            Set
                Me.factorDescuentoProductoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The lower-case f in flete is part of the element name. An element named
        ''' FactorDescuentoFlete with a capital F would not bind and this would stay 0.
        ''' </summary>
        Public Property FactorDescuentoflete() As Decimal
            Get
                Return Me.factorDescuentofleteField
            End Get
            Set
                Me.factorDescuentofleteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any sign is accepted, so whether a discount arrives as a positive or a negative amount
        ''' follows the service.
        ''' </summary>
        Public Property DescuentoProducto() As Decimal
            Get
                Return Me.descuentoProductoField
            End Get
            Set
                Me.descuentoProductoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last property declared. XmlSerializer writes elements in declaration order, so
        ''' moving properties changes the element order the service sees.
        ''' </summary>
        Public Property DescuentoFlete() As Decimal
            Get
                Return Me.descuentoFleteField
            End Get
            Set
                Me.descuentoFleteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' intCosto is a Double despite its prefix, so fractional costs survive the round trip.
    ''' datFechaRegistro reads as Date.MinValue when its element is absent, and activo is a String,
    ''' not a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Llantas
        
        ''' <summary>
        ''' Integer fields start at 0, so a new Llantas object sent without setting intLlanta
        ''' carries 0.
        ''' </summary>
        Private intLlantaField As Integer
        
        Private intModeloField As Integer
        
        Private intMarcaField As Integer
        
        Private intMedidaField As Integer
        
        Private intEstatusField As Integer
        
        ''' <summary>
        ''' Free text, Nothing when missing. It is not derived from the nombre_ fields or the
        ''' numeric codes.
        ''' </summary>
        Private strDescripcionField As String
        
        Private intKMField As Integer
        
        Private strSerieField As String
        
        Private dblProfundidadField As Double
        
        Private strObservacionField As String
        
        ''' <summary>
        ''' The field type is Double despite the int prefix, so code expecting an Integer must
        ''' convert it explicitly.
        ''' </summary>
        Private intCostoField As Double
        
        ''' <summary>
        ''' XmlSerializer writes a Date as xs:dateTime. A value whose Kind is Unspecified is written
        ''' without an offset, so the receiver decides the time zone.
        ''' </summary>
        Private datFechaRegistroField As Date
        
        ''' <summary>
        ''' As text, "1" and "True" are different values. No conversion to Boolean happens in this
        ''' class.
        ''' </summary>
        Private activoField As String
        
        ''' <summary>
        ''' The display names travel beside the numeric codes, and nothing here keeps the two in
        ''' step. Setting intModelo leaves nombre_modelo as it was.
        ''' </summary>
        Private nombre_modeloField As String
        
        Private nombre_marcaField As String
        
        Private nombre_medidaField As String
        
        Private nombre_estatusField As String
        
        ''' <summary>
        ''' Lower-camel name, so the element must be intLlanta exactly. Any other case leaves it 0.
        ''' </summary>
        Public Property intLlanta() As Integer
            Get
                Return Me.intLlantaField
            End Get
            Set
                Me.intLlantaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A code only. Its matching text is carried separately in nombre_modelo.
        ''' </summary>
        Public Property intModelo() As Integer
            Get
                Return Me.intModeloField
            End Get
            Set
                Me.intModeloField = value
            End Set
        End Property
        
        Public Property intMarca() As Integer
            Get
                Return Me.intMarcaField
            End Get
            Set
                Me.intMarcaField = value
            End Set
        End Property
        
        Public Property intMedida() As Integer
            Get
                Return Me.intMedidaField
            End Get
            Set
                Me.intMedidaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same element name as in EstatusLlantas, but here it is just an Integer field with no
        ''' link to that class.
        ''' </summary>
        Public Property intEstatus() As Integer
            Get
                Return Me.intEstatusField
            End Get
            Set
                Me.intEstatusField = value
            End Set
        End Property
        
        Public Property strDescripcion() As String
            Get
                Return Me.strDescripcionField
            End Get
            Set
                Me.strDescripcionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer, so fractional values are rejected during deserialization rather than rounded.
        ''' </summary>
        Public Property intKM() As Integer
            Get
                Return Me.intKMField
            End Get
            Set
                Me.intKMField = value
            End Set
        End Property
        
        Public Property strSerie() As String
            Get
                Return Me.strSerieField
            End Get
            Set
                Me.strSerieField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double, like profundidad in ConsultaLlantaXUnidad. Compare values with a tolerance, not
        ''' with =.
        ''' </summary>
        Public Property dblProfundidad() As Double
            Get
                Return Me.dblProfundidadField
            End Get
            Set
                Me.dblProfundidadField = value
            End Set
        End Property
        
        Public Property strObservacion() As String
            Get
                Return Me.strObservacionField
            End Get
            Set
                Me.strObservacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as the nearest binary value, so 0.1 * 3 gives 0.30000000000000004, not 0.3.
        ''' </summary>
        Public Property intCosto() As Double
            Get
                Return Me.intCostoField
            End Get
            Set
                ' No check on sign or range. A negative cost is stored and sent as given.
                Me.intCostoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date.MinValue here usually means the element was missing, since that is what an unset
        ''' Date holds.
        ''' </summary>
        Public Property datFechaRegistro() As Date
            Get
                Return Me.datFechaRegistroField
            End Get
            Set
                Me.datFechaRegistroField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when missing, so testing it with activo = "1" is simply False rather than an
        ''' error, because VB string equality treats Nothing as empty.
        ''' </summary>
        Public Property activo() As String
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Its partners nombre_marca, nombre_medida and nombre_estatus follow the same rule: each
        ''' is free text, unrelated to its numeric code in this class.
        ''' </summary>
        Public Property nombre_modelo() As String
            Get
                Return Me.nombre_modeloField
            End Get
            Set
                Me.nombre_modeloField = value
            End Set
        End Property
        
        Public Property nombre_marca() As String
            Get
                Return Me.nombre_marcaField
            End Get
            Set
                Me.nombre_marcaField = value
            End Set
        End Property
        
        Public Property nombre_medida() As String
            Get
                Return Me.nombre_medidaField
            End Get
            Set
                Me.nombre_medidaField = value
            End Set
        End Property
        
        Public Property nombre_estatus() As String
            Get
                Return Me.nombre_estatusField
            End Get
            Set
                Me.nombre_estatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the correo_* mail settings, including correo_password, alongside the user fields; as
    ''' a Serializable type with public properties, all of them go into any serialized copy of the
    ''' object. correo_puerto is a String and has to be parsed before use as a port number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Login
        
        ''' <summary>
        ''' Integer fields default to 0, so a Login read from a response without intusuario reports
        ''' 0.
        ''' </summary>
        Private intusuarioField As Integer
        
        Private intDallavioField As Integer
        
        Private strusuarioField As String
        
        Private strdallavioField As String
        
        Private nombre_usuarioField As String
        
        Private telefonoField As String
        
        ''' <summary>
        ''' Declared as String, whereas Usuarios.intGrupo is an Integer, so the two are compared as
        ''' text and number and need conversion.
        ''' </summary>
        Private idgrupoField As String
        
        Private sIICField As String
        
        Private correo_envioField As String
        
        Private correo_passwordField As String
        
        Private correo_puertoField As String
        
        Private correo_fromField As String
        
        Private correo_tituloField As String
        
        Private correo_hostField As String
        
        Private correos_copiaField As String
        
        ''' <summary>
        ''' Lower-case element name intusuario. The property name and the element name must match
        ''' exactly.
        ''' </summary>
        Public Property intusuario() As Integer
            Get
                Return Me.intusuarioField
            End Get
            Set
                Me.intusuarioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer, so only whole numbers within Int32 range deserialize.
        ''' </summary>
        Public Property intDallavio() As Integer
            Get
                Return Me.intDallavioField
            End Get
            Set
                Me.intDallavioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text, Nothing when missing. No trimming is done, so "abc " and "abc" differ.
        ''' </summary>
        Public Property strusuario() As String
            Get
                Return Me.strusuarioField
            End Get
            Set
                Me.strusuarioField = value
            End Set
        End Property
        
        Public Property strdallavio() As String
            Get
                Return Me.strdallavioField
            End Get
            Set
                Me.strdallavioField = value
            End Set
        End Property
        
        Public Property nombre_usuario() As String
            Get
                Return Me.nombre_usuarioField
            End Get
            Set
                Me.nombre_usuarioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As a String, leading zeros and symbols such as + are preserved, where an Integer would
        ''' lose them.
        ''' </summary>
        Public Property telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any text is accepted, so "01" and "1" are different groups when compared as strings.
        ''' </summary>
        Public Property idgrupo() As String
            Get
                Return Me.idgrupoField
            End Get
            Set
                Me.idgrupoField = value
            End Set
        End Property
        
        Public Property SIIC() As String
            Get
                Return Me.sIICField
            End Get
            Set
                Me.sIICField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address text with no format check here. Nothing when the element is absent.
        ''' </summary>
        Public Property correo_envio() As String
            Get
                Return Me.correo_envioField
            End Get
            Set
                Me.correo_envioField = value
            End Set
        End Property
        
        Public Property correo_password() As String
            Get
                Return Me.correo_passwordField
            End Get
            Set
                Me.correo_passwordField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer.Parse("587") gives 587, but Nothing or an empty string makes Integer.Parse
        ''' throw, so a missing setting surfaces only when the value is parsed.
        ''' </summary>
        Public Property correo_puerto() As String
            Get
                Return Me.correo_puertoField
            End Get
            Set
                Me.correo_puertoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held independently of correo_envio. Nothing here makes the two equal.
        ''' </summary>
        Public Property correo_from() As String
            Get
                Return Me.correo_fromField
            End Get
            Set
                Me.correo_fromField = value
            End Set
        End Property
        
        Public Property correo_titulo() As String
            Get
                Return Me.correo_tituloField
            End Get
            Set
                Me.correo_tituloField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Host name text used as sent. No lookup or validation happens in this class.
        ''' </summary>
        Public Property correo_host() As String
            Get
                Return Me.correo_hostField
            End Get
            Set
                Me.correo_hostField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A single String, so several addresses, when sent, arrive as one text. Splitting them is
        ''' left to the caller.
        ''' </summary>
        Public Property correos_copia() As String
            Get
                Return Me.correos_copiaField
            End Get
            Set
                Me.correos_copiaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' intActivo is a String despite its prefix, while intGrupo is an Integer. fecha_alta reads as
    ''' Date.MinValue when its element is absent, and contrasena is serialized like every other
    ''' property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Usuarios
        
        ''' <summary>
        ''' An Integer that starts at 0 until set or deserialized.
        ''' </summary>
        Private idField As Integer
        
        Private nombreField As String
        
        Private usuarioField As String
        
        Private contrasenaField As String
        
        Private usuario_altaField As String
        
        ''' <summary>
        ''' Date.MinValue marks an absent element, since an unset Date holds that value.
        ''' </summary>
        Private fecha_altaField As Date
        
        Private intActivoField As String
        
        Private strgrupoField As String
        
        ''' <summary>
        ''' Independent of strgrupo. Changing one does not update the other.
        ''' </summary>
        Private intGrupoField As Integer
        
        ''' <summary>
        ''' Lower-case element name id. ID in upper case would be skipped.
        ''' </summary>
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text with no uniqueness rule enforced here.
        ''' </summary>
        Public Property usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        Public Property contrasena() As String
            Get
                Return Me.contrasenaField
            End Get
            Set
                Me.contrasenaField = value
            End Set
        End Property
        
        Public Property usuario_alta() As String
            Get
                Return Me.usuario_altaField
            End Get
            Set
                Me.usuario_altaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comparing two Date values compares ticks regardless of Kind, so a UTC value and a local
        ''' value for the same moment compare unequal.
        ''' </summary>
        Public Property fecha_alta() As Date
            Get
                Return Me.fecha_altaField
            End Get
            Set
                Me.fecha_altaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text, so "0" and "False" are different values here, and no Boolean conversion takes
        ''' place.
        ''' </summary>
        Public Property intActivo() As String
            Get
                Return Me.intActivoField
            End Get
            Set
                Me.intActivoField = value
            End Set
        End Property
        
        Public Property strgrupo() As String
            Get
                Return Me.strgrupoField
            End Get
            Set
                Me.strgrupoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer in Int32 range. A non-numeric element makes the whole response fail to
        ''' deserialize.
        ''' </summary>
        Public Property intGrupo() As Integer
            Get
                Return Me.intGrupoField
            End Get
            Set
                Me.intGrupoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Only id is numeric; fecha_ingreso, sueldo, intvehiculo and fecha_reporte are Strings, so no
    ''' date, number or range is enforced here and any parsing belongs to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class PersonalMantenimiento
        
        ''' <summary>
        ''' The only Integer field in this class. It starts at 0, while every other field starts as
        ''' Nothing.
        ''' </summary>
        Private idField As Integer
        
        Private nombreField As String
        
        Private paternoField As String
        
        Private maternoField As String
        
        Private nominaField As String
        
        ''' <summary>
        ''' Date text in whatever format the service sends. Parse it with an explicit format and
        ''' culture, because "03/04" reads differently as day-month and as month-day.
        ''' </summary>
        Private fecha_ingresoField As String
        
        Private intActivoField As String
        
        ''' <summary>
        ''' As a String, "1,500.00" and "1500" are both kept unchanged. Converting needs an explicit
        ''' culture, because decimal and group separators differ between cultures.
        ''' </summary>
        Private sueldoField As String
        
        Private rfcField As String
        
        Private curpField As String
        
        Private observacionField As String
        
        Private intvehiculoField As String
        
        Private vehiculoField As String
        
        Private plantaField As String
        
        Private fecha_reporteField As String
        
        ''' <summary>
        ''' Lower-case id. The element name must match exactly.
        ''' </summary>
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Concatenating with &amp; treats Nothing as empty, so nombre &amp; " " &amp; paterno
        ''' still works when paterno is missing, leaving a trailing space.
        ''' </summary>
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each name part is its own element, and a missing one leaves only that part Nothing.
        ''' </summary>
        Public Property paterno() As String
            Get
                Return Me.paternoField
            End Get
            Set
                Me.paternoField = value
            End Set
        End Property
        
        Public Property materno() As String
            Get
                Return Me.maternoField
            End Get
            Set
                Me.maternoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text, so leading zeros survive.
        ''' </summary>
        Public Property nomina() As String
            Get
                Return Me.nominaField
            End Get
            Set
                Me.nominaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Date conversion here, so an invalid date is stored without error.
        ''' </summary>
        Public Property fecha_ingreso() As String
            Get
                Return Me.fecha_ingresoField
            End Get
            Set
                Me.fecha_ingresoField = value
            End Set
        End Property
        
        Public Property intActivo() As String
            Get
                Return Me.intActivoField
            End Get
            Set
                Me.intActivoField = value
            End Set
        End Property
        
        Public Property sueldo() As String
            Get
                Return Me.sueldoField
            End Get
            Set
                Me.sueldoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text with no length or pattern check.
        ''' </summary>
        Public Property rfc() As String
            Get
                Return Me.rfcField
            End Get
            Set
                Me.rfcField = value
            End Set
        End Property
        
        Public Property curp() As String
            Get
                Return Me.curpField
            End Get
            Set
                Me.curpField = value
            End Set
        End Property
        
        Public Property observacion() As String
            Get
                Return Me.observacionField
            End Get
            Set
                Me.observacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text despite the int prefix, and independent of vehiculo. Changing one does not update
        ''' the other.
        ''' </summary>
        Public Property intvehiculo() As String
            Get
                Return Me.intvehiculoField
            End Get
            Set
                Me.intvehiculoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text, Nothing when missing.
        ''' </summary>
        Public Property vehiculo() As String
            Get
                Return Me.vehiculoField
            End Get
            Set
                Me.vehiculoField = value
            End Set
        End Property
        
        Public Property planta() As String
            Get
                Return Me.plantaField
            End Get
            Set
                Me.plantaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like fecha_ingreso, it is a String, so sorting by it orders the text, not the dates it
        ''' may hold.
        ''' </summary>
        Public Property fecha_reporte() As String
            Get
                Return Me.fecha_reporteField
            End Get
            Set
                Me.fecha_reporteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' tipo is free text; nothing here restricts its values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Posiciones
        
        ''' <summary>
        ''' The only numeric field in this class. It is 0 until set.
        ''' </summary>
        Private idField As Integer
        
        Private descripcionField As String
        
        Private tipoField As String
        
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lower-case descripcion here, unlike Descripcion in OpcionesMenu, so the element names
        ''' differ and the two classes cannot share data by XML name.
        ''' </summary>
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comparisons are ordinal unless callers choose otherwise, so "A" and "a" differ.
        ''' </summary>
        Public Property tipo() As String
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' total is a Double, so amounts carry binary rounding (0.1 + 0.2 is not exactly 0.3); round
    ''' before displaying or comparing. fecha is a String with no format enforced here, and factura
    ''' is an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Facturas
        
        ''' <summary>
        ''' serie and factura are separate elements. A combined label has to be built by the caller,
        ''' for example "A" &amp; 15 giving "A15".
        ''' </summary>
        Private serieField As String
        
        Private facturaField As Integer
        
        Private direccionField As String
        
        Private sellosField As String
        
        Private totalField As Double
        
        Private fechaField As String
        
        ''' <summary>
        ''' Lower-case element name serie. Nothing when missing.
        ''' </summary>
        Public Property serie() As String
            Get
                Return Me.serieField
            End Get
            Set
                Me.serieField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer, so an invoice number with letters or leading zeros cannot be held here. A value
        ''' such as 007 reads back as 7.
        ''' </summary>
        Public Property factura() As Integer
            Get
                Return Me.facturaField
            End Get
            Set
                Me.facturaField = value
            End Set
        End Property
        
        Public Property direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text of any length is held in one String, with no size limit set here.
        ''' </summary>
        Public Property sellos() As String
            Get
                Return Me.sellosField
            End Get
            Set
                Me.sellosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double, unlike the Decimal amounts of EstructuraPrecio, so totals summed from several
        ''' Facturas may drift in the last digits.
        ''' </summary>
        Public Property total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                ' No check on sign or range. A negative total is stored and sent as given.
                Me.totalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text in whatever form the service sends. Ordering by it sorts the characters, so "10/01"
        ''' comes before "9/01".
        ''' </summary>
        Public Property fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Fecha is a Date, unlike the string fecha of Facturas; an absent element reads as
    ''' Date.MinValue. Estatus is free text with no set of values enforced here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class EstatusPedidos
        
        ''' <summary>
        ''' Nothing when missing. An empty element gives an empty string instead.
        ''' </summary>
        Private estatusField As String
        
        Private comentarioField As String
        
        Private usuarioField As String
        
        Private fechaField As Date
        
        ''' <summary>
        ''' The property name starts with a capital letter, so the element must be Estatus. estatus
        ''' in lower case would not bind.
        ''' </summary>
        Public Property Estatus() As String
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
        
        Public Property Comentario() As String
            Get
                Return Me.comentarioField
            End Get
            Set
                Me.comentarioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text, with no link to any Usuarios record enforced here.
        ''' </summary>
        Public Property Usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes it as xs:dateTime, and the Kind of the value decides whether an
        ''' offset or Z is added.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                ' The setter accepts any Date, including Date.MinValue, and sends it unchanged.
                Me.fechaField = value
            End Set
        End Property
    End Class
    
End Namespace
