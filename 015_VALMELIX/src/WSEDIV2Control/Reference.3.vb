' Wraps the outcome of asynchronous web-service calls so that a completion handler can read a
' typed answer, with one event-args class per operation. Each class takes the raw reply array, the
' error, the cancellation flag and the caller's state object in a Friend constructor. It passes
' the last three to AsyncCompletedEventArgs and keeps the array for itself. Its Result property
' first lets the base class throw if the call failed or was cancelled, and only then casts element
' 0 of the array to that operation's return type. The classes share no state, so a handler should
' check Error or Cancelled before reading Result, or be ready to catch what Result throws.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2Control
    
    ''' <summary>
    ''' Completion arguments for the Autoasignaciones call, whose reply is a single String. The
    ''' attributes make the debugger step over this class and make the designer open it as code
    ''' rather than as a component surface.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AutoasignacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply values in the order they were handed over; only index 0 is ever read. The
        ''' array is kept by reference, not copied, so a later change to the caller's array shows
        ''' through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend means only code in this assembly can create these arguments; other assemblies can
        ''' only read them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the exception, the cancel flag and the user state. These back
            ' the Error, Cancelled and UserState properties and drive the check inside Result.
            MyBase.New(exception, cancelled, userState)
            ' Stored without any check. A Nothing or empty array is not caught here and fails only
            ' when Result indexes it, with NullReferenceException or IndexOutOfRangeException.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed view of the reply, and the only member that looks inside results.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' If Error is set, this throws a TargetInvocationException with Error as its inner
                ' exception; otherwise, if Cancelled is True, it throws InvalidOperationException.
                ' Either way a failed call never reaches the cast below.
                Me.RaiseExceptionIfNecessary
                ' CType to String passes a Nothing element through as Nothing. For example,
                ' results = {"OK"} gives "OK", results = {Nothing} gives Nothing, and an empty
                ' results array throws IndexOutOfRangeException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the class above, but the reply is one AvisoArribo object rather than a String;
    ''' the AvisoArriboDocumento class that follows returns a String instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AvisoArriboConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values exactly as given to the constructor; nothing else in the class
        ''' writes to it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Declared as AvisoArribo, so handlers get the object without a cast of their own.
        ''' </summary>
        Public ReadOnly Property Result() As AvisoArribo
            Get
                Me.RaiseExceptionIfNecessary
                ' The element must already be an AvisoArribo, or the cast throws
                ' InvalidCastException at the point of reading, not when the arguments were built.
                Return CType(Me.results(0),AvisoArribo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for AvisoArriboDocumento, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AvisoArriboDocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' On a failed call, reading this property raises the stored error rather than returning
        ''' Nothing; a handler that only wants the failure message should read Error instead.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply is an array of Desg_Mcia. Liberacion_Consulta, Liberacion_Folios and
    ''' Pago_Muellajes return the same element type, so a change to Desg_Mcia affects all four
    ''' results.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Consulta_Pago_MuellajesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 of this array is expected to be a whole Desg_Mcia array, not a single row.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Desg_Mcia()
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned array is the same object stored in results, not a copy. A Nothing
                ' element passes the cast and comes back as Nothing, so check for it before
                ' looping over the rows.
                Return CType(Me.results(0),Desg_Mcia())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for ControlDeFlujos, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ControlDeFlujosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once in the constructor and only read afterwards.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' The check runs on every read, so each access to Result on a cancelled call
                ' throws again; reading Cancelled first avoids that.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for En_Partidas, whose reply is a String; the per-trip class that
    ''' follows has the same shape.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class En_PartidasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values for this call; only the first one is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The parameters reach MyBase.New unchanged, and the results array is not validated at
        ''' construction.
        ''' </summary>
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
    ''' Completion arguments for En_Partidas_por_Viaje, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class En_Partidas_por_ViajeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the String reply once the base-class check has passed.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Only the first element matters: a reply array such as {"A", "B"} yields "A", and
                ' "B" is ignored.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply is a single Documentos object; ObtieneDocumentos further down returns an array of
    ''' the same type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EncabezadoDocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A single object rather than an array, unlike the ObtieneDocumentos result.
        ''' </summary>
        Public ReadOnly Property Result() As Documentos
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast is to Documentos rather than Documentos(), so a reply whose first
                ' element is an array throws InvalidCastException here.
                Return CType(Me.results(0),Documentos)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for IncidenciaPagoConsulta, whose reply is one IncidenciaPago; the
    ''' IncidenciaPagoDocumento class below returns a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IncidenciaPagoConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed as IncidenciaPago, so a handler reads the object's members directly.
        ''' </summary>
        Public ReadOnly Property Result() As IncidenciaPago
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws InvalidCastException if element 0 holds anything other than an
                ' IncidenciaPago.
                Return CType(Me.results(0),IncidenciaPago)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for IncidenciaPagoDocumento, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IncidenciaPagoDocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Yields the String reply, or rethrows the failure the base class recorded.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing first element comes back as Nothing, not as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply is an array of Incidencias, unlike IncidenciaPagoConsulta, which returns a single
    ''' object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IncidenciasConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' An array result; its length is whatever count the reply carried.
        ''' </summary>
        Public ReadOnly Property Result() As Incidencias()
            Get
                Me.RaiseExceptionIfNecessary
                ' The array object is handed out as is. For example, a reply with two Incidencias
                ' entries gives Result.Length = 2, and changing an entry changes what later reads
                ' see.
                Return CType(Me.results(0),Incidencias())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Liberacion_Consulta, whose reply is a Desg_Mcia array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Liberacion_ConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same element type as Consulta_Pago_Muellajes, Liberacion_Folios and Pago_Muellajes.
        ''' </summary>
        Public ReadOnly Property Result() As Desg_Mcia()
            Get
                Me.RaiseExceptionIfNecessary
                ' If element 0 is Nothing, Result is Nothing rather than an empty array.
                Return CType(Me.results(0),Desg_Mcia())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Liberacion_Folios, whose reply is also a Desg_Mcia array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Liberacion_FoliosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same element type as Liberacion_Consulta, so code that handles one result can handle the
        ''' other.
        ''' </summary>
        Public ReadOnly Property Result() As Desg_Mcia()
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws InvalidCastException if element 0 is not an array compatible with
                ' Desg_Mcia().
                Return CType(Me.results(0),Desg_Mcia())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Liberacion_Solicitud, whose reply is a String rather than the
    ''' Desg_Mcia array of the two classes above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Liberacion_SolicitudCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' String reply, available only after the error and cancel checks pass.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The value is returned as received, with no trimming or parsing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply is one ModProgramacion object; the ModificacionAlaProgramacionDocumento class that
    ''' follows returns a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ModificacionAlaProgramacionConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed as ModProgramacion.
        ''' </summary>
        Public ReadOnly Property Result() As ModProgramacion
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws InvalidCastException if element 0 holds any other type.
                Return CType(Me.results(0),ModProgramacion)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for ModificacionAlaProgramacionDocumento, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ModificacionAlaProgramacionDocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Gives the String reply, or throws the recorded error or cancellation.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply is raw bytes in a Byte array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneAnexosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Byte() result; the property does not interpret or decode the bytes in any way.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The caller receives the very array held in results, so writing into it changes
                ' what the next read of Result returns. For example, a three-byte reply gives
                ' Result.Length = 3, and a Nothing element gives Nothing.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply is an array of Documentos, the same type EncabezadoDocumento returns as a single
    ''' object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneDocumentosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Array of the same Documentos type used above.
        ''' </summary>
        Public ReadOnly Property Result() As Documentos()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast accepts any array compatible with Documentos() and passes Nothing
                ' through unchanged.
                Return CType(Me.results(0),Documentos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for ObtieneEstadoDeCuenta, whose reply is an EstadoDeCuenta array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneEstadoDeCuentaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The array is not copied before it is returned.
        ''' </summary>
        Public ReadOnly Property Result() As EstadoDeCuenta()
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws InvalidCastException if element 0 is not an array compatible with
                ' EstadoDeCuenta().
                Return CType(Me.results(0),EstadoDeCuenta())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for ObtieneMercancia, whose reply is a Mercancia array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneMercanciaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Array result; an empty reply array and a Nothing element are two separate cases for the
        ''' caller.
        ''' </summary>
        Public ReadOnly Property Result() As Mercancia()
            Get
                Me.RaiseExceptionIfNecessary
                ' The error and cancel checks above always run before this cast.
                Return CType(Me.results(0),Mercancia())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Pago_Muellajes, whose reply is a Desg_Mcia array, as in
    ''' Consulta_Pago_Muellajes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Pago_MuellajesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same element type as Consulta_Pago_Muellajes and the two Liberacion classes that return
        ''' arrays.
        ''' </summary>
        Public ReadOnly Property Result() As Desg_Mcia()
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element returns Nothing, so check it before reading Length.
                Return CType(Me.results(0),Desg_Mcia())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply is one SamM3 object; the SamM3Documento class that follows returns a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SamM3ConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed as SamM3.
        ''' </summary>
        Public ReadOnly Property Result() As SamM3
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws InvalidCastException for any other type in element 0.
                Return CType(Me.results(0),SamM3)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SamM3Documento, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SamM3DocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' String reply, read from element 0 after the base-class check.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Sel_Env_Pago_Almacenaje, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Sel_Env_Pago_AlmacenajeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Rethrows the stored error rather than returning a value when the call failed.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply is a Sel_Facturas_Alm array. Tot_Facturas_Almacenaje returns the same type, so
    ''' both results can go through the same handling code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Sel_Facturas_AlmacenajeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Shares its element type with Tot_Facturas_Almacenaje.
        ''' </summary>
        Public ReadOnly Property Result() As Sel_Facturas_Alm()
            Get
                Me.RaiseExceptionIfNecessary
                ' The array reference is returned directly; Nothing stays Nothing.
                Return CType(Me.results(0),Sel_Facturas_Alm())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply is a Sel_Muellaje array, not the Desg_Mcia array returned by the Muellajes calls
    ''' above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Sel_Pago_AlmacenajeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed as Sel_Muellaje().
        ''' </summary>
        Public ReadOnly Property Result() As Sel_Muellaje()
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws InvalidCastException if element 0 is an array of a different element
                ' type, such as Desg_Mcia().
                Return CType(Me.results(0),Sel_Muellaje())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SolEntrada_Folio, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolEntrada_FolioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the String in element 0, or throws on error or cancellation.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply is an Encabezado_Solicitud_Entrada array; the detail class that follows returns
    ''' Detalle_Solicitud_Entrada rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolEntrada_FoliosTramitadosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed array of Encabezado_Solicitud_Entrada.
        ''' </summary>
        Public ReadOnly Property Result() As Encabezado_Solicitud_Entrada()
            Get
                Me.RaiseExceptionIfNecessary
                ' Casting to the header type means a reply of detail rows in element 0 would throw
                ' InvalidCastException.
                Return CType(Me.results(0),Encabezado_Solicitud_Entrada())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SolEntrada_FoliosTramitadosDetalle, whose reply is a
    ''' Detalle_Solicitud_Entrada array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolEntrada_FoliosTramitadosDetalleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed array of Detalle_Solicitud_Entrada.
        ''' </summary>
        Public ReadOnly Property Result() As Detalle_Solicitud_Entrada()
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing passes through; any incompatible array type throws InvalidCastException.
                Return CType(Me.results(0),Detalle_Solicitud_Entrada())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply is a Registro_Vins array, unlike the other RegistroVin calls below, which return a
    ''' String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolEntrada_MoniRegistroVinCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed array of Registro_Vins.
        ''' </summary>
        Public ReadOnly Property Result() As Registro_Vins()
            Get
                Me.RaiseExceptionIfNecessary
                ' The array is returned without a copy.
                Return CType(Me.results(0),Registro_Vins())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SolEntrada_RegistroVin, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolEntrada_RegistroVinCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' String reply, read after the base-class check.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SolEntrada_RegistroVinLimpiar, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolEntrada_RegistroVinLimpiarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Yields the String in element 0 or throws the recorded failure.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SolEntrada_Solicitud, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolEntrada_SolicitudCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns element 0 as a String; Nothing stays Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SolEntrada_ValidaFolio, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolEntrada_ValidaFolioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The value is passed back exactly as received; any meaning of its content is left to the
        ''' caller.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SolRectificar_RegistroVin, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolRectificar_RegistroVinCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' String reply, or the stored exception wrapped in TargetInvocationException.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SolSalida_RegistroVin, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolSalida_RegistroVinCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns element 0 as a String once Error and Cancelled have been checked.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply is a Sel_Facturas_Alm array, the same type as in
    ''' Sel_Facturas_AlmacenajeCompletedEventArgs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Tot_Facturas_AlmacenajeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same element type as the Sel_Facturas_Almacenaje result.
        ''' </summary>
        Public ReadOnly Property Result() As Sel_Facturas_Alm()
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws InvalidCastException if element 0 is not compatible with
                ' Sel_Facturas_Alm().
                Return CType(Me.results(0),Sel_Facturas_Alm())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for ValidaIdUsuarios, whose reply is a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidaIdUsuariosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' String reply; Nothing is returned unchanged.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The reply is one ValidaUsuario object, unlike the two neighbouring validation calls, which
    ''' return a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidaUsuariosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed as ValidaUsuario.
        ''' </summary>
        Public ReadOnly Property Result() As ValidaUsuario
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws InvalidCastException if element 0 is not a ValidaUsuario.
                Return CType(Me.results(0),ValidaUsuario)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for ValidaUsuariosInterno, whose reply is a String rather than the
    ''' ValidaUsuario object above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidaUsuariosInternoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading this on a cancelled call throws InvalidOperationException; otherwise it returns
        ''' the String from element 0.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
