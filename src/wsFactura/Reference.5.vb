' Wraps the outcome of each asynchronous web service call in the wsFactura namespace in an
' event-argument object that a completion handler reads. Every class follows one pattern. The
' Friend constructor receives the reply's values as an Object array, together with the error, the
' cancellation flag and the caller's state. It hands the last three to AsyncCompletedEventArgs and
' keeps the array. Its Result property first calls RaiseExceptionIfNecessary, so reading Result
' after a failed or cancelled call throws instead of returning data. Only then does it convert
' element 0 to the operation's return type, so handlers should check Error and Cancelled before
' touching Result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura

    ''' <summary>
    ''' Carries the reply of the ObtieneDatosFacturaImp call as an array of FacturaIMP.
    ''' DebuggerStepThrough makes the debugger step over these members. DesignerCategory "code"
    ''' makes Visual Studio open the file in the code editor instead of a designer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneDatosFacturaImpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Keeps the reply values in the order received. Result reads only index 0, so this array
        ''' must hold at least one element when Result is read without an error or cancellation.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Declared Friend, so only code inside this assembly can create the object. The base class
        ''' exposes exception, cancelled and userState as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As FacturaIMP()
            Get
                ' Throws before any data is returned. When Error is set it throws a
                ' TargetInvocationException whose InnerException is that error, and when Cancelled
                ' is True it throws an InvalidOperationException. Checking those two properties
                ' first avoids the exception.
                Me.RaiseExceptionIfNecessary
                ' If element 0 is Nothing the property returns Nothing rather than an empty array,
                ' so code that loops over the result should test for Nothing first.
                Return CType(Me.results(0),FacturaIMP())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Has the same shape and result type as the class above but is a distinct type, so a handler
    ''' declared for one completion event cannot be given the other's arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneDatosFacturaImpIUGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As FacturaIMP()
            Get
                ' The check runs on every read of Result, not once, so a cancelled call throws
                ' each time the property is read.
                Me.RaiseExceptionIfNecessary
                ' Returns the array reference held in element 0 without copying it, so changes
                ' made through the returned array are visible to any other reader of this object.
                Return CType(Me.results(0),FacturaIMP())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the AltaCliente call as a single Resultado object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AltaClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                Me.RaiseExceptionIfNecessary
                ' With a reference type, CType passes Nothing through unchanged, and it throws
                ' InvalidCastException if element 0 holds an object of another type.
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the AltaSoloCliente call as an Integer rather than a Resultado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AltaSoloClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to Integer uses the Visual Basic conversion rules. A boxed Integer is
                ' unboxed, Nothing becomes 0, and a String such as "15" is parsed to 15, while a
                ' non-numeric String throws InvalidCastException. A missing value therefore reads
                ' the same as a real 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the AltaDireccion call as a Resultado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AltaDireccionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Stores the array reference, not a copy. Later changes to that array by the code that
        ''' built it would show up through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ModificaDireccion call as a Resultado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ModificaDireccionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                ' This runs before the index access, so a failed call reports its own error
                ' instead of an IndexOutOfRangeException from an empty results array.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the AltaCorreo call as a Resultado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AltaCorreoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                Me.RaiseExceptionIfNecessary
                ' Only the first reply value is converted and returned, and any later elements of
                ' results stay unread.
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ModificaCorreos call as a Resultado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ModificaCorreosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the AltaCorreoInd call as a Resultado, the same type that AltaCorreo
    ''' returns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AltaCorreoIndCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ModificaCliente call as a Resultado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ModificaClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the AgregarEnvio call as a Resultado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AgregarEnvioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ObtenerArchivo call as a byte array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerArchivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The whole content arrives as one in-memory array, so a 2 MB reply means a 2 MB
                ' array held by this object for as long as the object is reachable.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ObtenerArchivoZIP call as a byte array, with the same conversion as
    ''' ObtenerArchivo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerArchivoZIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array itself. Nothing in element 0 yields Nothing, which
                ' callers writing the bytes out must test for.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the CrearXMLPDF call as a Resultado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CrearXMLPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the CrearXML call as a Resultado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CrearXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the EmiteFacturaWEB call as a Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EmiteFacturaWEBCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Under the Visual Basic rules Nothing converts to False, and a String "True" or
                ' "False" is parsed. A missing value therefore reads the same as a False reply.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the CancelarFactura call as a Resultado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CancelarFacturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                ' Reading Result in a debugger watch after a failed call also throws, because the
                ' check sits inside the getter.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the RegenerarFactura call as a Resultado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RegenerarFacturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the EliminaDirecciones call as a Resultado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EliminaDireccionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the EliminaCorreos call as a Resultado.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EliminaCorreosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Resultado
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Resultado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ObtienePermisosFac call as a Permisos object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtienePermisosFacCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Permisos
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing passes through as Nothing, and an object of a different type throws
                ' InvalidCastException.
                Return CType(Me.results(0),Permisos)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ObtenerPermisosEspeciales call as a PermisosEspeciales object, a
    ''' separate type from the Permisos returned just above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerPermisosEspecialesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As PermisosEspeciales
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PermisosEspeciales)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ObtieneConfEst call as a ConfEstaciones object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneConfEstCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ConfEstaciones
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ConfEstaciones)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ObtenerApoderado call as an Apoderado object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerApoderadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Apoderado
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Apoderado)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ObtenerAnexo call as a ClienteAnexo object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerAnexoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ClienteAnexo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ClienteAnexo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ObtenerCodigos call as an array of CodigoBarra.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerCodigosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As CodigoBarra()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must already be a CodigoBarra array. Array casts do not convert
                ' element by element, so any other array type throws InvalidCastException.
                Return CType(Me.results(0),CodigoBarra())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ConsultaRFCCod call as a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConsultaRFCCodCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to String uses the Visual Basic conversion rules. A String is returned as
                ' is, Nothing stays Nothing, and a boxed number is turned into its text, so 42
                ' becomes "42".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ConsultaFolioFactura call as an Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConsultaFolioFacturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' As with AltaSoloCliente, Nothing converts to 0. A caller cannot tell an absent
                ' reply value from a returned 0 by this property alone.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ReportesVales call as a ReportVales object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReportesValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ReportVales
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReportVales)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ConsumirVales call as a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConsumirValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ObtieneComplementoINE call as an array of String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneComplementoINECompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                ' A String array is returned by reference. Nothing in element 0 gives Nothing, not
                ' a zero-length array.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ValidaClienteCredito call as a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidaClienteCreditoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ObtieneClienteCredito call as a ClienteCredito object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneClienteCreditoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ClienteCredito
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ClienteCredito)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ObtieneAddenda call as a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneAddendaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ObtieneAddendaV2 call as a String. It is kept apart from
    ''' ObtieneAddenda so each call has its own completion type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneAddendaV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the CancelaCFDI call as a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CancelaCFDICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the CancelarCFDICredito call as an untyped Object, the only class here
    ''' whose Result is not converted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CancelarCFDICreditoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as stored, without CType. The handler must cast it to whatever
                ' type it expects and deal with a mismatch itself.
                Return Me.results(0)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ReemiteFactura call as a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReemiteFacturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ValidarUsuarioWS call as a Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidarUsuarioWSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing converts to False here, so an empty reply value reads the same as a
                ' negative answer.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ListaEstaciones_Desktop_Estadistica call as an array of Estacion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListaEstaciones_Desktop_EstadisticaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Estacion()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Estacion())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ListaZonas_Desktop_Estadistica call. It uses the same Estacion
    ''' array type as the class above, so both lists can be handled by the same code once unwrapped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListaZonas_Desktop_EstadisticaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Estacion()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Estacion())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the ReservarFoliosVales call as a ValesAGenerar object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReservarFoliosValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ValesAGenerar
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ValesAGenerar)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the reply of the GeneracionVales call as a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GeneracionValesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' As in every class here, this line is reached only when Error is Nothing and
                ' Cancelled is False. The conversion then follows the Visual Basic String rules.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

End Namespace
