' Defines the data records and asynchronous completion arguments that a SOAP web service client in
' wsSD uses to exchange values with its service. Each record class keeps private fields behind
' public read/write properties. XmlSerializer reads and writes those properties, so their names,
' types and XmlElement mappings fix the shape of the XML. Each CompletedEventArgs class keeps the
' raw result array of one finished asynchronous call. Reading its Result property first rethrows
' any error or cancellation, then casts element 0 to that operation's return type. Option Strict
' Off lets this file compile implicit narrowing conversions and late-bound calls, which are then
' checked only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class OpcionesMenu
        
        ''' <summary>
        ''' Element type of the arrays returned by the ObtenerMenu and ObtenerSubMenu calls. When an
        ''' Integer element is absent from the XML, the serializer leaves its field at 0, so a
        ''' missing IDOpcion or IDPadre reads the same as a real 0.
        ''' </summary>
        Private iDOpcionField As Integer
        
        Private descripcionField As String
        
        Private iDPadreField As Integer
        
        ''' <summary>
        ''' URL stays raw text; nothing in this class checks that it is well formed, absolute or
        ''' non-empty, and it is Nothing when the element is missing.
        ''' </summary>
        Private uRLField As String
        
        ''' <summary>
        ''' Setters here and in every record class below store the value exactly as given, with no
        ''' validation, and getters hand it back unchanged.
        ''' </summary>
        Public Property IDOpcion() As Integer
            Get
                Return Me.iDOpcionField
            End Get
            Set
                Me.iDOpcionField = value
            End Set
        End Property
        
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        Public Property IDPadre() As Integer
            Get
                Return Me.iDPadreField
            End Get
            Set
                Me.iDPadreField = value
            End Set
        End Property
        
        Public Property URL() As String
            Get
                Return Me.uRLField
            End Get
            Set
                Me.uRLField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FolioCorte
        
        ''' <summary>
        ''' Element type of the arrays returned by ObtenerFoliosCorte. All four members are strings,
        ''' so dates stay in whatever text format the service sends and are never parsed. Comparing
        ''' two of them with string operators orders them character by character, not by calendar
        ''' date.
        ''' </summary>
        Private folioCorte1Field As String
        
        Private fechaContableField As String
        
        Private fechaInicialField As String
        
        Private fechaFinalField As String
        
        ''' <summary>
        ''' XmlElementAttribute binds this property to the element named FolioCorte. The property
        ''' can be renamed without changing the XML, but if the attribute text changes, incoming
        ''' values no longer match and the field stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FolioCorte")>  _
        Public Property FolioCorte1() As String
            Get
                Return Me.folioCorte1Field
            End Get
            Set
                Me.folioCorte1Field = value
            End Set
        End Property
        
        Public Property FechaContable() As String
            Get
                Return Me.fechaContableField
            End Get
            Set
                Me.fechaContableField = value
            End Set
        End Property
        
        Public Property FechaInicial() As String
            Get
                Return Me.fechaInicialField
            End Get
            Set
                Me.fechaInicialField = value
            End Set
        End Property
        
        Public Property FechaFinal() As String
            Get
                Return Me.fechaFinalField
            End Get
            Set
                Me.fechaFinalField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Transaccion
        
        ''' <summary>
        ''' Element type of the arrays returned by BuscarTransacciones. Every member, Importe
        ''' included, is a String, so amounts are not numeric here. Summing or sorting them needs an
        ''' explicit parse by the caller; under Option Strict Off an implicit conversion would
        ''' compile and fail only at run time on text such as an empty string.
        ''' </summary>
        Private noTransaccionField As String
        
        Private fechaHoraField As String
        
        Private productoField As String
        
        Private importeField As String
        
        ''' <summary>
        ''' DV is carried as text exactly as received; this class neither computes nor checks it
        ''' against the other members.
        ''' </summary>
        Private dvField As String
        
        Public Property NoTransaccion() As String
            Get
                Return Me.noTransaccionField
            End Get
            Set
                Me.noTransaccionField = value
            End Set
        End Property
        
        Public Property FechaHora() As String
            Get
                Return Me.fechaHoraField
            End Get
            Set
                Me.fechaHoraField = value
            End Set
        End Property
        
        Public Property Producto() As String
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because Importe is text, comparing "100.00" and "9.50" as strings puts "100.00" first,
        ''' since '1' sorts before '9'. Parse before ordering.
        ''' </summary>
        Public Property Importe() As String
            Get
                Return Me.importeField
            End Get
            Set
                Me.importeField = value
            End Set
        End Property
        
        Public Property DV() As String
            Get
                Return Me.dvField
            End Get
            Set
                Me.dvField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class NotaMarina
        
        ''' <summary>
        ''' Element type of the arrays returned by ConsultaNotasMarinas. Unlike Transaccion, this
        ''' record types its Total as Double and its folio and status as Integer. The serializer
        ''' parses those numbers itself, so text it cannot convert makes deserialization fail
        ''' instead of reaching the caller as a string.
        ''' </summary>
        Private fechaField As String
        
        Private folioREFField As Integer
        
        Private totalField As Double
        
        ''' <summary>
        ''' Estatus is a bare Integer whose meaning comes only from the service; an absent element
        ''' reads as 0.
        ''' </summary>
        Private estatusField As Integer
        
        Private letraFolioField As String
        
        Private noFacturaField As Integer
        
        Public Property Fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property FolioREF() As Integer
            Get
                Return Me.folioREFField
            End Get
            Set
                Me.folioREFField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double is binary floating point, so adding totals of 0.1 and 0.2 gives
        ''' 0.30000000000000004, not 0.3. Round, or compare with a tolerance, before testing
        ''' equality or displaying sums.
        ''' </summary>
        Public Property Total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property Estatus() As Integer
            Get
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
        
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' NoFactura and FolioREF are independent Integers; nothing here links them to LetraFolio
        ''' or checks that they are positive.
        ''' </summary>
        Public Property NoFactura() As Integer
            Get
                Return Me.noFacturaField
            End Get
            Set
                Me.noFacturaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Estacion_ProcesoUG
        
        ''' <summary>
        ''' Element type of the arrays returned by ConsultarFechaTransaccion. NoES and NoSite
        ''' default to 0 when absent, while Fecha is unparsed text like the other date members in
        ''' this file.
        ''' </summary>
        Private noESField As Integer
        
        Private noSiteField As Integer
        
        Private fechaField As String
        
        Private nombreEstacionField As String
        
        Public Property NoES() As Integer
            Get
                Return Me.noESField
            End Get
            Set
                Me.noESField = value
            End Set
        End Property
        
        Public Property NoSite() As Integer
            Get
                Return Me.noSiteField
            End Get
            Set
                Me.noSiteField = value
            End Set
        End Property
        
        Public Property Fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        Public Property NombreEstacion() As String
            Get
                Return Me.nombreEstacionField
            End Get
            Set
                Me.nombreEstacionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Resultado
        
        ''' <summary>
        ''' Single outcome returned by ConsumosSyriBex, ActualizarEstacion,
        ''' EjecutarProcesoDiarioUG, EliminaNotasMarinas and ObtenerDV. Codigo is a plain Integer
        ''' whose meaning is set by the service, not by this class.
        ''' </summary>
        Private codigoField As Integer
        
        ''' <summary>
        ''' Mensaje is free text from the service and is Nothing when the response omits it, so
        ''' guard before calling string methods on it.
        ''' </summary>
        Private mensajeField As String
        
        Public Property Codigo() As Integer
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        Public Property Mensaje() As String
            Get
                Return Me.mensajeField
            End Get
            Set
                Me.mensajeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Producto
        
        ''' <summary>
        ''' Element type of the arrays returned by ObtenerProductos. XmlSerializer uses property
        ''' names as element names, so intProducto and strNombre must keep their exact spelling to
        ''' match the response.
        ''' </summary>
        Private intProductoField As Integer
        
        Private strNombreField As String
        
        Public Property intProducto() As Integer
            Get
                Return Me.intProductoField
            End Get
            Set
                Me.intProductoField = value
            End Set
        End Property
        
        Public Property strNombre() As String
            Get
                Return Me.strNombreField
            End Get
            Set
                Me.strNombreField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BD
        
        ''' <summary>
        ''' Element type of the arrays returned by ObtenerBDs. Each element wraps a single NombreBD
        ''' string.
        ''' </summary>
        Private nombreBDField As String
        
        Public Property NombreBD() As String
            Get
                Return Me.nombreBDField
            End Get
            Set
                Me.nombreBDField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1086.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Servidor
        
        ''' <summary>
        ''' Element type of the arrays returned by ObtenerServidores. ID is the only numeric member.
        ''' Estacion and NombreEstacion are separate elements, and either can be Nothing on its own.
        ''' </summary>
        Private idField As Integer
        
        Private estacionField As String
        
        Private nombreEstacionField As String
        
        Private ipField As String
        
        Private usuarioField As String
        
        Private passwordField As String
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Estacion() As String
            Get
                Return Me.estacionField
            End Get
            Set
                Me.estacionField = value
            End Set
        End Property
        
        Public Property NombreEstacion() As String
            Get
                Return Me.nombreEstacionField
            End Get
            Set
                Me.nombreEstacionField = value
            End Set
        End Property
        
        Public Property IP() As String
            Get
                Return Me.ipField
            End Get
            Set
                Me.ipField = value
            End Set
        End Property
        
        Public Property Usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerMenuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values of the finished call, in the untyped form handed to the constructor. Only
        ''' element 0, the operation's return value, is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend restricts construction to code in this assembly. The base constructor records
        ''' exception, cancelled and userState so that Error, Cancelled and UserState show how the
        ''' call ended.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OpcionesMenu()
            Get
                ' If Error is set, this throws a TargetInvocationException wrapping it; if
                ' Cancelled is True, it throws an InvalidOperationException. A cancelled call with
                ' no error therefore throws here, so handlers should check Error and Cancelled
                ' before reading Result.
                Me.RaiseExceptionIfNecessary
                ' CType of a Nothing element returns Nothing without throwing, so a null array
                ' reaches the caller as Nothing; an element of another type throws
                ' InvalidCastException here.
                Return CType(Me.results(0),OpcionesMenu())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerSubMenuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same mechanism as ObtenerMenuCompletedEventArgs. Both results are OpcionesMenu arrays,
        ''' so one handler can serve both calls.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OpcionesMenu()
            Get
                Me.RaiseExceptionIfNecessary
                ' The error and cancellation check must run before the cast; otherwise a failed
                ' call could hand back a missing or stale element.
                Return CType(Me.results(0),OpcionesMenu())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerServidoresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the finished ObtenerServidores call's values; element 0 is the Servidor array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Servidor()
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read of Result repeats the check and the cast on the same stored element,
                ' so repeated reads return the same array instance.
                Return CType(Me.results(0),Servidor())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerBDsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the finished ObtenerBDs call's values; element 0 is the BD array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BD()
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws, as described above, for a failed or cancelled call; otherwise returns
                ' the BD array or Nothing.
                Return CType(Me.results(0),BD())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerProductosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the finished ObtenerProductos call's values; element 0 is the Producto array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Producto()
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty Producto array and Nothing are different outcomes, so callers iterating
                ' the result should handle both.
                Return CType(Me.results(0),Producto())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ConsumosSyriBexCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Unlike the array-returning operations above, this call yields a single Resultado object
        ''' as its value.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Resultado
            Get
                ' Getting past this check only means the call completed without an exception or
                ' cancellation. What the operation itself reported is in Codigo and Mensaje.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ConsultarFechaTransaccionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the finished ConsultarFechaTransaccion call's values; element 0 is an
        ''' Estacion_ProcesoUG array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Estacion_ProcesoUG()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast targets the array type, so a single Estacion_ProcesoUG in element 0
                ' would throw InvalidCastException here.
                Return CType(Me.results(0),Estacion_ProcesoUG())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ActualizarEstacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results array is stored once and never modified afterwards, so Result depends only
        ''' on what this constructor received.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Resultado
            Get
                ' Same rule as ConsumosSyriBex: a normal return still needs Codigo checked.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EjecutarProcesoDiarioUGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' As with the other Resultado-returning operations, exception and cancelled decide whether
        ''' Result throws, and results supplies the value.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Resultado
            Get
                ' Same rule as ConsumosSyriBex: a normal return still needs Codigo checked.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ConsultaNotasMarinasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the finished ConsultaNotasMarinas call's values; element 0 is the NotaMarina
        ''' array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As NotaMarina()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns NotaMarina elements whose numeric members were already parsed during
                ' deserialization.
                Return CType(Me.results(0),NotaMarina())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EliminaNotasMarinasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same layout as the other single-Resultado completion arguments; only the name of the
        ''' operation differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Resultado
            Get
                ' Same rule as ConsumosSyriBex: a normal return still needs Codigo checked.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerDVCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results argument is kept as the same array reference passed in, not a copy.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Resultado
            Get
                ' Same rule as ConsumosSyriBex: a normal return still needs Codigo checked.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BuscarTransaccionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the finished BuscarTransacciones call's values; element 0 is the Transaccion
        ''' array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Transaccion()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Transaccion elements whose members are all still strings, so any numeric
                ' or date handling happens after this point.
                Return CType(Me.results(0),Transaccion())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerFoliosCorteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the finished ObtenerFoliosCorte call's values; element 0 is the FolioCorte array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FolioCorte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Each returned FolioCorte had its FolioCorte1 property filled from the element
                ' named FolioCorte, through the attribute mapping on that property.
                Return CType(Me.results(0),FolioCorte())
            End Get
        End Property
    End Class
End Namespace
