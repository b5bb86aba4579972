' Ten event-argument classes carry the outcome of asynchronous web service calls that return
' catalog arrays. Code in the same assembly builds each one, since the constructors are Friend. It
' passes in the raw results array, any error, a cancellation flag and the caller's state token,
' and the base AsyncCompletedEventArgs keeps the last three. Reading Result first lets the base
' class throw if the call failed or was cancelled, and only then casts the first slot of the
' results array to a typed array. Five classes use ClsTipoCatalogo as the element type, and the
' other five each use their own type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2CatalogosEJB
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catTipoTraspaleosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the untyped results exactly as they were handed over, and Result reads only slot
        ''' 0. If the array is Nothing or empty, Result throws once the base check passes instead of
        ''' returning Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancelled flag and userState, and
            ' RaiseExceptionIfNecessary later reads the first two.
            MyBase.New(exception, cancelled, userState)
            ' Only the array reference is stored, so the object and any later reader see the same
            ' array the caller passed in.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoCatalogo()
            Get
                ' Throws a TargetInvocationException that wraps Error when an error was recorded,
                ' or an InvalidOperationException when the call was cancelled; the error is
                ' checked first. So a failed or cancelled call never yields data through Result.
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 comes back as Nothing. An object of any other array type
                ' makes CType throw InvalidCastException.
                Return CType(Me.results(0),ClsTipoCatalogo())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catTipoPuntoLecturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState lets a completion handler tell which call finished when several calls of this
        ''' kind are in flight at once.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoCatalogo()
            Get
                Me.RaiseExceptionIfNecessary
                ' Every read returns the same array instance, so a handler that changes its
                ' elements changes what later reads of Result see.
                Return CType(Me.results(0),ClsTipoCatalogo())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catTipoMovimientoLecturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The exception argument may be Nothing on success. When it is set, the results array is
        ''' still stored but can never be read through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoCatalogo()
            Get
                Me.RaiseExceptionIfNecessary
                ' Same cast as the other ClsTipoCatalogo classes. A handler written for one of
                ' them therefore accepts this Result type unchanged.
                Return CType(Me.results(0),ClsTipoCatalogo())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catTipoSolicitudAccesoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The constructor only stores its arguments and does no checks. A mismatch between the
        ''' results and the flags shows up only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoSolicitudAcceso()
            Get
                Me.RaiseExceptionIfNecessary
                ' The element type here is ClsTipoSolicitudAcceso, not ClsTipoCatalogo. If slot 0
                ' held a ClsTipoCatalogo array, this cast would throw InvalidCastException.
                Return CType(Me.results(0),ClsTipoSolicitudAcceso())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catTipoSolicitudTramiteAccesoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing cancelled as True makes every later read of Result throw, even when results
            ' holds data.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoSolicitudTramiteAcceso()
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading Result twice runs the error check and the cast each time. No value is
                ' cached, so each read gives the same outcome.
                Return CType(Me.results(0),ClsTipoSolicitudTramiteAcceso())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catTipoPersonalAccesoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Check Error and Cancelled, which come from the base class, before reading Result, so
            ' the handler does not have to catch exceptions for the normal failure paths.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoPersonalAcceso()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns ClsTipoPersonalAcceso elements. For example, if slot 0 holds an array of
                ' three items, the handler receives those same three items in the same order.
                Return CType(Me.results(0),ClsTipoPersonalAcceso())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catTipoTramiteAccesoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoTramiteAcceso()
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must hold a ClsTipoTramiteAcceso array. Extra slots beyond index 0 are
                ' ignored here.
                Return CType(Me.results(0),ClsTipoTramiteAcceso())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catTipoUnidadesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The results array is taken as given and never resized. This makes slot 0 the only
            ' contract between whoever builds the object and Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoCatalogo()
            Get
                Me.RaiseExceptionIfNecessary
                ' Shares ClsTipoCatalogo with the traspaleos, punto lectura, movimiento lectura
                ' and etiquetas classes. Only the class name separates which call completed.
                Return CType(Me.results(0),ClsTipoCatalogo())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catTipoEtiquetasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoCatalogo()
            Get
                Me.RaiseExceptionIfNecessary
                ' Once the error and cancellation check passes, the cast is the only remaining
                ' point of failure.
                Return CType(Me.results(0),ClsTipoCatalogo())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getTiposArchivosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' As in the other classes, the caller keeps its reference to the same array, so
            ' changes it makes after construction are visible through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoArchivos()
            Get
                Me.RaiseExceptionIfNecessary
                ' This is the only class whose Result is a ClsTipoArchivos array.
                Return CType(Me.results(0),ClsTipoArchivos())
            End Get
        End Property
    End Class
    
End Namespace
