' Wraps the outcome of five asynchronous web service calls so that completion event handlers can
' read a typed result. Each class takes the raw results array, error, cancellation flag and user
' state, and passes the last three to AsyncCompletedEventArgs. Result first lets the base class
' throw for a failed or cancelled call, and only then casts the first array element to the call's
' array type. Three of the classes expose the same Programados() result.
Option Strict On
Option Explicit On


Namespace WSEDIV2Catalogos
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class buquesAtracadosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 of this array is read; any further elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create it; the base constructor stores the
        ''' error, cancellation flag and user state that RaiseExceptionIfNecessary later checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Atracados()
            Get
                ' Throws a TargetInvocationException wrapping Error if the call failed, or an
                ' InvalidOperationException if it was cancelled, so a handler never reads a result
                ' from an unsuccessful call.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict the cast must be explicit; element 0 must be an Atracados()
                ' or Nothing, or this throws InvalidCastException, and a null or empty results
                ' array throws as well.
                Return CType(Me.results(0),Atracados())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class buquesFondeadosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Fondeados()
            Get
                Me.RaiseExceptionIfNecessary
                ' Same cast rule as above, with element 0 expected to be a Fondeados().
                Return CType(Me.results(0),Fondeados())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class buquesHistoricoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This historical query returns the same Programados() type as the scheduled queries.
        ''' </summary>
        Public ReadOnly Property Result() As Programados()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Programados())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class buquesProgramadosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Programados()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is cast to Programados(), the same as the historical and per-vessel
                ' results.
                Return CType(Me.results(0),Programados())
            End Get
        End Property
    End Class
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class buquesProgramadosPorBuqueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Programados()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is cast to Programados(); reading Result after a failure throws before
                ' this cast runs.
                Return CType(Me.results(0),Programados())
            End Get
        End Property
    End Class
    
End Namespace
