Option Compare Text
Imports System.Web.Services
Imports System.Xml.Serialization
Namespace WSEDIV2ControlEJB
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class SolicitudMultipleDocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply values in order. Index 0 holds the string returned by SolicitudMultipleDocumento.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly can build these args; the base constructor keeps
        ''' the error, the cancel flag and the caller state for Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference itself, so changes that the creator later makes to the
            ' array's elements show through Result.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Throws if the call was cancelled or failed, so check Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String returns Nothing for a nil reply and converts other
                ' values by VB rules; for example, a boxed Integer 5 becomes "5".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class UtileriasObtienePlaneacionCompletaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The reply at index 0 is expected to be a Planeacion object.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Built the same way as the class above; only the type of Result differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Planeacion
            Get
                ' Runs before results is touched, so a failed call surfaces its Error even when
                ' results was left Nothing.
                Me.RaiseExceptionIfNecessary
                ' A nil reply gives Nothing here. Any other object type throws
                ' InvalidCastException.
                Return CType(Me.results(0),Planeacion)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class ValidaEmpresaPorPatenteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply values in order. Index 0 holds the string returned by ValidaEmpresaPorPatente.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reads index 0 only; once the error check passes, a Nothing results array throws
        ''' NullReferenceException and an empty one throws IndexOutOfRangeException.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class versionObtenerCambiosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply values in order. Index 0 holds the string returned by versionObtenerCambios.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The userState passed here comes back unchanged through UserState, which lets one handler
        ''' tell apart overlapping calls that share it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Handlers that only need to log a failure can read Error directly; reading Result
                ' is what turns that failure into a thrown exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class versionValidaPorEmpresaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply values in order. Index 0 holds the string returned by versionValidaPorEmpresa.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The cancelled flag passed here is what makes the base check throw, so args built with
        ''' cancelled True never yield a Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Like the other String results, the reply is only converted, not validated; an
                ' empty string passes through as is.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
