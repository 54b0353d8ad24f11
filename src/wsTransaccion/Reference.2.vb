' Holds the completion arguments for two asynchronous SOAP calls whose reply is an array of
' clsResultado. Each class keeps the raw reply array from the base protocol and exposes its first
' element, typed, through Result, which checks for errors first.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsTransaccion

    ''' <summary>
    ''' Its Result is element 0 of the reply, cast to a clsResultado array.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class InsertaTransaccionesV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The reply array exactly as received; only index 0 is read.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsResultado()
            Get
                ' Throws InvalidOperationException if the call was cancelled, or
                ' TargetInvocationException wrapping Error if it failed, so results is read only
                ' after success.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsResultado())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape and same check-then-cast Result as the class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1086.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class InsertaTransaccionesUGV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As clsResultado()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),clsResultado())
            End Get
        End Property
    End Class
End Namespace
